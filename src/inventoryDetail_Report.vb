''' <summary>
''' Stock movements of one item (its inventory ledger), opened from inventory_Report.
''' </summary>
Public Class inventoryDetail_Report
    ''' <summary>
    ''' Set once by the constructor and passed as the query parameter of the ledger fill, so this
    ''' window only ever shows that one item.
    ''' </summary>
    Dim ItemId As Integer

    Sub New(ByVal item As Integer)
        InitializeComponent()
        ItemId = item
    End Sub

    Private Sub inventoryDetail_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)
        ' The typed adapter fills tblinventoryledger with only the rows of ItemId, replacing what
        ' the table held before.
        TblinventoryledgerTableAdapter.Fill(DrateNex_OfficeDataSet.tblinventoryledger, ItemId)
        Dim db As New NewsDBMLDataContext
        ' If no item has this id, FirstOrDefault gives Nothing and the caption ends right after
        ' the dash.
        Text = "Stock Detail - " & (From i In db.Itemslinqtables Where i.id = ItemId Select i.Item_Name).FirstOrDefault
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        GridView1.ShowPrintPreview()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' The window caption doubles as the suggested file name; an empty path from SaveFile skips
        ' the export.
        Dim pth = SaveFile(".xlsx", Text)
        If pth <> "" Then GridView1.ExportToXlsx(pth)
    End Sub
End Class
