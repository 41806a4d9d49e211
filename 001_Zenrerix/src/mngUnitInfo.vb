' Partial DevExpress form class that declares the form's WithEvents controls, grid columns and
' repository editors, plus its working state: a public unit number, a change flag, and DataTables
' for owners, tenants, asset and residence data. The constructor builds the controls through
' InitializeComponent. Dispose releases the components container before handing off to the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mngUnitInfo
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this class bind to these controls through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemSearchLookUpEditOwner As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemImageComboBoxOwners As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPersonUnitTenantID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDocumentsOwner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDocumentsTenant As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddResidenceRecord As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResidenceRecords As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewResidenceRecords As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colChangeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInsertDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxResidenceStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colUnitAssetAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UnitSelector1 As UnitSelector
    Friend WithEvents colPersonCount As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Public, so code outside the form can set or read it.
    ''' </summary>
    Public UnitId As Integer
    ''' <summary>
    ''' Starts False for each new form instance.
    ''' </summary>
    Dim dirty As Boolean = False
    ''' <summary>
    ''' These tables are created with the form and start with no rows and no columns.
    ''' </summary>
    Dim dtOwners As New DataTable
    Dim dtTenants As New DataTable
    Dim dtPersonAssetsOwners As New DataTable
    Dim dtPersonAssetsTenant As New DataTable
    Dim dtUnitAsset As New DataTable
    ''' <summary>
    ''' Declared without New, so it stays Nothing until something assigns it.
    ''' </summary>
    Dim dtResidence As DataTable

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls declared above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check runs only when Dispose is called explicitly (disposing is True), and
        ' components can be Nothing when no component was added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub
End Class
