' Adds two DevExpress popup menu fields to the main form's partial class, declared WithEvents so
' methods can handle their events through Handles clauses.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports Zenrerix.Reports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.DALAccessDBSpecific
Imports Zenrerix.DALAccess.HelperClasses
Imports DevExpress.XtraGrid.Views.Tile

Partial Public Class coreMain

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Assigning a new menu to a WithEvents field moves any Handles-bound handlers from the old
    ''' instance to the new one.
    ''' </summary>
    Private WithEvents dmPersonsFinancialsReport As DevExpress.XtraBars.PopupMenu
    Private WithEvents dmTarakoneshha As DevExpress.XtraBars.PopupMenu
End Class
