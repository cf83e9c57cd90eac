' Event handlers for the item entry form. The plus buttons on several lookup editors call Child
' with a form for adding lookup entries, then refill the matching dataset table so that the lookup
' can list the new rows. Other handlers open the picture editor's menu on a left click, map Ctrl+S
' to the save button handler and Ctrl+X to closing the form, focus the first text box when the
' form is shown, and speak that box's text aloud.
Imports System.Reflection
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu

Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only the plus button does anything here. The variant types are refilled for the current
    ''' _CompanyCode.
    ''' </summary>
    Private Sub LookUpEdit3_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmVariant, 0)
            Me.Variant_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Variant_Type, _CompanyCode)
        End If
    End Sub

    ''' <summary>
    ''' The brand form and the brand refill both use LookUpEdit1's value, so a null there stops the
    ''' handler with a message before Child is called.
    ''' </summary>
    Private Sub LookUpEdit2_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpEdit2.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            If IsDBNull(LookUpEdit1.EditValue) Then
                Msg("First select a brand")
                Exit Sub
            End If
            Child(New frmAddBrands(LookUpEdit1.EditValue), 0)
            Me.BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, IIf(IsDBNull(LookUpEdit1.EditValue), 0, LookUpEdit1.EditValue))
        End If
    End Sub

    Private Sub LookUpEdit5_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpEdit5.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmForm, 0)
            Me.TblOfferTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblOffer, _CompanyCode)
        End If
    End Sub

    Private Sub PictureEdit1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureEdit1.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' PictureEdit keeps its popup menu in a non-public instance property, so reflection
            ' reads that property to get the menu.
            Dim menu As DXPopupMenu = TryCast(GetType(DevExpress.XtraEditors.PictureEdit).GetProperty("Menu", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(PictureEdit1, Nothing), DXPopupMenu)
            ' The menu opens at the mouse position, in coordinates relative to the picture editor.
            Dim p As Point = New Point(e.X, e.Y)
            MenuManagerHelper.ShowMenu(menu, PictureEdit1.LookAndFeel, PictureEdit1.MenuManager, PictureEdit1, p)

        End If

    End Sub

    Private Sub MeasureTextEdit_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MeasureTextEdit.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New FrmMeasurement, 0)
            Me.MeasurementTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Measurement)
            If IsDBNull(MeasureTextEdit.EditValue) Then
                MeasureTextEdit.ItemIndex = 5000
            End If
        End If
    End Sub

    Private Sub Add_New_Item_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+S runs the same code as clicking SimpleButton1.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Failures are appended to log.txt in the Setting folder beside the executable, with
            ' the exception text and the stack trace from its last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Item MyBase.KeyDown " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring((ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub

    Private Sub Add_New_Item_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus is set on Shown, once the form is visible, so typing starts in TextEdit1.
        TextEdit1.Focus()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Dim objVoice
            ' The Windows speech COM object is created through late binding, and any failure is
            ' silently swallowed.
            objVoice = CreateObject("SAPI.spvoice")
            objVoice.speak(TextEdit1.Text)
        Catch
        End Try
    End Sub
End Class
