Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Math
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Plain holder of an item id, quantity and challan id, with get/set properties that do no
    ''' checking; nothing in this file creates one.
    ''' </summary>
    Public Class DeletedList   'For deleting the items
        Public Property ItemID() As Integer
            Get
                Return _itemID
            End Get
            Set(ByVal value As Integer)
                _itemID = value
            End Set
        End Property
        Private _itemID As Integer

        Public Property ItemQuantity() As Integer
            Get
                Return _itemQuantity
            End Get
            Set(ByVal value As Integer)
                _itemQuantity = value
            End Set
        End Property
        Private _itemQuantity As Integer

        Public Property ChallanID() As Integer
            Get
                Return _challanID
            End Get
            Set(ByVal value As Integer)
                _challanID = value
            End Set
        End Property
        Private _challanID As Integer
    End Class

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Non-Enter keys pass this test but do nothing, because the inner check needs Enter.
            ' Enter continues only if validation succeeds; otherwise the business-name message is
            ' shown.
            If e.KeyCode <> Keys.Enter OrElse (DxValidationProvider1.Validate()) Then
                If e.KeyCode = Keys.Enter Then
                    Dim dc As New NewsDBMLDataContext()
                    ' Both the barcode and the company code must match. FirstOrDefault returns
                    ' Nothing when no item matches, which leads to the not-found message; if
                    ' several items share a barcode, the first is used.
                    Dim item = (From i In dc.Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault
                    If item IsNot Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)
                        Try
                            ' If ExpireDate has no value, reading .Value throws and the empty
                            ' Catch skips the check. An expired item only raises a warning and is
                            ' still added.
                            If item.ExpireDate.Value = Nothing Then
                            Else
                                If Now >= Convert.ToDateTime(item.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' A missing discount is written as 0.0 so that the tax-inclusive rate
                        ' below always has a number to subtract.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If

                        Try
                            If item.Sell_Include_Tax = True Then
                                Dim newRate As Double = 0
                                Dim preTaxPrice As Double = 0
                                ' This works the tax out of the selling price using the IGST rate,
                                ' even when CGST/SGST are shown. For example, price 118, discount
                                ' 10 and IGST 18 give (118-10)/1.18 ≈ 91.5254; the next line adds
                                ' 10*1 to get 101.5254, which rounds to 101.53.
                                preTaxPrice = Convert.ToDouble(item.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(item.IGST) / 100)) '150/1.05=142
                                newRate = (GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + preTaxPrice '5+142
                                newRate = Math.Round(newRate, 2)
                                SetRowValue(GridView1, col1rate, newRate)
                                Dim rateText As String
                                rateText = newRate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & item.Selling_Price.ToString & ". But now it is " & rateText)
                            Else
                                SetRowValue(GridView1, col1rate, item.Selling_Price)
                            End If

                        Catch ex As Exception
                            SetRowValue(GridView1, col1rate, item.Selling_Price)
                        End Try
                        SetRowValue(GridView1, colDescription, item.Description)
                        ' If the IGST column is visible, IGST is copied and CGST/SGST are zeroed;
                        ' otherwise IGST is zeroed and CGST and SGST are copied from the item.
                        If colIGST.Visible = True Then
                            If Convert.ToDouble(item.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.00)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.00)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If Convert.ToDouble(item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If
                        ' CESS is copied whichever GST columns are visible.
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Focus moves to the third visible column and then the first, opening the
                        ' editor each time, before UpdateCurrentRow commits the new row.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing the box lets the next scan go straight in.
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                    End If
                End If
            Else
                Msg("Business Name not available")
            End If
        Catch ex As Exception
            ' The log entry holds a label, the exception text and the stack trace from its last
            ' "c" onward.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + "Delivery Challan1 BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub Frm_DeliveryChallan1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' The ribbon handlers are called with Nothing for both sender and event args, so
            ' anything they read from those is Nothing.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then 'save shortcut  
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + "Delivery Challan1 MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
