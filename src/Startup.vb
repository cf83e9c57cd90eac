Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Class-level Dim means Private, so only this form can reach the thread. Keeping it in a field
    ''' lets members other than the one that starts it still refer to it. It is Nothing until
    ''' assigned, so any member that touches it must allow for that.
    ''' </summary>
    Dim apiThread As System.Threading.Thread
    ''' <summary>
    ''' Public and writable, so any code holding this form can read or replace the chosen report
    ''' file name. A String field starts as Nothing, not "", so a check such as String.IsNullOrEmpty
    ''' covers both the unset and the cleared state.
    ''' </summary>
    Public TheReportFileName As String
    ''' <summary>
    ''' Private, so only this class can create or start the server object. It is Nothing until
    ''' assigned, so every use has to allow for a server that was never created.
    ''' </summary>
    Private http As RedCorona.Net.HttpServer
    ''' <summary>
    ''' Holds non-visual components so they can be disposed together with the form.
    ''' Designer-generated Windows Forms code refers to this exact name, so keep it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each field below. Assigning a new object to a field
    ''' moves those handlers to the new object. Setting a field to Nothing unhooks them. Renaming or
    ''' removing a field breaks every Handles clause that names it, at compile time. Friend means
    ''' any code in the same assembly can reach these controls directly.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents homepage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' A repository item holds editor settings that in-place editors, such as a BarEditItem, draw
    ''' on. A change to one repository item shows up in every editor that uses it, not just one.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchControl1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchControl
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    ''' <summary>
    ''' A BarEditItem shows and edits its value through the repository item assigned to its Edit
    ''' property. Replacing that repository item changes the editor for this bar item only.
    ''' </summary>
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents FlyoutPanelControl1 As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItem36 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem35 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnRGStart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRGStop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem251 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem250 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem249 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem247 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem248 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupMenu appears only when code shows it or when it is assigned as some control's popup
    ''' menu. Declaring the field alone shows nothing.
    ''' </summary>
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarSubItem37 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem253 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem254 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem252 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem255 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem256 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem257 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem38 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnLocalhostStart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLocalhoststop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem258 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem39 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem259 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem260 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem261 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem262 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem263 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem264 As DevExpress.XtraBars.BarButtonItem
End Class
