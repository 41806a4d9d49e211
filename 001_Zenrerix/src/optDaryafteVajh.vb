' Declares a DevExpress XtraForm marked as designer-generated. Its controls are WithEvents fields,
' so Handles clauses can bind their events. Private fields hold a Byte state value, a wait dialog,
' a dues type with a string beside it, and two flags.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports Zenrerix.Core
Imports Zenrerix.Core.Common
Imports Zenrerix.Reports
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.ComponentModel
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDaryafteVajh
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents chkSendSMSForThis As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrintResidForThis As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciPrintResidForThis As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciSendSMSForThis As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ContractorSelector1 As Zenrerix.ContractorSelector
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSavabegh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcgSavabegh As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' As a Byte, this value can only range from 0 to 255.
    ''' </summary>
    Private payState As Byte

    ''' <summary>
    ''' Stays Nothing until something assigns a WaitDialogForm.
    ''' </summary>
    Private waitDialog As DevExpress.Utils.WaitDialogForm

    Private selectedDuesTypeName As String

    ''' <summary>
    ''' Both dues-type fields start as Nothing.
    ''' </summary>
    Private selectedDuesType As BaseDuesType

    ''' <summary>
    ''' Both Boolean flags start as False until set.
    ''' </summary>
    Private preSelectApplied As Boolean

    Private referenceReceiptActive As Boolean
End Class
