''' <summary>
''' Maintains the brands of one product type in an editable grid and saves them to the database. The
''' constructor stores the type id. Load fills the type lookup, selects that type and loads its
''' brands. Buttons and Ctrl shortcuts add, edit and delete rows. Saving stamps each row with the
''' lookup's type and the company code, writes all changes and closes.
''' </summary>
Public Class frmAddBrands
    Dim type As Integer
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        AddNewRow(GridView1, 300)

    End Sub

    Private Sub frmAddBrands_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Product types are filled before the lookup's value is set, so the stored id can match a
        ' loaded row.
        Me.Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        LookUpEdit1.EditValue = type
        GridMajorProperty(Me.GridView1, True, GridDesign.Simple, False)
        Me.BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, type)
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim j As Integer = 0
        ' Rows get the lookup's current value, not the type the grid was filled with, so changing
        ' the lookup before saving moves every listed brand to the chosen type.
        For i = 0 To GridView1.DataRowCount - 1
            Me.GridView1.SetRowCellValue(j, colProductType, LookUpEdit1.EditValue)
            Me.GridView1.SetRowCellValue(j, colCompanyCode, _CompanyCode)
            j = j + 1
        Next
        Try
            ' Validate and EndEdit commit a pending cell edit before Update writes inserts, edits
            ' and deletions; on an exception the form stays open and shows the message.
            Me.Validate()
            Me.BrandBindingSource.EndEdit()
            Me.BrandTableAdapter.Update(Me.DrateNex_OfficeDataSet.Brand)
            Me.Close()
        Catch ex As Exception
            Msg(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        GridView1.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' typeId is the product type id, used both as the lookup's value and as the Fill parameter.
    ''' </summary>
    Sub New(typeId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        type = typeId
    End Sub

    Private Sub frmAddBrands_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.S Then
                ' The called handlers ignore their arguments, so Nothing is passed for both.
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf (e.Control = True And e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing) Then
                Me.Close()
            ElseIf (e.Control = True And e.KeyCode = Keys.A) Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf (e.Control = True And e.KeyCode = Keys.E) Then
                SimpleButton1_Click_1(Nothing, Nothing)
            ElseIf (e.Control = True And e.KeyCode = Keys.D) Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add Brands MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
