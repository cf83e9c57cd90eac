' Adds, removes or edits one item record, depending on the mode handed to the constructor; that
' mode is kept in globalmode and later read by save. save works in a fixed order: it writes the
' HSN tax rates, then stores the item image and its defaults, then commits the item row. For a new
' item only, it then adds an inventory row and an opening ledger entry, both keyed to the new
' item's id. The ledger entry is written through a LINQ data context, not through the table
' adapters.
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports System.Data.Linq

Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    Dim flyout As New Flyout

    ''' <summary>
    ''' What picks the item type: 0 gives Goods and 1 gives Service. Any other value leaves Type
    ''' unset but is still passed to SelectedIndex.
    ''' </summary>
    Public Sub New(ByVal Mode As Mode, ByVal What As Integer)
        globalmode = Mode

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Select Case Mode
            Case Is = Mode.NewRow
                ' The new row becomes the binding source's current row, so the values set below
                ' land on it.
                ItemBindingSource.AddNew()
                TypeTextEdit.SelectedIndex = What
                SetCurrentRowValueViaBinding(ItemBindingSource, "AskWeight", True)
                If What = 0 Then
                    SetCurrentRowValueViaBinding(ItemBindingSource, "Type", "Goods")
                ElseIf What = 1 Then
                    SetCurrentRowValueViaBinding(ItemBindingSource, "Type", "Service")
                End If
                SetCurrentRowValueViaBinding(ItemBindingSource, "Status", True)

            Case Is = Mode.DeleteRow
                ItemBindingSource.RemoveCurrent()

            Case Is = Mode.EditRow
                ' CheckEdit3 is switched off because save closes the form right after an edit.
                ' Only in NewRow mode does its state decide whether the form stays open.
                CheckEdit3.Enabled = False
                LabelControl1.Text = "Edit Product"
                ' Fills the HSN table and the item table, the latter filtered by EditRecordID, so
                ' the binding source shows the record being edited.
                Me.HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
                Me.ItemTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Item, EditRecordID)
        End Select
    End Sub

    ''' <summary>
    ''' Returns early when both arguments are the same reference, when only one is Nothing, or when
    ''' the lengths differ; otherwise it compares byte by byte. For example, {1,2} against {1,3}
    ''' returns False at index 1.
    ''' </summary>
    Public Shared Function ArraysEqual(ByVal first As Byte(), ByVal second As Byte()) As Boolean
        If first Is second Then Return True
        If first Is Nothing OrElse second Is Nothing Then Return False

        If first.Length <> second.Length Then Return False

        Dim i As Integer
        For i = 0 To first.Length - 1
            If first(i) <> second(i) Then Return False

        Next i

        Return True
    End Function

    Public Function AreSameImage(ByVal I1 As Image, ByVal I2 As Image) As Boolean

        ' The casts throw InvalidCastException if either image is not a Bitmap.
        Dim Object1 As Bitmap = CType(I1, Bitmap)
        Dim Object2 As Bitmap = CType(I2, Bitmap)

        For X As Integer = 0 To Object1.Width - 1
            For Y As Integer = 0 To Object2.Height - 1
                If Object1.GetPixel(X, Y) <> Object2.GetPixel(X, Y) Then
                    Return False
                End If

            Next
        Next
        Return True

    End Function

    Public Sub save()
        ' Apostrophes are doubled so the filter expression stays valid: a code of AB'1 becomes
        ' HSN_Code='AB''1'. The tax fields set below go to whichever HSN row the filter leaves
        ' current.
        HSNBindingSource.Filter = "HSN_Code='" & TextEdit2.Text.Replace("'", "''") & "'"
        Try
            If Not IsDBNull(TextEdit2.EditValue) Then
                If TextEdit3.Text <> "" Then SetCurrentRowValueViaBinding(HSNBindingSource, "Description", TextEdit3.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "IGST", IGSTTextEdit.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "SGST", SGSTTextEdit.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "CGST", CGSTTextEdit.Text)
                SetCurrentRowValueViaBinding(HSNBindingSource, "CESS", CESSTextEdit.Text)
                Me.Validate()
                HSNBindingSource.EndEdit()
                HSNTableAdapter.Update(Me.DrateNex_OfficeDataSet.HSN)
            End If
        Catch ex As Exception
            ' A failure while saving HSN rates is only reported. Saving the item goes on
            ' regardless.
            Msg("Attenstion! Keep in mind that you've not specified Taxation Law." & vbNewLine & ex.Message)
        End Try
        Dim Image1 As Integer = 0
        ' With no picture chosen, a PNG named after the first character of the trimmed TextEdit1
        ' text is loaded; for example, Rice gives R.png. If that text is empty, Substring throws
        ' and save stops here.
        If PictureEdit1.Image Is Nothing Then
            Dim memorystream As New IO.MemoryStream
            Dim Image As Image = Image.FromFile(Application.StartupPath & "\\Aikawns\\" & TextEdit1.Text.Trim.Substring(0, 1) & ".png")
            Image.Save(memorystream, System.Drawing.Imaging.ImageFormat.Png)
            Dim m_Image As Byte() = memorystream.ToArray
            SetCurrentRowValueViaBinding(ItemBindingSource, "Image", m_Image)
        Else
            ' A picked image is re-encoded as PNG, so the stored bytes are PNG whatever the source
            ' format was.
            Dim image As Image = PictureEdit1.Image
            Dim ms As New IO.MemoryStream
            image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            Dim byteimg() As Byte = ms.ToArray
            SetCurrentRowValueViaBinding(ItemBindingSource, "Image", byteimg)
        End If

        If Image1 <> 0 Then
            Dim memorystream As New IO.MemoryStream
            Dim Image As Image = Image.FromFile(Application.StartupPath & "\\Aikawns\\" & TextEdit1.Text.Trim.Substring(0, 1) & ".png")
            Image.Save(memorystream, System.Drawing.Imaging.ImageFormat.Png)
            Dim m_Image As Byte() = memorystream.ToArray
            SetCurrentRowValueViaBinding(ItemBindingSource, "Image", m_Image)
        End If
        SetCurrentRowValueViaBinding(ItemBindingSource, "Company Code", _CompanyCode)
        ' For a new item with CheckEdit3 unchecked, blank price fields are stored as 0. Any error
        ' from these assignments is ignored.
        If globalmode = Mode.NewRow And CheckEdit3.Checked = False Then
            Try
                If CostTextEdit.Text = "" Then SetCurrentRowValueViaBinding(ItemBindingSource, "Cost", 0)
                If TextEdit8.Text = "" Then SetCurrentRowValueViaBinding(ItemBindingSource, "Purchase Price", 0)
                If TextEdit7.Text = "" Then SetCurrentRowValueViaBinding(ItemBindingSource, "Selling Price", 0)
                If DiscountTextEdit.Text = "" Then SetCurrentRowValueViaBinding(ItemBindingSource, "Discount", 0)
            Catch ex As Exception

            End Try
        End If

        ' Close does not end this method. If the update fails, the error is shown and save
        ' returns, so no inventory or ledger rows are made for an item that was not saved.
        Try
            Me.Validate()
            Me.ItemBindingSource.EndEdit()
            Me.ItemTableAdapter.Update(Me.DrateNex_OfficeDataSet.Item)
            If globalmode = Mode.NewRow And CheckEdit3.Checked = False Then
                Me.Close()
            ElseIf globalmode = Mode.EditRow Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' The stock record and its opening entry are made once, for a new item; frminventory
        ' adjusts them afterwards.
        If globalmode <> Mode.NewRow Then Exit Sub
        Try
            Dim db As NewsDBMLDataContext = New NewsDBMLDataContext()
            ' The new item's id is taken as the highest id among this company's items. If the
            ' company has no items, lastItem is Nothing and the next use of it fails into the
            ' Catch below.
            Dim companyItems As IQueryable(Of Itemslinqtable) = From i In db.Itemslinqtables Where (i.Company_Code = _CompanyCode) Order By i.id Descending Select i
            Dim lastItem As Itemslinqtable = companyItems.FirstOrDefault
            TblInventoryBindingSource.AddNew()
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Item", lastItem.id)
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Warn Quantity", Val(TextEdit5.Text))
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "ReOrder Quantity", Val(TextEdit6.Text))
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Notify", CheckEdit4.EditValue)
            ' Index 0 records the opening quantity as stock in. Any other index stores it negated;
            ' for example, 5 becomes -5.
            If ComboBoxEdit1.SelectedIndex = 0 Then
                SetCurrentRowValueViaBinding(TblInventoryBindingSource, "CreditDebit", SpinEdit1.EditValue)
            Else
                SetCurrentRowValueViaBinding(TblInventoryBindingSource, "CreditDebit", -SpinEdit1.EditValue)
            End If
            SetCurrentRowValueViaBinding(TblInventoryBindingSource, "Company Code", _CompanyCode)
            Me.Validate()
            Me.TblInventoryBindingSource.EndEdit()
            Me.TblInventoryTableAdapter.Update(Me.DrateNex_OfficeDataSet.tblInventory)
            ' The ledger entry is written only after the inventory row has been updated, and it
            ' uses the same item id.
            SaveLedgerByLINQ(lastItem.id)
            Me.Close()
        Catch ex As Exception
            ' The form is closed before the error is shown.
            Me.Close()
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Builds one ledger row that mirrors the opening quantity. Index 0 sets Purchased and a
    ''' positive Available; otherwise Sold is set and Available is negative. The row is submitted
    ''' through its own data context, which Using disposes afterwards.
    ''' </summary>
    Public Sub SaveLedgerByLINQ(id As Integer)
        Using db As New NewsDBMLDataContext
            Dim openingEntry As New tblinventoryledger
            With openingEntry
                If ComboBoxEdit1.SelectedIndex = 0 Then
                    .Purchased = Convert.ToDouble(SpinEdit1.EditValue)
                    .Available = Convert.ToDouble(SpinEdit1.EditValue)

                Else
                    .Sold = Convert.ToDouble(SpinEdit1.EditValue)
                    .Available = Convert.ToDouble(-SpinEdit1.EditValue)
                End If
                .Date = Now
                .Type = "Opening"
                .Doc_No = "Not available"
                .Item = id
                .Counter_Name = GblCounterName
                .User_ID = _UserName
            End With
            db.tblinventoryledgers.InsertOnSubmit(openingEntry)
            db.SubmitChanges()
        End Using
    End Sub

End Class
