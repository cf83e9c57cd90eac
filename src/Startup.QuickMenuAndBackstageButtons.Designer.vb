Partial Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem158 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem159 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem19 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem160 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem161 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem162 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem20 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem148 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem163 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem164 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem144 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem150 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem151 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem165 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem166 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AdornerUIManager1 As DevExpress.Utils.VisualEffects.AdornerUIManager
    Friend WithEvents Badge1 As DevExpress.Utils.VisualEffects.Badge
    Friend WithEvents BarButtonItem167 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem168 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem169 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem170 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem171 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem16 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BarButtonItem172 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem173 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem21 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem138 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem174 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem175 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem176 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem177 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroupInfo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem178 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem179 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem180 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem181 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem182 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GalleryDropDown1 As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarHeaderItem3 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarButtonItem183 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem184 As DevExpress.XtraBars.BarButtonItem
End Class
