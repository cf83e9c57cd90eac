Imports Newtonsoft.Json

''' <summary>
''' Sets the status of one online order (Orderlist) from the cloud shop's list of statuses.
''' </summary>
Public Class FrmOrderStatusEdit
    ''' <summary>
    ''' Set once by the constructor and used only as the order_id of the update request.
    ''' </summary>
    Dim OrderId As Integer
    Dim api As New AplUpdate

    Sub New(ByVal order_id As Integer)
        InitializeComponent()
        OrderId = order_id
        Text = "Order " & order_id & " Status"
    End Sub

    Private Sub FrmOrderStatusEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both requests build their address from the same two registry values. Each returned
            ' status's orderstatus text becomes a choice. On any failure the message goes to Msg
            ' and the list stays empty.
            Dim statuses = JsonConvert.DeserializeObject(Of OrderStatus())(api.GetApi(getreg(_ProductName, "regFruitUrl") & "/orderstatuslist?company_id=" & getreg(_ProductName, "regFruitCompanyID")))
            For Each status In statuses
                ComboBoxEdit1.Properties.Items.Add(status.orderstatus)
            Next
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' With no status chosen the click does nothing and the dialog stays open.
        If ComboBoxEdit1.Text = "" Then Exit Sub
        ' The status text is escaped for the query string. The reply text goes straight to Msg,
        ' and the dialog then closes with OK whatever that reply says.
        Msg(api.GetApi(getreg(_ProductName, "regFruitUrl") & "/updateorderstatus?company_id=" & getreg(_ProductName, "regFruitCompanyID") & "&order_id=" & OrderId & "&orderstatus=" & Uri.EscapeDataString(ComboBoxEdit1.Text)))
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
