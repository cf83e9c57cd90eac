' Fills rows of the purchase invoice grid quickly, by three paths. A flyout takes a tax-inclusive
' bill amount and a rate and turns them into a one-unit row with taxable value, discount, tax
' amounts and total. A barcode box looks up an item for the current company and adds a prefilled
' row. Ctrl shortcuts on the form call ribbon button handlers. Each grid path writes to the
' focused GridView1 row through SetRowValue and commits with UpdateCurrentRow, and errors are
' appended to Setting\log.txt under the startup folder instead of being shown.
Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "FlayPanel"
    Private Sub WindowsUIButtonPanel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            Dim parsedValue As Double
            ' Both boxes must be non-blank and parse as Double before anything is written.
            ' parsedValue is only a scratch target, and the real values are converted again below.
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" AndAlso Double.TryParse(txtBillAmt.Text, parsedValue) AndAlso Double.TryParse(txtRate.Text, parsedValue) Then
                ' If the focused row's quantity is 0, no cell is written, but the boxes below are
                ' still cleared and the flyout still closes.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    ' Quantity is forced to 1, so per-unit figures equal row totals. That is why
                    ' the same discount goes into both the unit and total discount columns.
                    SetRowValue(GridView1, colQuantity, "1")
                    ' The bill amount is written as the total first. It stays there only if the
                    ' summed total further down throws.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))
                    Dim taxableValue As Double = 0
                    ' Works back from the tax-inclusive bill amount to the taxable value by
                    ' dividing by dratenex the summed rates. A bill of 118 with CGST 9 and SGST 9
                    ' (IGST 0, CESS 0) gives 118 / 1.18 = 100.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                    ''Rate
                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2))
                    ''txtdiscount
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)
                    ' Each tax amount is taxable value times rate / 100, so 100 at CGST 9 gives 9.
                    ' A zero rate leaves that amount column as it was. A failure clears the input
                    ' boxes, but Exit Try only leaves this block, so the later taxes are still
                    ' computed.
                    Try
                        ''IGST Amt_
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                        Exit Try
                    End Try
                    Try
                        ''CGST Amt_
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                        Exit Try
                    End Try
                    Try
                        ''SGST Amt_
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                        Exit Try
                    End Try
                    Try
                        ''CESS Amt_
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                        Exit Try
                    End Try


                    ''Total Amount
                    Try
                        ' The total adds taxable value and the four tax amounts, so 100 + 9 + 9 +
                        ' 0 + 0 = 118 reproduces the bill amount up to rounding.
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, totalAmount)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                        Exit Try
                    End Try

                    ' Commits the edited cells of the focused row to the grid's data source.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' Runs whether or not the quantity check passed, so the inputs are always cleared
                ' and the flyout always closes after a valid entry.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Exceptions are only logged here, with the message and a tail of the stack trace, and
            ' the user sees nothing.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + "New Purchase Invoice  WindowsUIButtonPanel2.Click" + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "BarCode Method"
    Private Sub txtBorcode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try

            ' Validation runs only when Enter is pressed, so a failing form reports "Fill Data"
            ' once per Enter.
            If e.KeyCode = Keys.Enter AndAlso DxValidationProvider1.Validate = True Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' The match needs both the barcode and the current company code.
                    ' FirstOrDefault yields Nothing when there is no match, which leads to the
                    ' "not found" branch.
                    Dim item = (From i In db.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault()
                    If (Not item Is Nothing) Then
                        ' AddNewRow focuses the new row, so the SetRowValue calls that follow fill
                        ' that row.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)
                        Try
                            ' A missing expiry date makes .Value throw, and the empty catch
                            ' swallows it, so such items get no warning. An expired item is still
                            ' added, with only a warning message.
                            If item.ExpireDate.Value <> #12:00:00 AM# Then
                                If Now >= (Convert.ToDateTime((item.ExpireDate))) Then
                                    Msg("W:Item Date expired")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)

                        SetRowValue(GridView1, colQuantity, 1)
                        ' Convert.ToString of Nothing is "", so a null discount becomes 0.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If

                        Try
                            If item.Purchase_Include_Tax = True Then
                                Dim preTaxPrice As Double = 0
                                Dim newRate As Double = 0
                                ' With tax-inclusive purchase pricing, the price is reduced by
                                ' IGST only. For example, 118 at IGST 18 gives 100. The unit
                                ' discount times the quantity is then added back, so a discount of
                                ' 5 at quantity 1 gives a rate of 105.
                                preTaxPrice = Convert.ToDouble(item.Purchase_Price) / (1 + Convert.ToDouble(item.IGST) / 100)

                                newRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice), 2)

                                SetRowValue(GridView1, col1rate, newRate.ToString)
                                alert(Me, "Purchase value included", "This item current price is " & item.Purchase_Price.ToString & ". But now it is " & newRate.ToString)
                            Else
                                If Convert.ToString(item.Purchase_Price) = "" Then
                                    SetRowValue(GridView1, col1rate, 0.0)
                                Else
                                    SetRowValue(GridView1, col1rate, item.Purchase_Price)
                                End If
                            End If
                        Catch
                            If Convert.ToString(item.Purchase_Price) = "" Then
                                SetRowValue(GridView1, col1rate, 0.0)
                            Else
                                SetRowValue(GridView1, col1rate, item.Purchase_Price)
                            End If
                        End Try


                        SetRowValue(GridView1, colDescription, item.Description)
                        ' The visibility of the IGST column decides the tax scheme. A visible IGST
                        ' column fills IGST and zeroes CGST and SGST; otherwise IGST is zeroed and
                        ' CGST and SGST come from the item.
                        If colIGST.Visible = True Then
                            If Convert.ToDouble(item.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If Convert.ToDouble(item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If
                        ' CESS is copied for either scheme.
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Opens an editor on the third and then the first visible column, so the
                        ' grid needs at least three visible columns. With fewer, the indexing
                        ' throws and the exception is only logged.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clears the box and puts focus back on it so the next scan can follow at
                        ' once.
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    End If
                End If
            ElseIf e.KeyCode = Keys.Enter Then
                ' Reached when Enter is pressed but DxValidationProvider1 reports invalid inputs.
                Msg("Fill Data")
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + " New Purchase txtborcode.KeyDown " + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "Form KeyDown"
    Private Sub New_Purchase_Invoice_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + " New Purchase MyBase.KeyDown " + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "Delete List Class"
    ''' <summary>
    ''' Plain holder for an item id, an item quantity and an invoice id. InvoicrID keeps its
    ''' spelling and is backed by _invoiceID.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
            Get
                Return _itemID
            End Get
            Set(ByVal Value As Integer)
                _itemID = Value
            End Set
        End Property
        Private _itemID As Integer
        Public Property ItemQuantity As Double
            Get
                Return _itemQuantity
            End Get
            Set(ByVal Value As Double)
                _itemQuantity = Value
            End Set
        End Property
        Private _itemQuantity As Double
        Public Property InvoicrID As Integer
            Get
                Return _invoiceID
            End Get
            Set(ByVal Value As Integer)
                _invoiceID = Value
            End Set
        End Property
        Private _invoiceID As Integer
    End Class

#End Region


    ''' <summary>
    ''' Moves the focus to the first visible column of the current row, since assigning
    ''' FocusedRowHandle to itself keeps the row, and then commits that row's pending edits.
    ''' </summary>
    Private Sub FocusFirstColumn()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub


End Class
