Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NCovCityObjCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents NCovCityTypeCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents NCovCityConfirmedCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents NCovCityCuredCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents NCovCityCuredPercentCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents NCovCityDeadCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents NCovCityDeadPercentCol As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents ChkBoxEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

End Class
