''' <summary>
''' Shows company details and opens related management screens. On load it fills labels from shared
''' company values and adds a border painter to the form's drop-down buttons. Most buttons and bar
''' items open one form each through Child, always passing False, and one check item stores a flag
''' with setreg.
''' </summary>
Public Class Info

    ''' <summary>
    ''' This handler is wired to DropDownButton2.Click, which also has an empty
    ''' DropDownButton2_Click handler. ErrorReport is assigned before Child, so the value is already
    ''' set when Report is opened.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles DropDownButton2.Click
        ErrorReport = "Internal"
        Child(Report, False)
    End Sub

    Private Sub DropDownButton1_Click(sender As Object, e As EventArgs) Handles DropDownButton1.Click
        Child(New Manage_Credentials, False)
    End Sub
    ''' <summary>
    ''' Draws a solid gray (184,184,184) border around the sender's client area. ClientRectangle is
    ''' read late-bound through Object, so the sender must be a control.
    ''' </summary>
    Private Sub paintingthis(sender As Object, e As PaintEventArgs)
        Dim g As Drawing.Graphics = e.Graphics
        ControlPaint.DrawBorder(g, sender.ClientRectangle, Drawing.Color.FromArgb(184, 184, 184), ButtonBorderStyle.Solid)
    End Sub
    Private Sub Info_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HideAllHeader()
        ' Task.Run only starts the work. Invoke moves the whole body back to the UI thread, so the
        ' labels and controls are updated from the thread that owns them.
        Task.Run(Sub()
                     Invoke(Sub()
                                LabelControl14.Text = _CompayName
                                LabelControl2.ForeColor = appcolor
                                LabelControl16.Text = _CompanyState
                                LabelControl18.Text = "Auto " & _CompanyCode.ToString
                                LabelControl24.Text = _InvoiceLength
                                LabelControl27.Text = _Companyregisterdate
                                ' Only the form's direct children are scanned, so drop-down
                                ' buttons nested in panels get neither the border nor AllowFocus
                                ' False.
                                For Each mycont As Control In Me.Controls
                                    If TypeOf mycont Is DevExpress.XtraEditors.DropDownButton Then
                                        AddHandler mycont.Paint, AddressOf paintingthis
                                        CType(mycont, DevExpress.XtraEditors.DropDownButton).AllowFocus = False
                                    End If
                                Next

                                StopAnimation()
                            End Sub)
                 End Sub)
    End Sub
    Private Sub DropDownButton3_Click(sender As Object, e As EventArgs) Handles DropDownButton3.Click

        Child(Email_Manager, False)

    End Sub

    Private Sub DropDownButton4_Click(sender As Object, e As EventArgs) Handles DropDownButton4.Click
        RibbonClass.SMSMMANAGER()
    End Sub

    Private Sub DropDownButton2_Click(sender As Object, e As EventArgs) Handles DropDownButton2.Click

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Child(New Add_Users_New, False)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Child(New frmAllowedCompany, False)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Child(New frmAllowedAction, False)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick

    End Sub

    ''' <summary>
    ''' Stores the check state under whomasterpc for _ProductName: "ok" when checked, and an empty
    ''' value when unchecked.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            setreg(_ProductName, "whomasterpc", "ok")
        Else
            setreg(_ProductName, "whomasterpc", "")
        End If
    End Sub

End Class
