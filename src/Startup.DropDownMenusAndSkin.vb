' Builds the drop-down menus of four ribbon buttons, applies the application skin and starts a
' background worker when the main form loads. Load queues the menu construction to the UI thread,
' then registers the bonus skins, selects one and starts a thread running SavingData_Api, kept in
' the apiThread field. Clicking a menu item either opens a child window through Child or calls
' b2bclick or b2cclick. Once the menus are attached, a frmtile instance fills PanelControl1.
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub Startup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The menu-building body is queued to the form's UI thread and runs after Load returns,
            ' so exceptions raised inside it never reach the Catch below. The skin and sync steps
            ' that follow start without waiting for it.
            BeginInvoke(New Action(Sub()

                         ' Every menu is created with RibbonControl1's bar manager, so its items
                         ' belong to the same manager as the ribbon buttons they drop down from.
                         Dim newInvoiceMenu As New PopupMenu(RibbonControl1.Manager)
                         Dim newInvoiceItem As New BarButtonItem(RibbonControl1.Manager, "New Invoice")
                         ' Each item takes a fresh id from the manager, so no two items in it
                         ' share one.
                         newInvoiceItem.Id = RibbonControl1.Manager.GetNewItemId()
                         ' The relative path resolves against the current directory; if the image
                         ' cannot be opened, the constructor throws and no later menu is built.
                         newInvoiceItem.Glyph = New Bitmap("Images\NewPageAtSectionEnd.png")
                         newInvoiceMenu.ItemLinks.Add(newInvoiceItem)
                         AddHandler newInvoiceItem.ItemClick, Sub()
                                                      Child(New New_Sale_Invoice(Mode.NewRow), False)
                                                  End Sub
                         ' Assigning DropDownControl makes this existing ribbon button show the
                         ' popup as its drop-down.
                         BarButtonItem133.DropDownControl = newInvoiceMenu


                         Dim newItemMenu As New PopupMenu(RibbonControl1.Manager)
                         Dim serviceItem As New BarButtonItem(RibbonControl1.Manager, "Service")
                         serviceItem.Id = RibbonControl1.Manager.GetNewItemId()
                         serviceItem.Glyph = New Bitmap("Images\S.png")
                         AddHandler serviceItem.ItemClick, Sub()
                                                      ' Service and Goods open the same form and differ
                                                      ' only in this second argument: 1 here, 0 for Goods.
                                                      Child(New Add_New_Item(Mode.NewRow, 1), False)
                                                  End Sub
                         Dim goodsItem As New BarButtonItem(RibbonControl1.Manager, "Goods")
                         goodsItem.Id = RibbonControl1.Manager.GetNewItemId()
                         goodsItem.Glyph = New Bitmap("Images\G.png")
                         newItemMenu.ItemLinks.Add(serviceItem)
                         newItemMenu.ItemLinks.Add(goodsItem)
                         AddHandler goodsItem.ItemClick, Sub()
                                                      Child(New Add_New_Item(Mode.NewRow, 0), False)
                                                  End Sub

                         BarButtonItem100.DropDownControl = newItemMenu

                         Dim newPurchaseMenu As New PopupMenu(RibbonControl1.Manager)
                         Dim newPurchaseItem As New BarButtonItem(RibbonControl1.Manager, "New Purchase")
                         newPurchaseItem.Id = RibbonControl1.Manager.GetNewItemId()
                         newPurchaseItem.Glyph = New Bitmap("Images\NewPageAtSectionEnd.png")
                         newPurchaseMenu.ItemLinks.AddRange(New BarButtonItem() {newPurchaseItem})
                         AddHandler newPurchaseItem.ItemClick, Sub()
                                                       ' Of all the Child calls, only this one passes True
                                                       ' as the second argument.
                                                       Child(New New_Purchase_Invoice(Mode.NewRow), True)
                                                   End Sub
                         BarButtonItem16.DropDownControl = newPurchaseMenu


                         Dim customerTypeMenu As New PopupMenu(RibbonControl1.Manager)
                         Dim businessItem As New BarButtonItem(RibbonControl1.Manager, "Business (B2B)")
                         businessItem.Id = RibbonControl1.Manager.GetNewItemId()
                         businessItem.RibbonStyle = RibbonItemStyles.Large
                         ' These two items have no glyph, and turning off the stub glyph stops the
                         ' ribbon from drawing a generated placeholder in its place.
                         businessItem.AllowStubGlyph = DefaultBoolean.False
                         AddHandler businessItem.ItemClick, Sub()
                                                      b2bclick()
                                                  End Sub
                         Dim individualItem As New BarButtonItem(RibbonControl1.Manager, "Individual (B2C)")
                         individualItem.Id = RibbonControl1.Manager.GetNewItemId()
                         individualItem.RibbonStyle = RibbonItemStyles.Large
                         individualItem.AllowStubGlyph = DefaultBoolean.False

                         customerTypeMenu.ItemLinks.AddRange(New BarButtonItem() {businessItem, individualItem})

                         AddHandler individualItem.ItemClick, Sub()
                                                      b2cclick()
                                                  End Sub

                         BarButtonItem8.DropDownControl = customerTypeMenu
                         ' The enclosing callback already runs on the UI thread, so this adds the
                         ' tile control straight away, after all four drop-downs are attached.
                         Invoke(New Action(Sub()
                                               Me.PanelControl1.Controls.Add(New frmtile() With {.Dock = DockStyle.Fill})
                                           End Sub))
                     End Sub))

            ' Registration comes before SetSkinStyle because the Money Twins skin belongs to the
            ' bonus skins library and its name cannot be resolved without it.
            DevExpress.UserSkins.BonusSkins.Register()
            DevExpress.Skins.SkinManager.EnableFormSkins()
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Money Twins")

            apiThread = Nothing
            ' A background thread, so the endless SavingData_Api loop does not keep the process
            ' alive once the main window closes.
            apiThread = New Thread(New ThreadStart(Sub()
                                                SavingData_Api()
                                            End Sub)) With {.IsBackground = True}
            ' Start returns at once, so Load finishes without waiting for SavingData_Api.
            apiThread.Start()

        Catch ex As Exception
            ' Each log entry is a new line, followed by the message and the part of the stack
            ' trace from its last letter c onward.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
