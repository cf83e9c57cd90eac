Imports DevExpress.XtraReports.UI

''' <summary>
''' Barcode label of one item (name, code, selling price); Print fills a sheet of up to ten labels.
''' </summary>
Public Class frmBarCode_Generator

    Sub New(ByVal ItemName As String, ByVal Code As String, ByVal Price As Double)
        InitializeComponent()
        LabelControl1.Text = ItemName
        BarCodeControl1.Text = Code
        LabelControl2.Text = "₹ " & Price.ToString("n2")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The panel holding the name, barcode and price is drawn once to a bitmap of its own size,
        ' and that one image is shared by the filled boxes.
        Dim label As New Bitmap(PanelControl1.Width, PanelControl1.Height)
        PanelControl1.DrawToBitmap(label, New Rectangle(0, 0, label.Width, label.Height))
        Dim sheet As New BarCodeSheet_Report
        Dim boxes = {sheet.pictureBox0, sheet.pictureBox1, sheet.pictureBox5, sheet.pictureBox7, sheet.pictureBox10, sheet.pictureBox12, sheet.pictureBox15, sheet.pictureBox17, sheet.pictureBox20, sheet.pictureBox22}
        ' For example, a count of 3 fills pictureBox0, pictureBox1 and pictureBox5, and 0 leaves
        ' the sheet blank.
        For i = 0 To CInt(SpinEdit1.Value) - 1
            boxes(i).Image = label
        Next
        ' The print tool is disposed once the modal preview closes.
        Using tool As New ReportPrintTool(sheet)
            tool.ShowPreviewDialog()
        End Using
    End Sub
End Class
