Partial Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem216 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem31 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem217 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem218 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem219 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem220 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem32 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem221 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem222 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem223 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem224 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem33 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem225 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem226 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem34 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem227 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem228 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem229 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem230 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem231 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem232 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem233 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem234 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem235 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem236 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem237 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem238 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem239 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem240 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem241 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem242 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem243 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem244 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem245 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem246 As DevExpress.XtraBars.BarButtonItem
End Class
