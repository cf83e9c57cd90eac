''' <summary>
''' Weight entry for an item sold by weight when no scale reading is taken: kilograms and grams are
''' picked from the two lists and TextEdit1 gets the quantity in the item's own measure (grams for
''' "GRAM", otherwise kilograms). The caller reads ComboBoxEdit1, ComboBoxEdit2 and TextEdit1.
''' Close empties TextEdit1, which the callers take as "nothing entered".
''' </summary>
Public Class frmCustomWeightAsk
    Dim GblMeasure As String

    Public Sub New(ByVal Measure As String)
        InitializeComponent()
        GblMeasure = If(Measure, "")
        LabelControl3.Text = "Quantity" & If(GblMeasure = "" OrElse GblMeasure = "0", "", " (" & GblMeasure & ")")
        For i = 0 To 50
            ComboBoxEdit1.Properties.Items.Add(i.ToString)
        Next
        For i = 0 To 950 Step 50
            ComboBoxEdit2.Properties.Items.Add(i.ToString)
        Next
    End Sub

    Private Sub Weight_Changed(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged, ComboBoxEdit2.SelectedIndexChanged
        ' 2 kg and 250 g give 2.25 for a KG item and 2250 for a GRAM item.
        Dim grams As Double = Val(ComboBoxEdit1.Text) * 1000 + Val(ComboBoxEdit2.Text)
        TextEdit1.Text = If(GblMeasure.ToUpper = "GRAM", grams, Math.Round(grams / 1000, 3)).ToString
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If TextEdit1.Text.Trim <> "" AndAlso Not IsNumeric(TextEdit1.Text) Then
            Msg("Please Enter Quantity...!!!")
            Return
        End If
        FindForm().DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        TextEdit1.Text = ""
        FindForm().DialogResult = DialogResult.Cancel
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton1.PerformClick()
    End Sub
End Class
