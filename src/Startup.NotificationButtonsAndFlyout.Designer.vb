Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem127 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem128 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHeaderItem1 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarButtonItem126 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem129 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem130 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarHeaderItem2 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarButtonItem131 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem132 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarListItem1 As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarListItem2 As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarButtonItem133 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem134 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarButtonItem135 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem136 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem137 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents FlyoutPanel3 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents FlyoutPanelControl3 As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarListItem3 As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarButtonItem139 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem140 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem141 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem142 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem143 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SharedImageCollection1 As DevExpress.Utils.SharedImageCollection
    Friend WithEvents RibbonGalleryBarItem2 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents BarButtonItem145 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonGroup2 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonItem146 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem152 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem149 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem153 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem154 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem155 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem156 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem157 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem18 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem147 As DevExpress.XtraBars.BarButtonItem
End Class
