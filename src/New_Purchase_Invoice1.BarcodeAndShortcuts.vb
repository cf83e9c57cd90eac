' Handles keyboard input for the purchase invoice form. Ctrl shortcuts call the ribbon button
' handlers directly, and pressing Enter in the barcode box adds a grid row for a scanned item. The
' barcode path looks up an item by barcode and `_CompanyCode`. It then fills the new row's type,
' HSN/SAC, quantity, discount, rate and tax columns from that item. Both handlers append any
' exception to the log file under the startup path instead of showing it.
Imports System.IO
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports System.Math
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Drawing
Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Plain record holding an item ID, a quantity and an invoice ID, each exposed as a read/write
    ''' property.
    ''' </summary>
    Public Class DeletedList
        Private _itemID As Integer
        Private _itemQuantity As Integer
        Private _invoiceID As Integer

        Public Property ItemID() As Integer
            Get
                Return _itemID
            End Get
            Set(ByVal value As Integer)
                _itemID = value
            End Set
        End Property

        Public Property ItemQuantity() As Integer
            Get
                Return _itemQuantity
            End Get
            Set(ByVal value As Integer)
                _itemQuantity = value
            End Set
        End Property

        Public Property InvoicrID() As Integer
            Get
                Return _invoiceID
            End Get
            Set(ByVal value As Integer)
                _invoiceID = value
            End Set
        End Property
    End Class

#Region "Save Button press CTRL + S"
    ''' <summary>
    ''' The shortcut handlers are called with Nothing for both sender and event arguments, so they
    ''' run exactly as if the ribbon button had been clicked.
    ''' </summary>
    Private Sub New_Purchase_Invoice1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                ' Ctrl+X closes the form rather than acting as a cut shortcut.
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' The log entry holds the full exception text plus the part of the stack trace from
            ' its last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase1 Invoice MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

    Private Sub txtBorcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try
            ' Validation runs only when Enter is pressed, so a failing form reports "Fill Data"
            ' once per Enter.
            If e.KeyCode = Keys.Enter AndAlso DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    Dim dc As New NewsDBMLDataContext
                    ' With duplicate barcodes for one company, only the first match is used. When
                    ' there is no match, the result is Nothing and the "BarCode Not Found" branch
                    ' runs.
                    Dim row = (From i In dc.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault
                    If row IsNot Nothing Then
                        ' The values below go into the row just added, so the row must exist
                        ' before any `SetRowValue` call.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, row.id)
                        SetRowValue(GridView1, colType, row.Type)
                        Try
                            ' An expired item only triggers a warning and is still added. Any
                            ' failure while converting the expiry date is ignored.
                            If row.ExpireDate <> Nothing Then
                                If Now >= Convert.ToDateTime(row.ExpireDate) Then
                                    Msg("W:Item Date expired")
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        SetRowValue(GridView1, colhsn_sac, row.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' An empty or missing discount is stored as 0.
                        If Convert.ToString(row.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, row.Discount)
                        End If
                        Try
                            ' For prices that include tax, the tax is first removed using IGST.
                            ' For example, a purchase price of 118 with IGST 18 gives 118 / 1.18 =
                            ' 100. Discount × quantity is then added, so with discount 0 and
                            ' quantity 1 the rate is 100.00. The user is shown both the old and
                            ' the new figures.
                            If row.Purchase_Include_Tax = True Then
                                Dim preTaxPrice As Double = 0.00
                                Dim newRate As Double = 0.00
                                preTaxPrice = Convert.ToDouble(row.Purchase_Price) / (1 + (Convert.ToDouble(row.IGST) / 100))
                                newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice)), 2)
                                SetRowValue(GridView1, col1rate, newRate.ToString)
                                Dim rateText As String = newRate.ToString
                                alert(Me, "Purchase value included", "This item current price is " & row.Purchase_Price.ToString & ". But now it is " & rateText)

                            Else
                                If Convert.ToString(row.Purchase_Price) = "" Then
                                    SetRowValue(GridView1, col1rate, 0.0)
                                Else
                                    SetRowValue(GridView1, col1rate, row.Purchase_Price)
                                End If

                            End If
                        Catch ex As Exception
                            If Convert.ToString(row.Purchase_Price) = "" Then
                                SetRowValue(GridView1, col1rate, 0.0)
                            Else
                                SetRowValue(GridView1, col1rate, row.Purchase_Price)
                            End If
                        End Try
                        SetRowValue(GridView1, colDescription, row.Description)
                        ' When the IGST column is visible, the row carries only IGST and CGST/SGST
                        ' are zeroed. Otherwise IGST is zero and CGST and SGST are copied from the
                        ' item.
                        If colIGST.Visible = True Then
                            If Convert.ToDouble(row.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, row.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(row.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, row.CGST)
                            End If

                            If Convert.ToDouble(row.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, row.SGST)
                            End If
                        End If
                        ' CESS is copied from the item whichever tax column set is in use.
                        If Convert.ToDouble(row.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, row.CESS)
                        End If

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Focus moves to the third visible column and then to the first, opening
                        ' the editor each time. `UpdateCurrentRow` then commits the new row to the
                        ' grid.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' The box is cleared and refocused so the next scan can be entered at
                        ' once.
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                    End If
                End If
            ElseIf e.KeyCode = Keys.Enter Then
                Msg("Fill Data")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase Invoice1 txtborcode.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
