' Sets one Boolean field on stored items of the current company, driven by the check state of four
' bar edit items. Each handler loads the company's items through a LINQ data context. For each
' item it opens a fresh context, re-reads that row by Company_Code and id, writes the field and
' submits at once, so every item is saved on its own. GlobalModule.WaitStart and WaitStop bracket
' each run, and the handlers share only _CompanyCode and GridView1.
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports BunifuAnimatorNS
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars
Partial Public Class frmManageItem
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to their EditValueChanged events;
    ''' MenuUnCheckAll's handler writes AskWeight, while the other three write tax fields.
    ''' </summary>
    Dim WithEvents MenuCheckBy As DevExpress.XtraBars.BarEditItem
    Dim WithEvents MenuUnCheckAll As DevExpress.XtraBars.BarEditItem
    Dim WithEvents MenuCheckBySaleTax As DevExpress.XtraBars.BarEditItem
    Dim WithEvents MenuCheckByPurchaseTax As DevExpress.XtraBars.BarEditItem

    ''' <summary>
    ''' Writes Purchase_Include_Tax only for items whose Group equals the ColCategory value that
    ''' GetRowValue reads from GridView1, and does nothing unless CheckRow(GridView1) returns True.
    ''' </summary>
    Private Sub MenuCheckBy_EditValueChanged(sender As Object, e As EventArgs) Handles MenuCheckBy.EditValueChanged
        If CheckRow(GridView1) Then
            GlobalModule.WaitStart()
            ' AsEnumerable makes this Where run in memory after the table is read, so GetRowValue
            ' is called again for each item compared.
            Dim lst = From i In (New DataClasses1DataContext()).linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode And i.Group = GetRowValue(GridView1, ColCategory)
                      Select i
            For Each item In lst
                ' EditValue is read again on every pass: when it equals True the field becomes
                ' True, otherwise it becomes False.
                If MenuCheckBy.EditValue = True Then
                    Dim dc As New DataClasses1DataContext()
                    ' ToList()(0) takes the first row matching both company and id, loaded into
                    ' this new context so SubmitChanges saves just that one change.
                    dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).Purchase_Include_Tax = True
                    ' A failed submit is swallowed, so items already saved stay saved and the loop
                    ' carries on with the next item.
                    Try
                        dc.SubmitChanges()
                    Catch

                    End Try
                Else
                    Dim dc As New DataClasses1DataContext()
                    dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).Purchase_Include_Tax = False

                    Try
                        dc.SubmitChanges()
                    Catch

                    End Try

                End If
            Next
            GlobalModule.WaitStop()
        End If

    End Sub


    Private Sub MenuUnCheckAll_EditValueChanged(sender As Object, e As EventArgs) Handles MenuUnCheckAll.EditValueChanged
        GlobalModule.WaitStart()
        ' Unlike the category handler, this covers every item of the company and makes no CheckRow
        ' call.
        Dim lst = From i In (New DataClasses1DataContext()).linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode
                  Select i

        For Each item In lst
            If MenuUnCheckAll.EditValue = True Then
                Dim dc As New DataClasses1DataContext()
                ' The value written here is AskWeight, set to match the menu's check state.
                dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).AskWeight = True
                Try
                    dc.SubmitChanges()
                Catch

                End Try
            Else
                Dim dc As New DataClasses1DataContext()
                dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).AskWeight = False
                Try
                    dc.SubmitChanges()
                Catch

                End Try
            End If


        Next
        GlobalModule.WaitStop()

    End Sub

    ''' <summary>
    ''' Same per-item loop over all the company's items, writing Sell_Include_Tax instead.
    ''' </summary>
    Private Sub MenuCheckBySaleTax_EditValueChanged(sender As Object, e As EventArgs) Handles MenuCheckBySaleTax.EditValueChanged
        GlobalModule.WaitStart()
        Dim lst = From i In (New DataClasses1DataContext()).linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode
                  Select i

        For Each item In lst
            If MenuCheckBySaleTax.EditValue = True Then
                Dim dc As New DataClasses1DataContext()
                dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).Sell_Include_Tax = True
                Try
                    dc.SubmitChanges()
                Catch

                End Try
            Else
                Dim dc As New DataClasses1DataContext()
                dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).Sell_Include_Tax = False
                Try
                    dc.SubmitChanges()
                Catch

                End Try
            End If
        Next

        GlobalModule.WaitStop()


    End Sub

    ''' <summary>
    ''' Same loop over all the company's items, writing Purchase_Include_Tax; MenuCheckBy writes
    ''' this same field but limits it to one group.
    ''' </summary>
    Private Sub MenuCheckByPurchaseTax_EditValueChanged(sender As Object, e As EventArgs) Handles MenuCheckByPurchaseTax.EditValueChanged
        GlobalModule.WaitStart()
        Dim lst = From i In (New DataClasses1DataContext()).linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode
                  Select i

        For Each item In lst
            If MenuCheckByPurchaseTax.EditValue = True Then
                Dim dc As New DataClasses1DataContext()
                dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).Purchase_Include_Tax = True
                Try
                    dc.SubmitChanges()
                Catch

                End Try
            Else
                Dim dc As New DataClasses1DataContext()
                dc.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = item.id).ToList()(0).Purchase_Include_Tax = False
                Try
                    dc.SubmitChanges()
                Catch

                End Try
            End If

        Next


        GlobalModule.WaitStop()


    End Sub
End Class
