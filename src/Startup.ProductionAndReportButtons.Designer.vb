Partial Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem185 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem17 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem186 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem22 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem187 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem188 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem189 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem190 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem191 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem192 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem193 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblCounter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem194 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem195 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem196 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem197 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem198 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem23 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem24 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem25 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem26 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem200 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem201 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem27 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem199 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem202 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem28 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem203 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem204 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem205 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem206 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem207 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem208 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem209 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem210 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem29 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem212 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem213 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem214 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem211 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem30 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem215 As DevExpress.XtraBars.BarButtonItem
End Class
