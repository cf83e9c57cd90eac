' Handles the point-of-sale screen's cart grid (GridView5): line quantity and weight entry,
' per-line discount, parking the current sale and restoring a parked one. It also clears the
' product-type filter, saves a print option, centres overlay panels on resize, and leaves for the
' management side. While the park list panel (Panel1) is open, the three main panels are disabled,
' and closing or unparking re-enables them. Parking saves the cart through save_Park and then
' empties Sale_Invoice_Item_List. Each handler wraps its body in Try and appends the handler name,
' the message and the stack trace from its last "c" onward to Setting\log.txt under the startup
' path.
Imports System.Drawing.Printing

Imports BarcodeProcessor
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.IO
Imports System.Threading
Imports RestSharp
Imports Newtonsoft

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The lookup's Delete button empties its text and gives the "Product Type" column of each of
    ''' the four tile views a new, empty ColumnFilterInfo, which removes the product-type filter
    ''' from the tiles.
    ''' </summary>
    Private Sub GridLookUpEdit3_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpEdit3.ButtonClick
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
                Try


                    GridLookUpEdit3.Text = ""
                    TileView1.Columns.Item("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView3.Columns.Item("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView4.Columns.Item("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView5.Columns.Item("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()

                Catch ex As Exception
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit3..Properties.ButtonClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit3_Properties_ButtonClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Only a click on the posweight cell does anything. A row flagged weightfrommachine takes its
    ''' quantity from serialtohere, falling back to a typed value when that read throws. Any other
    ''' row takes its quantity from an ItemQuantity flyout. In both cases the quantity and posweight
    ''' cells are rewritten, and the row is then posted.
    ''' </summary>
    Private Sub GridView5_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView5.RowCellClick
        Try

            If e.Column.FieldName = "posweight" Then
                If GridView5.GetFocusedRowCellValue(colweightfrommachine).ToString = "True" Then
                    Dim weight As Double
                    Try
                        ' The raw reading is divided by 1000 before use, so a reading of 1250
                        ' becomes 1.25.
                        weight = serialtohere()
                        weight = weight / 1000
                    Catch ex As Exception
                        Try
                            ' Reached only when the scale read throws. The flyout opens with the
                            ' row's measure and is prefilled with the current quantity, and its
                            ' TextEdit1 text becomes the weight.
                            Dim weightForm As New frmCustomWeightAsk((GridView5.GetFocusedRowCellValue(colmesure)).ToString)
                            weightForm.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)
                            Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, weightForm)
                            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                            flyout.ShowDialog()
                            Dim totalgramsindecimaltokg As Integer
                            If weightForm.ComboBoxEdit1.Text > 0 Then
                                totalgramsindecimaltokg = 1000 * weightForm.ComboBoxEdit1.Text
                            Else
                                totalgramsindecimaltokg = 0
                            End If
                            totalgramsindecimaltokg += weightForm.ComboBoxEdit2.Text
                            weight = weightForm.TextEdit1.Text

                        Catch ex1 As Exception
                            ' Rethrowing sends a failure in manual entry to the outer catch, so
                            ' the row is left unchanged and the error is only logged.
                            Throw
                        End Try
                    End Try

                    ' The quantity becomes the weight, the scale flag stays True, and posweight
                    ' shows the weight, a space and the row's measure. For example, 1.25 with
                    ' measure text M shows "1.25 M".
                    SetRowValue(GridView5, colQuantity, weight)

                    SetRowValue(GridView5, colweightfrommachine, True)
                    SetRowValue(GridView5, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
                Else


                    ' A row without the scale flag gets a plain quantity flyout, and its text is
                    ' written back unchanged as the quantity.
                    Dim weightForm As New ItemQuantity
                    weightForm.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)
                    Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, weightForm)
                    flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                    flyout.ShowDialog()
                    Dim str As String = weightForm.TextEdit1.Text
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, str)
                    ' The measure is appended after a space unless it is "0". Quantity "3" with
                    ' measure "0" shows just "3".
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, str.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
                End If
                ' Focus moves to visible column 2 and then column 0, opening each editor, before
                ' UpdateCurrentRow posts the row. Focus then returns to TextEdit2. The discount
                ' handler uses the same sequence.
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridView5.RowCellClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the management side. It clears GblCom1, sets the host form's DialogResult to
    ''' Yes, stops the FinalFrame video source and unhooks its frame handler, aborts the scale watch
    ''' thread if one exists, and shows a welcome alert.
    ''' </summary>
    Private Sub SimpleButton11_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton11.Click
        Try

            GblCom1 = False
            Me.FindForm.DialogResult = Windows.Forms.DialogResult.Yes
            ' Failures while stopping the camera or the thread are swallowed, so the switch and
            ' the alert still happen.
            Try


                FinalFrame.Stop()
                RemoveHandler FinalFrame.NewFrame, AddressOf FinalFrame_NewFrame
            Catch ex As Exception

            End Try
            Try
                If scaleWatchThread IsNot Nothing Then
                    scaleWatchThread.Abort()
                End If
            Catch exthread As Threading.ThreadAbortException
            Catch ex As Exception
            End Try
            alert(Me.FindForm, "Welcome to Management", "You're Fliped Into Management Studio For Accounting")

        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton11_Click_1" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Edits a line's discount through frmdiscountbig. The shared EditRecordInvoiceID is loaded
    ''' with the quantity before the dialog opens. Whatever it holds when OK is pressed is divided
    ''' by the quantity and stored in GridColumn3. For example, 30 with quantity 3 stores 10.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit6.ButtonClick
        Try
            Dim Discount_Percent As New frmdiscountbig
            EditRecordInvoiceID = GetRowValue(GridView5, colQuantity)
            ' The dialog's three total fields start at the pre-tax rate times the quantity. For
            ' example, rate 50 and quantity 3 give 150.
            Discount_Percent.ftotal.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
            Discount_Percent.stotal.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
            Discount_Percent.TextEdit3.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)

            Dim discountDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, Discount_Percent)
            discountDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            ' Cancelling leaves the row untouched. OK writes the value and posts the row the same
            ' way the weight handler does.
            If discountDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SetRowValue(GridView5, GridColumn3, EditRecordInvoiceID / GetRowValue(GridView5, colQuantity))
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
            End If
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS RepositoryItemButtonEdit6_ButtonClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves the selected index as the string "0" to "15" under the regposwiprint setting. Any
    ''' index outside 0–15, including -1 when nothing is selected, writes nothing.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged
        Try
            If RadioGroup1.SelectedIndex = 0 Then
                setreg(_ProductName, "regposwiprint", "0")
            End If
            If RadioGroup1.SelectedIndex = 1 Then
                setreg(_ProductName, "regposwiprint", "1")
            End If
            If RadioGroup1.SelectedIndex = 2 Then
                setreg(_ProductName, "regposwiprint", "2")
            End If
            If RadioGroup1.SelectedIndex = 3 Then
                setreg(_ProductName, "regposwiprint", "3")
            End If
            If RadioGroup1.SelectedIndex = 4 Then
                setreg(_ProductName, "regposwiprint", "4")
            End If
            If RadioGroup1.SelectedIndex = 5 Then
                setreg(_ProductName, "regposwiprint", "5")

            End If
            If RadioGroup1.SelectedIndex = 6 Then
                setreg(_ProductName, "regposwiprint", "6")
            End If
            If RadioGroup1.SelectedIndex = 7 Then
                setreg(_ProductName, "regposwiprint", "7")
            End If
            If RadioGroup1.SelectedIndex = 8 Then
                setreg(_ProductName, "regposwiprint", "8")
            End If
            If RadioGroup1.SelectedIndex = 9 Then
                setreg(_ProductName, "regposwiprint", "9")
            End If
            If RadioGroup1.SelectedIndex = 10 Then
                setreg(_ProductName, "regposwiprint", "10")

            End If
            If RadioGroup1.SelectedIndex = 11 Then
                setreg(_ProductName, "regposwiprint", "11")
            End If
            If RadioGroup1.SelectedIndex = 12 Then
                setreg(_ProductName, "regposwiprint", "12")
            End If
            If RadioGroup1.SelectedIndex = 13 Then
                setreg(_ProductName, "regposwiprint", "13")
            End If
            If RadioGroup1.SelectedIndex = 14 Then
                setreg(_ProductName, "regposwiprint", "14")
            End If
            If RadioGroup1.SelectedIndex = 15 Then
                setreg(_ProductName, "regposwiprint", "15")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS RadioGroup1_SelectedIndexChanged" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Parks the current sale, and does nothing when the cart has no rows. globalchangenames is
    ''' False while the park dialog and save_Park run, and it is set back to True afterwards and in
    ''' the catch.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As System.EventArgs) Handles SimpleButton3.Click
        Try


            If GridView5.DataRowCount <> 0 Then
                globalchangenames = False
                Dim parkForm As New FrmPark_Invoice

                Dim parkDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, parkForm)
                parkDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                parkDialog.ShowDialog()
                ' The customer name is read from the park form whichever way its flyout was
                ' closed.
                CustomerNm = parkForm.TextEdit1.Text

                save_Park()
                globalchangenames = True
                ' After saving, the item list is cleared and rr runs. The customer name,
                ' GblSalesID and GblSale are reset so the next sale starts from an empty state.
                Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                Me.rr()
                CustomerNm = ""
                GblSalesID = 0
                GblSale = False


            End If
        Catch ex As Exception
            globalchangenames = True
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton3_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the parked-invoice list. It fills the Park table for the current company code, counter
    ''' name and user, brings Panel1 to the front, and disables the three main panels until the list
    ''' is closed or an invoice is unparked.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs)
        Try
            Panel1.Visible = True
            ParkTableAdapter.FillBy1(Me.DrateNex_OfficeDataSet.Park, _CompanyCode, GblCounterName, _UserName)
            Panel1.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes Invoice" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Closes the parked-invoice list and re-enables the three panels that opening it disabled.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As System.EventArgs) Handles SimpleButton12.Click
        Try
            Panel1.Visible = False
            PanelControl12.Enabled = True
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton12_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Centres each overlay panel horizontally and places it 20 pixels above vertical centre. For
    ''' example, a control 1000×800 and a panel 400×300 give Left 300 and Top 330.
    ''' </summary>
    Private Sub frmPOSMainScreen_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        Try
            Panel1.Left = (Me.Size.Width / 2) - (Panel1.Size.Width / 2)
            Panel1.Top = (Me.Size.Height / 2) - (Panel1.Size.Height / 2) - 20
            PnlPaymentOption.Left = (Me.Size.Width / 2) - (PnlPaymentOption.Size.Width / 2)
            PnlPaymentOption.Top = (Me.Size.Height / 2) - (PnlPaymentOption.Size.Height / 2) - 20
            PanelControl6.Left = (Me.Size.Width / 2) - (PanelControl6.Size.Width / 2)
            PanelControl6.Top = (Me.Size.Height / 2) - (PanelControl6.Size.Height / 2) - 20
            PnlStaffManage.Left = (Me.Size.Width / 2) - (PnlStaffManage.Size.Width / 2)
            PnlStaffManage.Top = (Me.Size.Height / 2) - (PnlStaffManage.Size.Height / 2) - 20
            PnlDueAmount.Left = (Me.Size.Width / 2) - (PnlDueAmount.Size.Width / 2)
            PnlDueAmount.Top = (Me.Size.Height / 2) - (PnlDueAmount.Size.Height / 2) - 20
            ' Pnlwebcam is first stretched to the control's full size, so the centring that
            ' follows gives Left 0 and Top -20.
            Pnlwebcam.Size = New Drawing.Size(Me.Size.Width, Me.Size.Height)
            Pnlwebcam.Left = (Me.Size.Width / 2) - (Pnlwebcam.Size.Width / 2)
            Pnlwebcam.Top = (Me.Size.Height / 2) - (Pnlwebcam.Size.Height / 2) - 20
            PanelControl9.Left = (Me.Size.Width / 2) - (PanelControl9.Size.Width / 2)
            PanelControl9.Top = (Me.Size.Height / 2) - (PanelControl9.Size.Height / 2) - 20
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS frmPOSMainScreen_Resize" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' A double-click on an unpark entry shows Panel2, and btnClose hides it again.
    ''' </summary>
    Private Sub RepUnPark_DoubleClick(sender As System.Object, e As System.EventArgs) Handles RepUnPark.DoubleClick
        Try
            Panel2.Visible = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS RepUnPark_DoubleClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton16_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Try
            Panel2.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton16_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Restores a parked invoice into the cart. It takes the InvoiceID of GridView4's focused row
    ''' and loads the Park_List1s rows whose InSales matches. It then clears the cart and adds one
    ''' grid row per parked line.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As System.Object, e As System.EventArgs) Handles btnUnpark.Click
        Try
            Dim invid As Integer = GetRowValue(GridView4, colInvoiceID)
            ' AsEnumerable makes the Where run in memory, after the table's rows have been read
            ' through a new DataClasses1DataContext.
            Dim parkedLines = (From i In New DataClasses1DataContext().Park_List1s.AsEnumerable _
                           Where i.InSales = invid
                           Select i)

            If parkedLines Is Nothing Then Exit Sub
            ' The cart is cleared before any line is added, so a match with no lines leaves an
            ' empty cart and the panels are still closed.
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            For Each parkedLine In parkedLines

                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, parkedLine.Item)
                SetRowValue(GridView5, colType, parkedLine.Type)
                ' The stored Saving value fills both the pre-tax rate here and stablerate below.
                ' Taxable_Values likewise fills both the taxable and the without-GST total
                ' columns.
                SetRowValue(GridView5, colWithoutGSTRate_New, parkedLine.Saving)
                SetRowValue(GridView5, GridColumn1, parkedLine.HSN_SAC)

                SetRowValue(GridView5, colQuantity, parkedLine.Quantity)
                SetRowValue(GridView5, colposweight, parkedLine.Quantity & " " & parkedLine.mesure)
                SetRowValue(GridView5, GridColumn2, parkedLine._1_Rate)
                SetRowValue(GridView5, GridColumn3, parkedLine._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, parkedLine.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, parkedLine.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, parkedLine.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, parkedLine.Total_Amt_)
                SetRowValue(GridView5, colCGST, parkedLine.CGST)
                SetRowValue(GridView5, colCGSTAmt_, parkedLine.CGST_Amt_)
                SetRowValue(GridView5, colSGST, parkedLine.SGST)
                SetRowValue(GridView5, colSGSTAmt_, parkedLine.SGST_Amt_)
                SetRowValue(GridView5, colIGST, parkedLine.IGST)
                SetRowValue(GridView5, colIGSTAmt_, parkedLine.IGST_Amt_)
                SetRowValue(GridView5, colCESS, parkedLine.CESS)
                SetRowValue(GridView5, colCESSAmt_, parkedLine.CESS_Amt_)
                ' Unparked rows are marked as weighed when their item asks for a weight, so a
                ' later click on their weight cell goes down the scale path only for those.
                SetRowValue(GridView5, colweightfrommachine, ItemAsksWeight(parkedLine.Item))
                SetRowValue(GridView5, stablerate, parkedLine.Saving)
                SetRowValue(GridView5, colmesure, parkedLine.mesure)
                SetRowValue(GridView5, ColSalesman_ID, parkedLine.Salesman_ID)
                ' LeaveOrEditvalueEvent, UpdateCurrentRow, rr and gettingoverallvalues run after
                ' every added line, so totals are recomputed line by line rather than once at the
                ' end.
                LeaveOrEditvalueEvent()

                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()


            Next
            ' The salesman selector takes the parked invoice's salesman. The panels are then
            ' re-enabled, and both the park list and Panel2 are hidden.
            cmbSales.EditValue = GetRowValue(GridView4, ColSalesman_ID1)
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnpark" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Unlike the other handlers, this one also passes the exception to ErrorMessage after
            ' logging it.
            ErrorMessage(ex)
        End Try
    End Sub
End Class
