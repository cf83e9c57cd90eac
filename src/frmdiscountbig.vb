''' <summary>
''' Works out a discounted figure in three ways and hands the chosen one back through
''' GlobalModule.EditRecordInvoiceID, closing the dialog with OK. The f boxes derive a discount from
''' a result or the reverse, the s boxes apply a percentage, and the TextEdit boxes multiply a
''' difference by whatever EditRecordInvoiceID held on entry. Figures are recomputed on key-up, and
''' RadioGroup1 picks the mode by hiding one of o1, o2 or o3.
''' </summary>
Public Class frmdiscountbig

    Private Sub fresult_EditValueChanged(sender As Object, e As EventArgs) Handles fresult.EditValueChanged

    End Sub

    Private Sub fdiscount_EditValueChanged(sender As Object, e As EventArgs) Handles fdiscount.EditValueChanged

    End Sub


    Private Sub sdiscount_TextChanged(sender As Object, e As EventArgs) Handles sdiscount.TextChanged
    End Sub

    Private Sub fresult_EnabledChanged(sender As Object, e As EventArgs) Handles fresult.EnabledChanged

    End Sub

    Private Sub fresult_KeyDown(sender As Object, e As KeyEventArgs) Handles fresult.KeyDown

    End Sub

    Private Sub fdiscount_KeyDown(sender As Object, e As KeyEventArgs) Handles fdiscount.KeyDown

    End Sub

    Private Sub fresult_KeyUp(sender As Object, e As KeyEventArgs) Handles fresult.KeyUp
        ' Empty boxes count as zero; non-numeric text (a letter, a lone minus) makes the late-bound
        ' arithmetic throw, and the Catch then leaves the other figures as they were. The other
        ' amount boxes below do the same.
        Try
            ' Example: a total of 200 and a result of 150 give a discount of 50 in both fdiscount
            ' and LabelControl10.
            fdiscount.Text = IIf(ftotal.Text = "", 0, ftotal.Text) - IIf(fresult.Text = "", 0, fresult.Text)
            LabelControl10.Text = IIf(ftotal.Text = "", 0, ftotal.Text) - Convert.ToDouble(IIf(fresult.Text = "", 0, fresult.Text))
        Catch ex As InvalidCastException
        Catch ex As FormatException
        End Try
    End Sub
    Private Sub fdiscount_KeyUp(sender As Object, e As KeyEventArgs) Handles fdiscount.KeyUp
        Try
            ' This is the reverse direction: a total of 200 and a discount of 30 give fresult 170,
            ' and LabelControl10 then reads that new fresult, so it shows 30.
            fresult.Text = IIf(ftotal.Text = "", 0, ftotal.Text) - Convert.ToDouble(IIf(fdiscount.Text = "", 0, fdiscount.Text))
            LabelControl10.Text = IIf(ftotal.Text = "", 0, ftotal.Text) - Convert.ToDouble(IIf(fresult.Text = "", 0, fresult.Text))
        Catch ex As InvalidCastException
        Catch ex As FormatException
        End Try
    End Sub
    Private Sub stotal_KeyUp(sender As Object, e As KeyEventArgs) Handles stotal.KeyUp
    End Sub
    Private Sub sdiscount_KeyUp(sender As Object, e As KeyEventArgs) Handles sdiscount.KeyUp
        Try
            ' t is the percentage share of the total: 200 at 10 gives 20, so sresult becomes 180
            ' and LabelControl9 shows 20.
            Dim t As Object = (IIf(stotal.Text = "", 0, stotal.Text) * IIf(sdiscount.Text = "", 0, sdiscount.Text)) / 100
            sresult.Text = IIf(stotal.Text = "", 0, stotal.Text) - t
            LabelControl9.Text = IIf(stotal.Text = "", 0, stotal.Text) - IIf(sresult.Text = "", 0, sresult.Text)
        Catch ex As InvalidCastException
        Catch ex As FormatException
        End Try
    End Sub


    Private Sub TextEdit2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyUp
        ' This runs outside the Try, so TextEdit1 mirrors TextEdit2 even when the calculation
        ' fails.
        TextEdit1.Text = IIf(TextEdit2.Text = "", 0, TextEdit2.Text)
        Try
            ' EditRecordInvoiceID is read here as the multiplier, before any button overwrites it.
            ' For example, TextEdit3 12, TextEdit2 10 and a value of 3 give "6 : Include Quantity
            ' (3)".
            LabelControl12.Text = ((IIf(TextEdit3.Text = "", 0, TextEdit3.Text) - IIf(TextEdit2.Text = "", 0, TextEdit2.Text)) * IIf(GlobalModule.EditRecordInvoiceID = "", 0, GlobalModule.EditRecordInvoiceID)).ToString + " : Include Quantity (" + GlobalModule.EditRecordInvoiceID.ToString + ")"
            ' The first space-separated token is the bare number, and it is kept in Tag for
            ' SimpleButton3.
            Dim LabelStr = LabelControl12.Text.ToString().Split(" ")
            LabelControl12.Tag = LabelStr(0)
        Catch ex As InvalidCastException
        Catch ex As FormatException
        End Try
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

    End Sub

    Private Sub frmdiscountbig_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' This returns fdiscount's text rather than LabelControl10, and an empty box keeps the
        ' dialog open.
        If fdiscount.Text <> "" Then
            GlobalModule.EditRecordInvoiceID = fdiscount.Text
            FindForm.DialogResult = DialogResult.OK
        End If
    End Sub


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' "-" is the value RadioGroup1 resets to, so nothing is returned until an sdiscount key-up
        ' has computed a figure.
        If LabelControl9.Text.ToString <> "-" Then
            GlobalModule.EditRecordInvoiceID = LabelControl9.Text
            FindForm.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Tag stays Nothing until a TextEdit2 key-up succeeds.
        If LabelControl12.Tag <> Nothing Then
            GlobalModule.EditRecordInvoiceID = LabelControl12.Tag
            FindForm.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' All three are shown first so that only the one matching the new index ends up hidden.
        o1.Visible = True
        o2.Visible = True
        o3.Visible = True

        LabelControl10.Text = "-"
        LabelControl9.Text = "-"
        LabelControl12.Text = "-"

        Select Case RadioGroup1.SelectedIndex

            Case 0
                o1.Visible = False
            Case 1
                o2.Visible = False
            Case 2
                o3.Visible = False
        End Select

    End Sub
End Class
