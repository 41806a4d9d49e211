' Declares the designer-held part of an XtraForm: the layout items and editors it shows, a few
' state fields, and a constructor whose only step is InitializeComponent, which runs after every
' field initializer below has already taken effect.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports Zenrerix.DALAccess.CollectionClasses
Imports Zenrerix.DALAccess.DaoClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.RelationClasses
Imports Zenrerix.Core
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.XtraGrid.Views.Grid
Imports Res = Zenrerix.My.Resources.Resource_fa

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class optHazinehDevideByUsage
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As WithEvents fields, assigning any of these moves the Handles-clause handlers from the
    ''' previous control to the new one, and each field is Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerSpecDeadline As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciSpecDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkDivideSubscriptionSeparately As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciDivideSubscriptionSeparately As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CalcEditSubscription As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkAutoPay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAutoPayCondition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciAutoPayCondition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCostPriceRange As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciCostPriceRange As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblSMSWillBeSent As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents tsSendSMS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem

    ''' <summary>
    ''' It is public and preset to -1, so it stays -1 unless a caller assigns it after construction.
    ''' </summary>
    Public CostId As Integer = -1

    ''' <summary>
    ''' It starts as Nothing, and no code in this class assigns it.
    ''' </summary>
    Private _cost As CostEntity
    ''' <summary>
    ''' It starts at 0 for every new instance.
    ''' </summary>
    Private _state As Integer = 0
    ''' <summary>
    ''' VB array bounds are upper bounds, so this holds rows 0 through A.l.UnitCount + 1 and nine columns,
    ''' 0 through 8. The bound is read once, when the form instance is created, and later changes to
    ''' it do not resize the array.
    ''' </summary>
    Public Unit(A.l.UnitCount + 1, 8) As String

    ''' <summary>
    ''' It is True for every new instance, whatever happened on earlier instances of the form.
    ''' </summary>
    Private _firstTime As Boolean = True

    ''' <summary>
    ''' It is public and defaults to True until a caller changes it.
    ''' </summary>
    Public CanDevide As Boolean = True

    ''' <summary>
    ''' Visual Basic runs the field initializers above, including the Unit allocation, after the
    ''' base XtraForm constructor and before this body.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
