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

                         Dim Bw As New PopupMenu(RibbonControl1.Manager)
                         Dim B1 As New BarButtonItem(RibbonControl1.Manager, "New Invoice")
                         ' GetNewItemId gives each runtime-created item an Id that is unique
                         ' within the manager.
                         B1.Id = RibbonControl1.Manager.GetNewItemId()
                         ' The image path is relative to the current working directory, not the
                         ' program folder. A missing file throws here.
                         B1.Glyph = New Bitmap("Images\NewPageAtSectionEnd.png")
                         Bw.ItemLinks.Add(B1)
                         AddHandler B1.ItemClick, Sub()
                                                      Child(New New_Sale_Invoice(Mode.NewRow), False)
                                                  End Sub
                         BarButtonItem133.DropDownControl = Bw


                         Dim Gw As New PopupMenu(RibbonControl1.Manager)
                         Dim Gx As New BarButtonItem(RibbonControl1.Manager, "Service")
                         Gx.Id = RibbonControl1.Manager.GetNewItemId()
                         Gx.Glyph = New Bitmap("Images\S.png")
                         AddHandler Gx.ItemClick, Sub()
                                                      ' The second argument is 1 for Service and 0 for
                                                      ' Goods.
                                                      Child(New Add_New_Item(Mode.NewRow, 1), False)
                                                  End Sub
                         Dim Gy As New BarButtonItem(RibbonControl1.Manager, "Goods")
                         Gy.Id = RibbonControl1.Manager.GetNewItemId()
                         Gy.Glyph = New Bitmap("Images\G.png")
                         Gw.ItemLinks.Add(Gx)
                         Gw.ItemLinks.Add(Gy)
                         AddHandler Gy.ItemClick, Sub()
                                                      Child(New Add_New_Item(Mode.NewRow, 0), False)
                                                  End Sub

                         BarButtonItem100.DropDownControl = Gw

                         Dim arr As New PopupMenu(RibbonControl1.Manager)
                         Dim bf1 As New BarButtonItem(RibbonControl1.Manager, "New Purchase")
                         bf1.Id = RibbonControl1.Manager.GetNewItemId()
                         bf1.Glyph = New Bitmap("Images\NewPageAtSectionEnd.png")
                         arr.ItemLinks.AddRange(New BarButtonItem() {bf1})
                         AddHandler bf1.ItemClick, Sub()
                                                       Child(New New_Purchase_Invoice(Mode.NewRow), True)
                                                   End Sub
                         BarButtonItem16.DropDownControl = arr


                         Dim B2B As New PopupMenu(RibbonControl1.Manager)
                         Dim B2 As New BarButtonItem(RibbonControl1.Manager, "Business (B2B)")
                         B2.Id = RibbonControl1.Manager.GetNewItemId()
                         B2.RibbonStyle = RibbonItemStyles.Large
                         B2.AllowStubGlyph = DefaultBoolean.False
                         AddHandler B2.ItemClick, Sub()
                                                      b2bclick()
                                                  End Sub
                         Dim B3 As New BarButtonItem(RibbonControl1.Manager, "Individual (B2C)")
                         B3.Id = RibbonControl1.Manager.GetNewItemId()
                         B3.RibbonStyle = RibbonItemStyles.Large
                         B3.AllowStubGlyph = DefaultBoolean.False

                         B2B.ItemLinks.AddRange(New BarButtonItem() {B2, B3})

                         AddHandler B3.ItemClick, Sub()
                                                      b2cclick()
                                                  End Sub

                         BarButtonItem8.DropDownControl = B2B
                         ' Adding the tile dashboard to the panel goes through Invoke so the
                         ' control is created and attached on the form's UI thread.
                         Invoke(New Action(Sub()
                                               Me.PanelControl1.Controls.Add(New frmtile() With {.Dock = DockStyle.Fill})
                                           End Sub))
                     End Sub))

            ' Bonus skins must be registered before SetSkinStyle, because "Money Twins" is one of
            ' them.
            DevExpress.UserSkins.BonusSkins.Register()
            DevExpress.Skins.SkinManager.EnableFormSkins()
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Money Twins")

            th = Nothing
            ' A background thread, so the endless SavingData_Api loop does not keep the process
            ' alive once the main window closes.
            th = New Thread(New ThreadStart(Sub()
                                                SavingData_Api()
                                            End Sub)) With {.IsBackground = True}
            th.Start()

        Catch ex As Exception
            ' The Setting folder must already exist under the startup path, or AppendAllText
            ' throws inside this handler.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
