Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core
Imports Zenrerix.Core.DataAccess
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.Core.BusinessLogicLayer
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccessDBSpecific.EntityClasses
Imports Zenrerix.DALAccessDBSpecific
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList.Nodes
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data.Filtering
Imports Zenrerix.Core.AccessDBSpecific
Imports DevExpress.XtraEditors.ViewInfo
Imports System.Web.UI.WebControls


Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

End Class
