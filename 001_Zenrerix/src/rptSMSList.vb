' Declares the controls of a DevExpress XtraForm: a SearchLookUpEdit with a GridView and four grid
' columns, two buttons, and filter inputs made of Persian date pickers, check boxes, spin edits,
' text edits and an image combo box, each placed in the layout by a LayoutControlItem. Every
' control field is Friend WithEvents, so Handles clauses in the class can bind to its events, and
' assigning a new object to a field moves those handlers to it.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.GridControl
Imports System.Data
Imports Zenrerix.Core
Imports System.Runtime.CompilerServices
Imports Zenrerix.Reports
Imports System.Web

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSMSList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Container for non-visual components; it is declared without WithEvents, so no Handles clause
    ''' can bind to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents slueMessageTemplates As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colMTId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMessageTypeTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMTTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMTMessageText As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates shared by grid cells rather than standalone controls;
    ''' a memo edit shows multi-line text.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnGetURL As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Docking container that collapses docked panels to an edge of the form until the user hovers
    ''' over it.
    ''' </summary>
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents txtPatternCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciPatternCode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents colTextForPattern As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGetURL1st As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciGetURL1st As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Layout element that only draws a divider line and hosts no control.
    ''' </summary>
    Friend WithEvents SimpleSeparator3 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents MultiDuesKindSelector1 As Zenrerix.MultiDuesKindSelector
    Friend WithEvents lciDuesType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciDate1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDate2 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The check boxes and the pickers or editors that follow them are independent controls, and
    ''' nothing in these declarations ties a check box's state to its neighbouring editor.
    ''' </summary>
    Friend WithEvents chkFromDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerFromDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciFromDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkUntilDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerEndDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciEndDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMoreThanMonthlyCharge As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' SpinEdit holds a numeric value with up and down stepping, while the two dues-amount inputs
    ''' further down are TextEdit controls.
    ''' </summary>
    Friend WithEvents spnMoreThanJariDues As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lciMoreThanMonthlyCharge As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMoreThanOmraniDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnMoreThanOmraniDues As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lciMoreThanOmraniDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMoreThanOtherDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnMoreThanOtherDues As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lciMoreThanOtherDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMoreThanDuesAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' TextEdit, so its value arrives as text unless a mask or parse step turns it into a number,
    ''' unlike the SpinEdit fields above.
    ''' </summary>
    Friend WithEvents txtMoreThanDuesAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciMoreThanDuesAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkLessThanDuesAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtLessThanDuesAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciLessThanDuesAmount As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' ImageComboBoxEdit items pair a caption and image with a stored value, so the selected value
    ''' can differ from the text shown.
    ''' </summary>
    Friend WithEvents cmbUnits As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Public mutable field, readable and writable by any code that holds a reference to the form.
    ''' </summary>
    Public count As Integer
    ''' <summary>
    ''' Boolean field that starts as False until assigned; being private, it can only be read and
    ''' set inside this class.
    ''' </summary>
    Private blnLoadedForm As Boolean
End Class
