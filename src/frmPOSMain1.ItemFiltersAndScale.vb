' Runs the point-of-sale screen's item browsing, invoice reset and weighing-scale input. The
' brand, product type, tag and name pickers each write a column filter into the four tile views
' TileView1, TileView3, TileView4 and TileView5 together, so those views stay on the same item
' subset. The delete button on a picker resets only that column's filter, while the name box wipes
' the whole active filter before setting its own. A new invoice is started by SimpleButton9 or
' once by Timer1, which adds a binding-source row and preselects the walk-in customer. The scale
' weight comes from a serial port, read until the first and sixth readings of a run agree.
Imports System.Windows.Forms.Keys
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraBars.Docking2010.Customization
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraSpellChecker


Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Records the focused item row in EditRecordID, copies four of its tax and value columns into
    ''' a new itemdetails form, and shows that form as a modal popup flyout over the host form.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit5_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit5.ButtonClick
        EditRecordID = GetRowValue(GridView5, colItem)
        Dim f As New itemdetails
        f.TextEdit15.Text = GetRowValue(GridView5, colGSTDiscount)
        f.TextEdit16.Text = GetRowValue(GridView5, GridColumn2)
        f.TextEdit17.Text = GetRowValue(GridView5, GridColumn9)
        f.TextEdit18.Text = GetRowValue(GridView5, colTaxableValues)

        Dim fd As New FlyoutDialog(Me.FindForm, f)
        fd.Properties.Style = FlyoutStyle.Popup
        fd.ShowDialog()
    End Sub


    ''' <summary>
    ''' Starts a fresh invoice. It empties the item list, adds a new invoice row through the binding
    ''' source, and stamps it with a code from GETCODE and the current time as both invoice and due
    ''' date. It then selects the "Visitor" business as the default customer. Any exception is
    ''' appended to Setting\log.txt under the startup folder and is not rethrown.
    ''' </summary>
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        Try

            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            SaleInvoiceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now)

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now)
            Dim db1 As New DataClasses1DataContext
            Dim businesses = db1.linqBusinesses
            ' In VB, And binds tighter than Or, so the Or is grouped. A row matches when User_Name
            ' or Business_Name is "Visitor" within _CompanyCode.
            Dim visitors = From i In businesses
                       Where ((i.User_Name = "Visitor") Or (i.Business_Name = "Visitor")) And (i.Company_Code = _CompanyCode)

            ' When no business matches, FirstOrDefault yields the default id, so LookUpEdit1 keeps
            ' whatever customer it already showed.
            Dim visitorId = visitors.Select(Function(i) i.id).FirstOrDefault
            If (visitorId <> 0) Then
                LookUpEdit1.EditValue = visitorId
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton9.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Redraws a solid silver border around the panel's client area on every paint, because the
    ''' border is not kept between repaints.
    ''' </summary>
    Private Sub PanelControl4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelControl4.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.PanelControl4.ClientRectangle, Color.Silver, ButtonBorderStyle.Solid)
    End Sub

    ''' <summary>
    ''' Totals the IGST, CGST, SGST and CESS amount columns with GetTotal and shows them, one per
    ''' line, in a message-box flyout with a single OK button.
    ''' </summary>
    Private Sub SimpleButton6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim fa As New FlyoutAction()
        fa.Caption = "Tax Details!"
        fa.Description = "IGST " + GetTotal(colIGSTAmt_).ToString + vbNewLine &
                         "CGST " + GetTotal(colCGSTAmt_).ToString + vbNewLine &
                         "SGST " + GetTotal(colSGSTAmt_).ToString + vbNewLine &
                         "CESS " + GetTotal(colCESSAmt_).ToString
        Dim fc As New FlyoutCommand()
        fc.Text = "OK"
        fc.Result = DialogResult.Yes
        fa.Commands.Add(fc)
        Dim fp As New FlyoutProperties()
        fp.ButtonSize = New Size(100, 40)
        fp.Style = FlyoutStyle.MessageBox
        FlyoutDialog.Show(Me.FindForm, fa, fp)
    End Sub


    ''' <summary>
    ''' Reloads the Brand table for the chosen product type, so the brand picker lists only that
    ''' type's brands.
    ''' </summary>
    Private Sub GridLookUpEdit3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridLookUpEdit3.EditValueChanged
        BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, GridView1.GetFocusedRowCellValue(colid2))
        ' When the box held text, clearing it fires TextEdit1_EditValueChanged, which empties
        ' every view's active filter. That is why the product type filter is set only after this
        ' line.
        TextEdit1.Text = ""
        ' If no row is focused, GetFocusedRowCellValue returns nothing and ToString throws. The
        ' empty Catch then leaves the views as they were when it threw.
        Try
            TileView1.Columns("Product Type").FilterInfo = New ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Product Type").FilterInfo = New ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Product Type").FilterInfo = New ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Product Type").FilterInfo = New ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Filters all four tile views to the brand id focused in the brand picker's view. The id is
    ''' joined into the criteria unquoted, so it must be numeric for the expression to parse.
    ''' </summary>
    Private Sub GridLookUpEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridLookUpEdit2.EditValueChanged
        Try
            TileView1.Columns("Brand").FilterInfo = New ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Brand").FilterInfo = New ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Brand").FilterInfo = New ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Brand").FilterInfo = New ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Setting ActiveFilterString to empty drops the brand, product type and tag filters as well as
    ''' the old name filter. After typing, only the name filter remains until another picker is
    ''' changed.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged

        Try
            TileView1.ActiveFilterString = ""
            TileView3.ActiveFilterString = ""
            TileView4.ActiveFilterString = ""
            TileView5.ActiveFilterString = ""
            ' The name filter follows every change: names containing the text are shown, and an
            ' empty box gives '%%', which matches every non-null name.
            TileView1.Columns("Item Name").FilterInfo = New ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            TileView3.Columns("Item Name").FilterInfo = New ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            TileView4.Columns("Item Name").FilterInfo = New ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            TileView5.Columns("Item Name").FilterInfo = New ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Looks up the item whose id starts with the value focused in GridLookUpEdit1. It narrows
    ''' TileView1 to that value, treats "no rows" as a missing search, and otherwise runs the
    ''' item-press handler with Nothing for both arguments. It then clears and refocuses the
    ''' TextEdit2 entry box.
    ''' </summary>
    Sub jigar()
        Dim savedFilter = TileView1.ActiveFilterString
        TileView1.ActiveFilterString = "StartsWith([id], " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString & ")"
        If TileView1.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView1_ItemPress(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        ' The saved filter is restored on both branches, so the temporary id filter never stays on
        ' the view.
        TileView1.ActiveFilterString = savedFilter
    End Sub
    ''' <summary>
    ''' Same lookup as jigar, acting on TileView3 and its item-press handler.
    ''' </summary>
    Sub jigar1()
        Dim savedFilter = TileView3.ActiveFilterString
        TileView3.ActiveFilterString = "StartsWith([id], " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString & ")"
        If TileView3.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView3_ItemPress(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView3.ActiveFilterString = savedFilter
    End Sub
    ''' <summary>
    ''' Same lookup as jigar, acting on TileView4 and its item-press handler.
    ''' </summary>
    Sub jigar2()
        Dim savedFilter = TileView4.ActiveFilterString
        TileView4.ActiveFilterString = "StartsWith([id], " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString & ")"
        If TileView4.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView4_ItemPress(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView4.ActiveFilterString = savedFilter
    End Sub
    ''' <summary>
    ''' Enter in the GridLookUpEdit1 picker runs the TileView1 lookup, then returns focus to the
    ''' picker, because jigar leaves focus in TextEdit2.
    ''' </summary>
    Private Sub GridLookUpEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridLookUpEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            jigar()
            GridLookUpEdit1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Applies the tag filter using the row focused in GridView2, the same source that
    ''' GridLookUpEdit4 reads. Either picker therefore sets an identical tag filter.
    ''' </summary>
    Private Sub GridLookUpEdit5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridLookUpEdit5.EditValueChanged
        Try
            TileView1.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")

        Catch ex As Exception

        End Try

    End Sub


    Private Sub GridLookUpEdit4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridLookUpEdit4.EditValueChanged
        Try
            TileView1.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Tag").FilterInfo = New ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the sale. The overall discount is set to zero and echoed to LabelControl12, every
    ''' line in GridView5 is selected and deleted, and rr is called before focus returns to the
    ''' TextEdit2 entry box.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", 0)

        LabelControl12.Text = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString()
        GridView5.SelectAll()
        GridView5.DeleteSelectedRows()
        rr()
        TextEdit2.Focus()

    End Sub
    ''' <summary>
    ''' Reads a stable weight from the scale on COM5, using My.Computer.Ports default line settings.
    ''' ReadLine blocks until a newline arrives, and ReadTimeout is in milliseconds. A timeout or
    ''' any other failure is logged and surfaces as a plain Exception. The port is closed in every
    ''' case.
    ''' </summary>
    Private Function serialtohere()
        Dim scalePort As System.IO.Ports.SerialPort = Nothing
        Try
            ' Declared upper bound 6 gives seven slots; only indexes 0 through 5 are filled.
            Dim readings(6) As Integer
            Dim readingIndex As Integer = -1
            scalePort = My.Computer.Ports.OpenSerialPort("COM5")
            scalePort.ReadTimeout = 9600
            Dim line As String
            Do

                line = scalePort.ReadLine()
                If line Is Nothing Then
                    Throw New Exception("No")
                End If

                readingIndex = readingIndex + 1
                ' The text line is converted to Integer on assignment, so a non-numeric line
                ' throws and ends the read through the Catch.
                readings(readingIndex) = line
                ' After the sixth reading (readingIndex = 5), the first and last are compared. With 120,
                ' 121, 120, 120, 120, 120 the result is 120. With 118 … 120 all six slots are
                ' zeroed and counting starts over, so a moving load keeps the loop reading.
                If (readingIndex > 4) Then
                    If readings(0) = readings(5) Then
                        ' Only slots 0 and 5 are compared; the four middle readings do not affect
                        ' the result.
                        serialtohere = readings(0)
                        Exit Do
                    Else
                        readings(0) = 0
                        readings(1) = 0
                        readings(2) = 0
                        readings(3) = 0
                        readings(4) = 0
                        readings(5) = 0
                        readingIndex = -1

                    End If
                End If

            Loop
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' The original exception detail goes only to the log; callers see just the message
            ' "No".
            Throw New Exception("No")
        Finally
            If scalePort IsNot Nothing Then
                scalePort.Close()
            End If
        End Try
    End Function

    Private Sub PictureEdit4_EditValueChanged(por As Object, e As EventArgs) Handles PictureEdit4.EditValueChanged

    End Sub

    ''' <summary>
    ''' Acts as a one-shot delayed start: the first tick opens a new invoice, and the timer is then
    ''' stopped so it does not repeat.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        SimpleButton9_Click(Nothing, Nothing)

        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Ends the whole application, closing all its forms, not just this control.
    ''' </summary>
    Private Sub SimpleButton7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Minimizes the form hosting this user control.
    ''' </summary>
    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        FindForm().WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Only the predefined Delete button acts. It empties the tag picker and resets the Tag column
    ''' filter in all four views, leaving the brand, type and name filters in place.
    ''' </summary>
    Private Sub GridLookUpEdit4_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit4.ButtonClick
        If (e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete) Then
            Try
                GridLookUpEdit4.Text = ""
                TileView1.Columns("Tag").FilterInfo = New ColumnFilterInfo()
                TileView3.Columns("Tag").FilterInfo = New ColumnFilterInfo()
                TileView4.Columns("Tag").FilterInfo = New ColumnFilterInfo()
                TileView5.Columns("Tag").FilterInfo = New ColumnFilterInfo()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The Delete button empties the brand picker and resets only the Brand column filter in the
    ''' four views.
    ''' </summary>
    Private Sub GridLookUpEdit2_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit2.ButtonClick
        If (e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete) Then
            Try
                GridLookUpEdit2.Text = ""
                TileView1.Columns("Brand").FilterInfo = New ColumnFilterInfo()
                TileView3.Columns("Brand").FilterInfo = New ColumnFilterInfo()
                TileView4.Columns("Brand").FilterInfo = New ColumnFilterInfo()
                TileView5.Columns("Brand").FilterInfo = New ColumnFilterInfo()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The Delete button empties the product type picker and resets only the Product Type column
    ''' filter. The Brand table loaded for the earlier type is not refilled here.
    ''' </summary>
    Private Sub GridLookUpEdit3_Properties_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit3.ButtonClick
        If (e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete) Then
            Try
                GridLookUpEdit3.Text = ""
                TileView1.Columns("Product Type").FilterInfo = New ColumnFilterInfo()
                TileView3.Columns("Product Type").FilterInfo = New ColumnFilterInfo()
                TileView4.Columns("Product Type").FilterInfo = New ColumnFilterInfo()
                TileView5.Columns("Product Type").FilterInfo = New ColumnFilterInfo()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
