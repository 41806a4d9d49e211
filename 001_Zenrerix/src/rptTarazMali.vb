' Designer-generated partial of a DevExpress XtraForm that holds the form's component container
' plus a Boolean flag and a DataSet kept as form-level state for the rest of the class.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.DAL
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data.PivotGrid
Imports Zenrerix.ReportModel
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports PersianTools.Core
Imports DevExpress.XtraReports.UI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Starts as False, the Boolean default, until code in the class sets it.
    ''' </summary>
    Dim isPrinted As Boolean
    ''' <summary>
    ''' Stays Nothing until assigned, so any code reading it first must allow for no data.
    ''' </summary>
    Dim ResultDataSet As DataSet

End Class
