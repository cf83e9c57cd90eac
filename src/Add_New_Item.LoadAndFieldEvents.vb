' Add/edit dialog for an item record. Saving runs from the button click: a duplicate-name and
' duplicate-barcode check against the item table for the current company, then one or two
' validation providers, then save. Loading fills lookup tables, filtering most by _CompanyCode.
' Field handlers cascade data: picking an HSN row fills the description and tax rates, and an IGST
' edit splits the rate into SGST and CGST. A product-type choice reloads the brand list. Hover
' handlers open FlyHelp tips, and the matching leave handlers close them.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.DXErrorProvider
Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Two modes differ only in the duplicate queries. Edit mode excludes EditRecordID so a record
    ''' never clashes with itself. If globalmode is neither mode, no duplicate check runs and
    ''' validation starts at once.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If (globalmode = Mode.NewRow) Then
            Dim cnt As String = ""
            Dim go As Boolean = True
            Dim db As New DataClasses1DataContext
            ' FirstOrDefault on the id yields 0 when no row matches, so any nonzero id means the
            ' name is taken; this relies on stored ids never being 0.
            If (From i In db.linqItems Where i.Item_Name = TextEdit1.Text And i.Company_Code = _CompanyCode Select i.id).FirstOrDefault <> 0 Then
                go = False
                cnt = "Item already existed!" & vbNewLine
                TextEdit1.Focus()
            End If
            ' An empty barcode is not checked, so any number of items may share a blank barcode.
            If TextEdit4.Text <> "" Then
                If (From i In db.linqItems Where i.SKU_Barcode = TextEdit4.Text And i.Company_Code = _CompanyCode Select i.id).FirstOrDefault <> 0 Then
                    cnt = cnt & "BarCode already existed!" & vbNewLine
                    ' Focus moves to the barcode only when the name passed, so the first failing
                    ' field keeps focus. Both messages are gathered in cnt and shown together in
                    ' one Msg call.
                    If go Then TextEdit4.Focus()
                    go = False
                End If
            End If
            If Not go Then
                Msg(cnt)
                Exit Sub
            End If
        ElseIf (globalmode = Mode.EditRow) Then
            Dim cnt As String = ""
            Dim go As Boolean = True
            Dim db As New DataClasses1DataContext
            ' Same two checks as the new-row branch, with i.id <> EditRecordID added to each
            ' query.
            If (From i In db.linqItems Where i.Item_Name = TextEdit1.Text And i.id <> EditRecordID And i.Company_Code = _CompanyCode Select i.id).FirstOrDefault <> 0 Then
                go = False
                cnt = "Item already existed!" & vbNewLine
                TextEdit1.Focus()
            End If
            If TextEdit4.Text <> "" Then
                If (From i In db.linqItems Where i.SKU_Barcode = TextEdit4.Text And i.id <> EditRecordID And i.Company_Code = _CompanyCode Select i.id).FirstOrDefault <> 0 Then
                    cnt = cnt & "BarCode already existed!" & vbNewLine
                    If go Then TextEdit4.Focus()
                    go = False
                End If
            End If
            If Not go Then
                Msg(cnt)
                Exit Sub
            End If
        End If
        ' The second provider's rules apply only while CheckEdit3 is checked, the state in which
        ' LayoutControlGroup8 is shown.
        If CheckEdit3.Checked Then
            If Not DxValidationProvider2.Validate Then
                Exit Sub
            End If
        End If
        ' On failure the form switches to tab page index 1 and validates once more. Only a second
        ' failure stops the save, so a pass after the tab switch still saves.
        If Not DxValidationProvider1.Validate Then
            TabbedControlGroup1.SelectedTabPageIndex = 1
            If Not DxValidationProvider1.Validate Then
                Exit Sub
            End If
        End If
        save()
    End Sub
    ''' <summary>
    ''' Each Fill that takes _CompanyCode loads only that company's rows. State, Measurement and HSN
    ''' are loaded for every company.
    ''' </summary>
    Private Sub Add_New_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'This line of code loads data into the 'DrateNex_OfficeDataSet.State' table. You can move, or remove it, as needed.
        StateTableAdapter.Fill(DrateNex_OfficeDataSet.State)
        'This line of code loads data into the 'DrateNex_OfficeDataSet.Measurement' table. You can move, or remove it, as needed.
        MeasurementTableAdapter.Fill(DrateNex_OfficeDataSet.Measurement)
        'This line of code loads data into the 'DrateNex_OfficeDataSet.Variant_Type' table. You can move, or remove it, as needed.
        Variant_TypeTableAdapter.Fill(DrateNex_OfficeDataSet.Variant_Type, _CompanyCode)
        'This line of code loads data into the 'DrateNex_OfficeDataSet.Tag' table. You can move, or remove it, as needed.
        TagTableAdapter.Fill(DrateNex_OfficeDataSet.Tag, _CompanyCode)
        'This line of code loads data into the 'DrateNex_OfficeDataSet.Product_Type' table. You can move, or remove it, as needed.
        Product_TypeTableAdapter.Fill(DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        LayoutControlGroup8.Expanded = True
        Item_GroupTableAdapter.Fill(DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
        TblOfferTableAdapter.Fill(DrateNex_OfficeDataSet.tblOffer, _CompanyCode)
        ' Applies the input mask used for user names to the measure field.
        Mask(MeasureTextEdit, EnumMask.UserName)
        TabbedControlGroup1.SelectedTabPageIndex = 0
        HSNTableAdapter.Fill(DrateNex_OfficeDataSet.HSN)
    End Sub


    ''' <summary>
    ''' Reads a column of the focused row in TextEdit2's popup grid. A DBNull cell, or any
    ''' exception, such as an unknown field name, returns 0, so the callers write "0" instead of
    ''' failing. No return type is declared, so the result is an Object.
    ''' </summary>
    Function SearchLookUpColumn(Field As String)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TextEdit2.Properties.View
        Dim RowHandle As Integer = view.FocusedRowHandle
        Try
            If Not IsDBNull(view.GetRowCellValue(RowHandle, Field)) Then
                Return view.GetRowCellValue(RowHandle, Field)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        ' If setting IGSTTextEdit's text raises its change handler, that handler writes halves
        ' into SGST and CGST. The next two lines run after it and replace those halves with the
        ' HSN row's own SGST and CGST values.
        TextEdit3.Text = SearchLookUpColumn("Description")
        IGSTTextEdit.Text = SearchLookUpColumn("IGST")
        SGSTTextEdit.Text = SearchLookUpColumn("SGST")
        CGSTTextEdit.Text = SearchLookUpColumn("CGST")
        CESSTextEdit.Text = SearchLookUpColumn("CESS")
    End Sub

    ''' <summary>
    ''' Splits IGST evenly, e.g. 18 gives 9 and 9. Text that CDbl cannot convert, including empty,
    ''' throws, and the error is swallowed, so SGST and CGST keep their previous values.
    ''' </summary>
    Private Sub IGSTTextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IGSTTextEdit.EditValueChanged
        Try
            SGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
            CGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit2.ButtonClick
        ' Only the button captioned "add" reacts. The HSN table is refilled after Child returns,
        ' so the lookup reflects the table as it then stands.
        If e.Button.Caption = "add" Then
            Child(New Add_HSN, False)
            HSNTableAdapter.Fill(DrateNex_OfficeDataSet.HSN)
        End If
    End Sub

    ''' <summary>
    ''' The purchase tax checkbox is usable only while a value is entered. Clearing the value also
    ''' unchecks it, so the flag cannot stay set with no value.
    ''' </summary>
    Private Sub TextEdit7_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit7.EditValueChanged
        If TextEdit7.Text <> "" Then
            CheckEdit1.Enabled = True
        Else
            CheckEdit1.Enabled = False
            CheckEdit1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the selling-side field and its checkbox.
    ''' </summary>
    Private Sub TextEdit8_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit8.EditValueChanged
        If TextEdit8.Text <> "" Then
            CheckEdit2.Enabled = True
        Else
            CheckEdit2.Enabled = False
            CheckEdit2.Checked = False
        End If
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged

    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged

    End Sub

    Private Sub CheckEdit3_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit3.MouseHover
        FlyHelp(sender, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "The inventory'll add this item for manage" & vbNewLine & "items transitions.")
    End Sub

    Private Sub CheckEdit3_MouseLeave(sender As Object, e As EventArgs) Handles CheckEdit3.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub CostTextEdit_GotFocus(sender As Object, e As EventArgs) Handles CostTextEdit.GotFocus

    End Sub

    Private Sub CostTextEdit_MouseEnter(sender As Object, e As EventArgs) Handles CostTextEdit.MouseEnter
        FlyHelp(CostTextEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "Hidden price for your item. It'll hide" & vbNewLine & "from everyone.")
    End Sub

    Private Sub CostTextEdit_MouseHover(sender As Object, e As EventArgs) Handles CostTextEdit.MouseHover

    End Sub

    Private Sub CostTextEdit_MouseMove(sender As Object, e As MouseEventArgs) Handles CostTextEdit.MouseMove

    End Sub

    Private Sub CostTextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles CostTextEdit.EditValueChanged

    End Sub

    Private Sub CostTextEdit_MouseLeave(sender As Object, e As EventArgs) Handles CostTextEdit.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub CheckEdit4_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit4.MouseHover
        FlyHelp(CheckEdit4, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "We'll send you SMS when stock'll" & vbNewLine & "be low")
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        ' The group is made visible before it is expanded, and collapsed before it is hidden.
        If CheckEdit3.Checked Then
            LayoutControlGroup8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlGroup8.Expanded = True
        Else
            LayoutControlGroup8.Expanded = False
            LayoutControlGroup8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub GroupLookUpEdit_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GroupLookUpEdit.ButtonClick
        ' After the group form closes, the list is refilled. The index is set to 5000 only when
        ' nothing was selected, so an existing choice is kept.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            Child(New frmItemGroup, False)
            Item_GroupTableAdapter.Fill(DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
            If IsDBNull(GroupLookUpEdit.EditValue) Then
                GroupLookUpEdit.ItemIndex = 5000
            End If
        End If
    End Sub

    Private Sub CheckEdit2_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit2.MouseHover
        ' Both variables are untyped Objects and stay Nothing when a CDbl fails. Calling ToString
        ' on Nothing then throws, and the catch shows the fallback text. Worked example with value
        ' 118 and IGST 18: the "Include Tax" figure is 118 / 1.18 = 100 and the "Without Tax"
        ' figure is 118 + 21.24 = 139.24.
        Dim includeTax, withoutTax
        Try
            includeTax = CDbl(TextEdit8.Text) / (1 + (CDbl(IGSTTextEdit.Text) / 100))
        Catch ex As Exception
        End Try
        Try
            withoutTax = CDbl(TextEdit8.Text) + (CDbl(TextEdit8.Text) * CDbl(IGSTTextEdit.Text) / 100)
        Catch ex As Exception
        End Try
        Try
            FlyHelp(CheckEdit2, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On sell time we'll include tax in" & vbNewLine & "item selling price." & vbNewLine & "The Value will...:" & vbNewLine & "Include Tax (" & includeTax.ToString & ")" & vbNewLine & "Without Tax (" & withoutTax.ToString & ")")
        Catch ex As Exception
            FlyHelp(CheckEdit2, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On sell time we'll include tax in" & vbNewLine & "item selling price." & vbNewLine & "If you want see example here, then add taxation law.")
        End Try
    End Sub

    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        ' Same computation as the selling-side hover, using TextEdit7 with the purchase wording.
        Dim includeTax, withoutTax
        Try
            includeTax = CDbl(TextEdit7.Text) / (1 + (CDbl(IGSTTextEdit.Text) / 100))
        Catch ex As Exception
        End Try
        Try
            withoutTax = CDbl(TextEdit7.Text) + (CDbl(TextEdit7.Text) * (CDbl(IGSTTextEdit.Text) / 100))
        Catch ex As Exception
        End Try
        Try
            FlyHelp(CheckEdit1, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On Purchase time we'll include tax in" & vbNewLine & "item Purchase price." & vbNewLine & "The Value will...:" & vbNewLine & "Include Tax (" & includeTax.ToString & ")" & vbNewLine & "Without Tax (" & withoutTax.ToString & ")")
        Catch ex As Exception
            FlyHelp(CheckEdit1, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If it is checked then On Purchase time we'll include tax in" & vbNewLine & "item purchase price." & vbNewLine & "If you want see example here, then add taxation law.")
        End Try
    End Sub

    Private Sub CheckEdit2_MouseLeave(sender As Object, e As EventArgs) Handles CheckEdit2.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub CheckEdit1_MouseLeave(sender As Object, e As EventArgs) Handles CheckEdit1.MouseLeave
        FlyHelpClose()
    End Sub

    Private Sub TypeTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypeTextEdit.SelectedIndexChanged
        ' The old image is kept so it can be disposed only after a new one replaces it. An index
        ' other than 0 or 1 leaves the image unchanged, and it is not disposed.
        Dim oldImage As System.Drawing.Image = TypeTextEdit.Properties.ContextImage
        If TypeTextEdit.SelectedIndex = 0 Then
            ' The path is relative, so it resolves against the process's current directory. The
            ' Bitmap constructor throws if the file is absent.
            TypeTextEdit.Properties.ContextImage = New Bitmap("Images\G.png")
        ElseIf TypeTextEdit.SelectedIndex = 1 Then
            TypeTextEdit.Properties.ContextImage = New Bitmap("Images\S.png")
        End If
        If oldImage IsNot Nothing AndAlso oldImage IsNot TypeTextEdit.Properties.ContextImage Then oldImage.Dispose()
    End Sub

    Private Sub ExpireDateDateEdit_MouseEnter(sender As Object, e As EventArgs) Handles ExpireDateDateEdit.MouseEnter

    End Sub

    Private Sub ExpireDateDateEdit_MouseHover(sender As Object, e As EventArgs) Handles ExpireDateDateEdit.MouseHover
        FlyHelp(ExpireDateDateEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "If you'll going to sale/purchase item after this date" & vbNewLine & "Simple message will alert you")
    End Sub

    Private Sub GroupLookUpEdit_MouseHover(sender As Object, e As EventArgs) Handles GroupLookUpEdit.MouseHover
        FlyHelp(GroupLookUpEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Bottom, "Categorize item to group like Material, Product etc..")
    End Sub

    Private Sub LookUpEdit1_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpEdit1.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            Child(New frmProductType, False)
            Product_TypeTableAdapter.Fill(DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        End If
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        ' Brands are filtered by the selected product type. With no selection the DBNull is
        ' replaced by 0 before being passed to Fill.
        BrandTableAdapter.Fill(DrateNex_OfficeDataSet.Brand, IIf(IsDBNull(LookUpEdit1.EditValue), 0, LookUpEdit1.EditValue))
    End Sub

    Private Sub LookUpEdit4_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpEdit4.ButtonClick
        ' As with groups and product types, the tag list is refilled after Child returns, so the
        ' lookup reflects the tag table as it then stands.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            Child(New frmTags, False)
            TagTableAdapter.Fill(DrateNex_OfficeDataSet.Tag, _CompanyCode)
        End If
    End Sub
End Class
