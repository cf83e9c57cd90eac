' Part of the purchase-invoice form, handling the save button and keeping each grid line's
' discount, taxable value, GST, cess and line total in step as the user edits.
' LeaveOrEditvalueEvent recalculates the focused row and the grand total; both grid focus-change
' handlers call it before committing the row. Saving runs only after the invoice ID passes a
' per-company duplicate check for the current globamode and the validation provider passes.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars

Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars.Ribbon
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Imports System.Runtime.InteropServices

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The duplicate check depends on globamode; any failed check shows a message and stops before
    ''' anything is saved.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If TextEdit1.Text = "" Then
            Msg("Please Enter Invoice ID")
            Exit Sub
        End If
        Dim db As New DataClasses1DataContext
        If globamode = Mode.NewRow Then
            ' With no match FirstOrDefault gives Nothing, and VB compares Nothing as equal to "",
            ' so the save can go ahead.
            If ((From i In db.Purchase_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Select i.Invoice_ID).FirstOrDefault) <> "" Then
                Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!")
                Exit Sub
            End If
        ElseIf globamode = Mode.EditRow Then
            ' Leaves out the record being edited (EditRecordID), so an edited invoice can keep its
            ' own ID.
            If ((From i In db.Purchase_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode And i.id <> EditRecordID Select i.Invoice_ID).FirstOrDefault) <> "" Then
                Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!")
                Exit Sub
            End If
        ElseIf globamode = Mode.ChangeAttenstion Then
            ' Same query as the new-row branch, without excluding EditRecordID.
            If ((From i In db.Purchase_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Select i.Invoice_ID).FirstOrDefault) <> "" Then
                Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!")
                Exit Sub
            End If
        End If
        ' saveinventory, Linq_Management_ForNew and save run in this order, between WaitStart and
        ' WaitStop, only when validation succeeds.
        If DxValidationProvider1.Validate = True Then
            WaitStart()
            saveinventory()
            Linq_Management_ForNew()
            save("")
            WaitStop()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the focused row in dependency order: discount, then taxable value, then the tax
    ''' amounts, then the line total. For example, rate 100, quantity 3 and per-unit discount 5 give
    ''' total discount 15 and taxable value 285. At 9% SGST, 9% CGST and 1% CESS, that adds 25.65 +
    ''' 25.65 + 2.85, for a line total of 339.15.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colCompanyCode, _CompanyCode)

        ' When the ribbon caption equals _CompanyState, SGST and CGST are charged and IGST is
        ' zeroed; otherwise only IGST is charged. Zeroing the other tax keeps it out of the sum
        ' below.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If

        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)

        Dim taxableValue As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim totdiscount As Double = Val(GetRowValue(GridView1, colTotalDiscount))

        ' Val turns each cell value into a Double before the four tax amounts are added.
        Dim sum As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))

        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + sum)

        ' The grand total is rebuilt from the colTotalAmt_ column after every row recalculation.
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub

    ''' <summary>
    ''' Recalculates the row, fits the column widths and commits the row with UpdateCurrentRow. In
    ''' ChangeAttenstion mode, while flag is set, it then replaces the grand total with the one
    ''' stored on the matching Purchase_Invoice_Orders record.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            If globamode = Mode.ChangeAttenstion And flag Then
                Dim db As New DataClasses1DataContext
                Dim savedOrder As Purchase_Invoice_Order = (From i In db.Purchase_Invoice_Orders Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
                If savedOrder IsNot Nothing Then
                    If savedOrder.Grand_Total IsNot Nothing Then
                        txtGrandtot.Text = savedOrder.Grand_Total
                    Else
                        txtGrandtot.Text = 0
                    End If
                End If
                ' Clearing flag makes the stored-total override happen once, until flag is set
                ' again.
                flag = False
            End If
        Catch ex As Exception
            ' Appends the handler name, the exception message and part of the stack trace to the
            ' log file under the startup path, then shows a message.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Purchase Invoice1  GridView1.FocusedColumnChanged" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Item Not Found")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the focused-column handler, so leaving a row also recalculates and commits it.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            If globamode = Mode.ChangeAttenstion And flag Then
                Dim db As New DataClasses1DataContext
                Dim savedOrder As Purchase_Invoice_Order = (From i In db.Purchase_Invoice_Orders Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
                If savedOrder IsNot Nothing Then
                    If savedOrder.Grand_Total IsNot Nothing Then
                        txtGrandtot.Text = savedOrder.Grand_Total
                    Else
                        txtGrandtot.Text = 0
                    End If
                End If
                flag = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Purchase Invoice1  GridView1.BeforeLeaveRow" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Item Not Found")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the column col from the focused row of the search-lookup editor's popup view; s is
    ''' late-bound, so it must expose Properties.View.
    ''' </summary>
    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function

End Class
