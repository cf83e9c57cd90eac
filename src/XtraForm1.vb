' Loading the form fills a typed dataset table of sale invoice items for _CompanyCode, then reads
' every item group row and adds one small button per row, captioned with its group name, to
' FlowLayoutPanel1. Exceptions from either step are shown in a message box, not rethrown.
Imports DevExpress.XtraBars.Docking2010.Views
Imports System.IO.Directory
Imports System.Data.SqlClient
Public Class XtraForm1

   
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString

    Public Sub FillUrl()
        Try


            Dim buttonLeft As Integer = 20
            Dim buttonTop As Integer = 10
            Dim Dt As New DataTable
            Dim CmD As SqlCommand
            Using cn As New SqlConnection(con)
                cn.Open()
                ' No company filter is applied, so groups of every company get buttons; an empty
                ' table adds none.
                CmD = New SqlCommand("SELECT [id],[Group Name],[Company Code] FROM [dbo].[Item Group]", cn)
                Using sda = New SqlDataAdapter(CmD)
                    sda.Fill(Dt)

                End Using

                For Each dr As DataRow In Dt.Rows

                    Dim b As New DevExpress.XtraEditors.SimpleButton
                    Me.Controls.Add(b)

                    b.Text = Convert.ToString(dr("Group Name"))

                    CType(b, DevExpress.XtraEditors.SimpleButton).Size = New Size(46, 20)

                    b.Location = New Point(buttonLeft, buttonTop)

                    ' A control has one parent, so this moves the button from the form's own
                    ' controls into the panel.
                    FlowLayoutPanel1.Controls.Add(b)

                    buttonLeft = buttonLeft + 50

                Next
                cn.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub XtraForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, 2151)
            FillUrl()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
End Class
