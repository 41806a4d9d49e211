' Sets up the rptTarazMali form, whose constructor builds the designer-defined controls and whose
' Dispose override releases the designer's component container before the base form cleans up.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports Zenrerix.Core
Imports Zenrerix.Core.FrameWork
Imports Zenrerix.Core.Accounting
Imports Zenrerix.DAL
Imports Zenrerix.DAL.Reports
Imports Zenrerix.DAL.FrameWork
Imports Zenrerix.DAL.Accounting
Imports System.ComponentModel
Imports DevExpress.XtraTreeList
Imports Persia

Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DAL.TypedLists
Imports Zenrerix.DAL.Documents
Imports Zenrerix.DAL.Reports.Documents
Imports Zenrerix.DAL.FrameWork.FactoryClasses
Imports Zenrerix.Core.Accounting.Reports

Partial Public Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent runs in the constructor so the designer-defined controls exist before
    ''' the form is shown or used.
    ''' </summary>
    Sub New()
        InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components check skips a container that is Nothing, and releases it only on an
        ' explicit Dispose, not when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both paths, so the form's own resources are always freed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms

#Region "Declare & enum & Property "

    ''' <summary>
    ''' Each new form instance starts with this flag set to True, and nothing in this file changes
    ''' it.
    ''' </summary>
    Private IsSearch As Boolean = True

#End Region


End Class
