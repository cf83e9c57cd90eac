''' <summary>
''' SMS template editor: the message in SMS\&lt;name&gt;.rtf with "[field]" placeholders that the
''' notify forms replace before sending.
''' </summary>
Public Class SMS_WorkShop
    ''' <summary>
    ''' Relative to the current working directory, so the template lands wherever the process runs,
    ''' not necessarily beside the program.
    ''' </summary>
    Dim FilePath As String
    ''' <summary>
    ''' False after any edit; FormClosing offers to save only then.
    ''' </summary>
    Dim Saved As Boolean = True

    Sub New(fieldNames As List(Of String), Files As String)
        InitializeComponent()
        Text = Files
        FilePath = "SMS\" + Files + ".rtf"
        ' With no file yet, the editor starts blank and the first save creates it.
        If IO.File.Exists(FilePath) Then RichEditControl1.LoadDocument(FilePath)
        ListBoxControl1.Items.Add("Business Name")
        ListBoxControl1.Items.Add("Customer Name")
        ListBoxControl1.Items.Add("Today Date")
        ListBoxControl1.Items.Add("Yesterday")
        ListBoxControl1.Items.Add("Company Name")
        ListBoxControl1.Items.Add("Company State")
        ListBoxControl1.Items.Add("Company Address")
        For Each fieldName In fieldNames
            ListBoxControl1.Items.Add(fieldName)
        Next
        ' Set again after loading, so a TextChanged raised while loading cannot make closing ask
        ' to save an unchanged template.
        Saved = True
    End Sub

    Private Sub ListBoxControl1_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxControl1.DoubleClick
        If ListBoxControl1.SelectedItem Is Nothing Then Exit Sub
        ' E.g. "Customer Name" inserts " [Customer Name] " at the caret; the spaces keep the
        ' placeholder apart from neighbouring words.
        RichEditControl1.Document.InsertText(RichEditControl1.Document.CaretPosition, " [" & ListBoxControl1.SelectedItem.ToString & "] ")
    End Sub

    Private Sub RichEditControl1_TextChanged(sender As Object, e As EventArgs) Handles RichEditControl1.TextChanged
        Saved = False
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Does nothing if SMS already exists; SaveDocument needs the folder present.
            IO.Directory.CreateDirectory("SMS")
            RichEditControl1.SaveDocument(FilePath, DevExpress.XtraRichEdit.DocumentFormat.Rtf)
            Saved = True
            alert(Me, "Saved", Text & " has been saved.")
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SMS_WorkShop_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' If saving fails, ErrorMessage reports it and the form still closes, because the close is
        ' not cancelled.
        If Not Saved AndAlso Question("Do you want to save it?") Then SimpleButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub SMS_WorkShop_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.S Then SimpleButton1_Click(Nothing, Nothing)
    End Sub
End Class
