Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns

Partial Class frmPOSMain
Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents TileViewColumn13 As TileViewColumn
    Friend WithEvents TileViewColumn14 As TileViewColumn
    Friend WithEvents TileViewColumn15 As TileViewColumn
    Friend WithEvents TileViewColumn16 As TileViewColumn
    Friend WithEvents TileViewColumn17 As TileViewColumn
    Friend WithEvents TileViewColumn18 As TileViewColumn
    Friend WithEvents TileViewColumn19 As TileViewColumn
    Friend WithEvents TileViewColumn20 As TileViewColumn
    Friend WithEvents TileViewColumn21 As TileViewColumn
    Friend WithEvents TileViewColumn22 As TileViewColumn
    Friend WithEvents TileViewColumn23 As TileViewColumn
    Friend WithEvents TileViewColumn24 As TileViewColumn
    Friend WithEvents TileViewColumn25 As TileViewColumn
    Friend WithEvents TileViewColumn26 As TileViewColumn
    Friend WithEvents TileViewColumn27 As TileViewColumn
    Friend WithEvents TileViewColumn28 As TileViewColumn
    Friend WithEvents TileViewColumn29 As TileViewColumn
    Friend WithEvents TileViewColumn30 As TileViewColumn
    Friend WithEvents TileViewColumn31 As TileViewColumn
    Friend WithEvents TileViewColumn32 As TileViewColumn
    Friend WithEvents TileViewColumn33 As TileViewColumn
    Friend WithEvents TileViewColumn34 As TileViewColumn
    Friend WithEvents TileViewColumn35 As TileViewColumn
    Friend WithEvents TileViewColumn36 As TileViewColumn
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbLayout As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridControl7 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView4 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents TileViewColumn37 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn38 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn39 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn40 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn41 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn42 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn43 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn44 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn45 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn46 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn47 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn48 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn49 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn50 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn51 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn52 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn53 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn54 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn55 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn56 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn57 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn58 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn59 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn60 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn61 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn62 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn63 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn64 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn65 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn66 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn67 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn68 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn69 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn70 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn71 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumn72 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents DropDownButton2 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarButtonItem1 As BarButtonItem
End Class
