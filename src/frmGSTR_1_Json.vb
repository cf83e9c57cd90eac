' Builds a GSTR-1 return for one company, month and year, and writes it as indented JSON, as a
' workbook, or as a zip of CSV files. The Shown handler chooses the path from the mode given to
' the constructor and asks for a target file. It then runs a task that sends each step back to the
' UI thread: it fills two SQL data sources and then calls WriteReturn. WriteReturn reads B2B and
' B2CL invoices through the LINQ data context, takes B2CS rows from GridView2 and HSN rows from
' GridView1, and then serializes or tabulates them. The nested classes only give the JSON its
' shape and hold no logic.
Imports System.IO
Imports DevExpress.Spreadsheet
Public Class frmGSTR_1_Json

    ''' <summary>
    ''' Target path returned by SaveFile. An empty value makes the form close before any work
    ''' starts. The OK button passes this value on to frmActions.
    ''' </summary>
    Dim Saving As String = ""
    ''' <summary>
    ''' Month name. It is sent as-is as a query parameter, and WriteReturn matches it against the
    ''' invariant English month names to get the month number.
    ''' </summary>
    Dim XMonth As String
    Dim XYear As Integer
    ''' <summary>
    ''' "Excel" selects spreadsheet or CSV output. Any other value selects JSON.
    ''' </summary>
    Dim Xmode As String
    ''' <summary>
    ''' Closes this form, then opens a new frmActions through Child with the path just written. If
    ''' nothing was saved, that path is "".
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
        Child(New frmActions(Saving), False)
    End Sub

    ''' <summary>
    ''' Only stores the period and mode. They are not read until the Shown handler runs.
    ''' </summary>
    Public Sub New(ByVal XMonthi As String, ByVal XYeari As Integer, ByVal modex As String)
        XMonth = XMonthi
        XYear = XYeari
        Xmode = modex

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' One rate line of a B2B invoice. Newtonsoft writes property names as they stand, so these
    ''' lower-case names become the JSON keys.
    ''' </summary>
    Public Class ItmDet
        Public Property txval As Double
        Public Property rt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
        Public Property iamt As Double
    End Class
    ''' <summary>
    ''' A numbered invoice line. WriteReturn sets num to the 1-based position of the line in its
    ''' invoice.
    ''' </summary>
    Public Class Itm
        Public Property num As Integer
        Public Property itm_det As ItmDet
    End Class
    ''' <summary>
    ''' A B2B invoice. WriteReturn fixes rchrg to "N" and inv_typ to "R" and never assigns cfs, so
    ''' cfs serializes as null.
    ''' </summary>
    Public Class Inv
        Public Property inum As String
        Public Property idt As String
        Public Property val As Double
        Public Property pos As String
        Public Property rchrg As String
        Public Property cfs As String
        Public Property itms As IList(Of Itm)
        Public Property inv_typ As String
    End Class
    ''' <summary>
    ''' All invoices for one buyer GSTIN, which is held in ctin.
    ''' </summary>
    Public Class B2b

        Public Property ctin As String

        Public Property inv As List(Of Inv)
    End Class
    ''' <summary>
    ''' One HSN summary row. WriteReturn copies it from a row of GridView1, with uqc fixed to "OTH".
    ''' </summary>
    Public Class Datum

        Public Property num As Integer
        Public Property hsn_sc As String
        Public Property desc As String
        Public Property uqc As String
        Public Property qty As Double
        Public Property val As Double
        Public Property txval As Double
        Public Property iamt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
    End Class


    ''' <summary>
    ''' Wraps the HSN rows, so they appear in the JSON under a "data" key.
    ''' </summary>
    Public Class Hsn

        Public Property data As List(Of Datum)
    End Class
    ''' <summary>
    ''' B2CL invoices for one place of supply, keyed by state tin. The capitalised Inv property
    ''' becomes the JSON key "Inv".
    ''' </summary>
    Public Class B2cl

        Public Property pos As String
        Public Property Inv As List(Of Invl)

    End Class

    ''' <summary>
    ''' A B2CL invoice. Its lines use Itm_Det1, which has fields only for integrated tax and cess.
    ''' </summary>
    Public Class Invl
        Public Property inum As String
        Public Property idt As String
        Public Property val As Double
        Public Property itms As List(Of itml)
    End Class
    Public Class itml
        Public Property num As Integer
        Public Property itm_det As Itm_Det1
    End Class


    Public Class Itm_Det1
        Public Property txval As Double
        Public Property rt As Double
        Public Property iamt As Double
        Public Property csamt As Double
    End Class

    ''' <summary>
    ''' Root object of the JSON return. fp is the two-digit month number followed by the year
    ''' digits; for example, XMonth "march" gives "03" and then the year.
    ''' </summary>
    Public Class CompanyInfo
        Public Property gstin As String
        Public Property fp As String
        Public Property gt As Double
        Public Property cur_gt As Double
        Public Property version As String
        Public Property hash As String
        Public Property b2b As List(Of B2b)
        Public Property b2cl As List(Of B2cl)
        Public Property b2cs As List(Of B2cs)
        Public Property hsn As Hsn
    End Class

    ''' <summary>
    ''' One B2CS row built from a GridView2 row. typ is always "OE".
    ''' </summary>
    Public Class B2cs

        Public Property sply_ty As String
        Public Property pos As String
        Public Property typ As String
        Public Property txval As Double
        Public Property rt As Double
        Public Property iamt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
    End Class
    Public Class Summary

        Public Property SectionName As String
        Public Property NoOfInvoice As Integer
        Public Property TotalCenteralText As Integer
        Public Property TotalState_UT_Tax As Integer
        Public Property TotalIntegretedTax As Integer
        Public Property TotalCess As Integer
        Public Property TotalTaxableValue As Integer
        Public Property TotalValue As Integer
        Public Property TotalTax As Integer

    End Class

    Dim iSummary As List(Of Summary) = New List(Of Summary)

    ''' <summary>
    ''' Reads a cell of GridView1 by field name and row handle. If the call throws, it returns 0,
    ''' which R2 and Convert.ToString then carry into the output as 0 or "0".
    ''' </summary>
    Public Function Gs(ByVal col As String, ByVal pos As Integer) As Object
        Try
            Return GridView1.GetRowCellValue(pos, col)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same as Gs, but reads from GridView2, which WriteReturn uses as the source of the B2CS rows.
    ''' </summary>
    Public Function Gs1(ByVal col As String, ByVal pos As Integer) As Object
        Try
            Return GridView2.GetRowCellValue(pos, col)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Returns the value of the first summary item of a column. Unlike the string overload further
    ''' down, it lets any exception reach the caller.
    ''' </summary>
    Public Function G(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return col.Summary(0).SummaryValue
    End Function

    ''' <summary>
    ''' Whenever the row count of GridView1 changes, sets every column's summary to Sum so the G
    ''' overloads can read totals. Errors while doing this are swallowed.
    ''' </summary>
    Private Sub frmGSTR_3_B_Load(sender As Object, e As EventArgs) Handles Me.Load
        GridControl1.SendToBack()

        AddHandler GridView1.RowCountChanged, Sub()
                                                  Try
                                                      For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                                          col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                                      Next
                                                  Catch ex As Exception
                                                  End Try
                                              End Sub
    End Sub

    ''' <summary>
    ''' In Excel mode, GSTR_1_Excel does all the work, with its own choice of file type.
    ''' </summary>
    Private Sub frmGSTR_3_B_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Xmode = "Excel" Then
            GSTR_1_Excel()
            Exit Sub
        End If
        Dim filenam As String = "GSTR_1"
        ' The suggested file name is "GSTR_1 - " followed by today's date in "dd MMMM yyyy" form.
        Saving = SaveFile(".json", filenam + " - " + Now.ToString("dd MMMM yyyy"))
        If Saving = "" Then
            Me.Close()
            Exit Sub
        End If
        PictureEdit1.Image = Image.FromFile("Images\GSTR_1\" + filenam + ".gif")
        ' Every step is sent back through Me.Invoke, so the fills and WriteReturn run on the UI
        ' thread. The task only puts the steps in order and lets the Shown handler return first.
        ' The progress values are fixed milestones, not measured progress.
        Task.Run(Sub()
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 20))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 30))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 50))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     ' The XpoProvider prefix tells the DevExpress data
                                                     ' source to use the SQL Server provider. Parameters
                                                     ' are set by position (company code, month, year),
                                                     ' so their order must match the query definition.
                                                     DB_GroupBy_GSTTin.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(0).Value = _CompanyCode
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(1).Value = XMonth
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(2).Value = XYear
                                                     DB_GroupBy_GSTTin.Fill()
                                                 End Sub))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 60))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     ' This source also takes a fourth positional
                                                     ' parameter, the company's state.
                                                     SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                                     SqlDataSource1.Queries(0).Parameters(1).Value = XMonth
                                                     SqlDataSource1.Queries(0).Parameters(2).Value = XYear
                                                     SqlDataSource1.Queries(0).Parameters(3).Value = _CompanyState
                                                     SqlDataSource1.Fill()
                                                 End Sub))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 70))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 95))
                     ' A False result means WriteReturn has already reported the error and closed
                     ' the form, so the success image, sound and OK button are skipped.
                     Me.Invoke(New MethodInvoker(Sub()
                                                     If Not WriteReturn() Then Exit Sub
                                                     PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                                                     ProgressBarControl1.EditValue = 100
                                                     SimpleButton1.Enabled = True
                                                     SimpleButton1.Text = "OK"
                                                     My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                                                 End Sub))
                 End Sub)


    End Sub
    ''' <summary>
    ''' Runs the same sequence as the JSON path. The extension follows EditRecordInvoiceID: "csv"
    ''' gives a .zip, anything else an .xlsx. WriteReturn branches on the same value, so the file
    ''' contents match the extension.
    ''' </summary>
    Public Sub GSTR_1_Excel()
        Dim filenam As String = "GSTR_1"
        If EditRecordInvoiceID = "csv" Then
            Saving = SaveFile(".zip", filenam + " - " + Now.ToString("dd MMMM yyyy"))
        Else
            Saving = SaveFile(".xlsx", filenam + " - " + Now.ToString("dd MMMM yyyy"))
        End If

        If Saving = "" Then
            Me.Close()
            Exit Sub
        End If
        PictureEdit1.Image = Image.FromFile("Images\GSTR_1\" + filenam + ".gif")
        Task.Run(Sub()
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 20))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 30))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 60))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     DB_GroupBy_GSTTin.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(0).Value = _CompanyCode
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(1).Value = XMonth
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(2).Value = XYear
                                                     DB_GroupBy_GSTTin.Fill()
                                                 End Sub))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 70))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 80))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                                     SqlDataSource1.Queries(0).Parameters(1).Value = XMonth
                                                     SqlDataSource1.Queries(0).Parameters(2).Value = XYear
                                                     SqlDataSource1.Queries(0).Parameters(3).Value = _CompanyState
                                                     SqlDataSource1.Fill()
                                                 End Sub))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 90))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 95))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 98))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     If Not WriteReturn() Then Exit Sub
                                                     PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                                                     ProgressBarControl1.EditValue = 100
                                                     SimpleButton1.Enabled = True
                                                     SimpleButton1.Text = "OK"
                                                     My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                                                 End Sub))
                 End Sub)
    End Sub
    ''' <summary>
    ''' One data context shared by every query on this form.
    ''' </summary>
    Dim DataClass As New DataClasses1DataContext
    ''' <summary>
    ''' Form-level workbook that WriteReturn fills. It renames the first sheet and adds the others
    ''' by name.
    ''' </summary>
    Dim workbook As New Workbook
    Dim worksheet As Worksheet
    ''' <summary>
    ''' Builds the same B2CL list as function_b2cl and also writes one row per invoice, columns A to
    ''' G, to the third worksheet. rowIndex starts at 4 and is increased before each write, so the
    ''' first invoice lands on row 5.
    ''' </summary>
    Public Function function_b2cl_excel()
        Dim rowIndex As Integer = 4
        Dim B2cl = New List(Of B2cl)

        ' Groups the period's invoices by the tin of the buyer's state. Only the group keys are
        ' used; each key then drives a second query.
        Dim GroupTinCodeName = From i In DataClass.Sale_Invoices
                               Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                               Join S In DataClass.Stbltates On o.State Equals S.State
                               Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth
                               Group By GroupState = S.Tin Into GroupStateCount = Group, Count()
        For Each Item In GroupTinCodeName
            Dim query = From i In DataClass.Sale_Invoices
                        Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                        Join S In DataClass.Stbltates On o.State Equals S.State
                        Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000 And S.Tin = Item.GroupState
                        Select linqBusinesses = o, Sale_Invoices = i

            Dim Invl = New List(Of Invl)
            For Each item2 In query
                Dim invoices = (From i In DataClass.Sale_Invoice_Item_Lists
                                Where i.Invoice_Code = item2.Sale_Invoices.id
                                Select i)

                Dim itml = New List(Of itml)

                Dim num As Integer = 1
                Dim sumOrder As Double = 0.0
                For Each inv In invoices
                    ' num is recomputed from the list size, so lines are numbered 1, 2, 3 whatever
                    ' its starting value was.
                    num = itml.Count + 1
                    itml.Add(New itml() With {.num = num,
                         .itm_det = New Itm_Det1() With {
                             .txval = inv.Taxable_Values.Value,
                             .rt = (inv.IGST + inv.SGST + inv.CGST + inv.CESS).Value,
                             .csamt = inv.CESS_Amt_.Value,
                             .iamt = inv.IGST_Amt_.Value
                                  }
                              })
                    ' After the loop, sumOrder holds the combined rate of the invoice's last line,
                    ' or 0.0 if the invoice has no lines. Column E gets that value.
                    sumOrder = (inv.IGST + inv.SGST + inv.CGST + inv.CESS).Value
                Next

                rowIndex += 1
                worksheet = workbook.Worksheets(2)
                worksheet.Cells("A" + rowIndex.ToString()).Value = item2.Sale_Invoices.Invoice_ID
                worksheet.Cells("B" + rowIndex.ToString()).Value = item2.Sale_Invoices.Invoice_Date.ToString()
                worksheet.Cells("C" + rowIndex.ToString()).Value = Val(Format(item2.Sale_Invoices.Grand_Total, "0.00"))
                worksheet.Cells("D" + rowIndex.ToString()).Value = Item.GroupState
                worksheet.Cells("E" + rowIndex.ToString()).Value = sumOrder
                worksheet.Cells("F" + rowIndex.ToString()).Value = Val(Format(item2.Sale_Invoices.Total_Taxable, "0.00"))
                worksheet.Cells("G" + rowIndex.ToString()).Value = Val(Format(item2.Sale_Invoices.Total_CESS, "0.00"))

                Invl.Add(New Invl() With {.inum = item2.Sale_Invoices.Invoice_ID,
                                         .idt = item2.Sale_Invoices.Invoice_Date.Value,
                                         .val = item2.Sale_Invoices.Grand_Total.Value,
                                         .itms = itml
                                  })
            Next

            B2cl.Add(New B2cl() With {.pos = Item.GroupState,
                              .Inv = Invl
                                  })


        Next
        Return B2cl
    End Function
    ''' <summary>
    ''' Returns the B2CL list as an untyped value, which is why WriteReturn casts it with CType. A
    ''' state that has no invoice above the threshold still gets an entry, with an empty Inv list.
    ''' </summary>
    Public Function function_b2cl()
        Dim B2cl = New List(Of B2cl)
        Dim GroupTinCodeName = From i In DataClass.Sale_Invoices
                               Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                               Join S In DataClass.Stbltates On o.State Equals S.State
                               Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth
                               Group By GroupState = S.Tin Into GroupStateCount = Group, Count()
        For Each Item In GroupTinCodeName
            Dim query = From i In DataClass.Sale_Invoices
                        Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                        Join S In DataClass.Stbltates On o.State Equals S.State
                        Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000 And S.Tin = Item.GroupState
                        Select linqBusinesses = o, Sale_Invoices = i


            Dim Invl = New List(Of Invl)
            For Each item2 In query
                Dim invoices = (From i In DataClass.Sale_Invoice_Item_Lists
                                Where i.Invoice_Code = item2.Sale_Invoices.id
                                Select i)

                Dim itml = New List(Of itml)

                Dim num As Integer = 1
                For Each inv In invoices
                    ' Lines keep their database order and are numbered from 1.
                    num = itml.Count + 1
                    itml.Add(New itml() With {.num = num,
                             .itm_det = New Itm_Det1() With {
                                 .txval = inv.Taxable_Values.Value,
                                 .rt = (inv.IGST + inv.SGST + inv.CGST + inv.CESS).Value,
                                 .csamt = inv.CESS_Amt_.Value,
                                 .iamt = inv.IGST_Amt_.Value
                        }
                    })
                Next


                ' idt is a String, so the date is converted with the current culture's default
                ' format, not the dd-MM-yyyy used for B2B.
                Invl.Add(New Invl() With {.inum = item2.Sale_Invoices.Invoice_ID,
                                         .idt = item2.Sale_Invoices.Invoice_Date.Value,
                                         .val = item2.Sale_Invoices.Grand_Total.Value,
                                         .itms = itml
                                  })
            Next

            B2cl.Add(New B2cl() With {.pos = Item.GroupState,
                              .Inv = Invl
                                  })

        Next
        Return B2cl
    End Function


    ''' <summary>
    ''' Treats Nothing as 0, parses the text with Val, and rounds to two places; for example, 10.456
    ''' gives 10.46. Val ignores culture and stops at the first character it cannot read, so a value
    ''' written "12,5" becomes 12.
    ''' </summary>
    Private Function R2(ByVal v As Object) As Double
        Return Math.Round(Val(If(v, 0).ToString), 2)
    End Function

    ''' <summary>
    ''' Writes the file chosen in Saving: the GSTR-1 JSON, or the b2b, b2cl, b2cs and hsn tables
    ''' as a workbook (Excel) or as one CSV file each in a zip (EditRecordInvoiceID "csv"). B2B
    ''' holds the invoices to buyers with a GSTIN, with their lines summed by rate.
    ''' </summary>
    Private Function WriteReturn() As Boolean
        Try
            ' Finds the case-insensitive position of XMonth among the invariant month names and
            ' adds 1, so "march" gives 3. A name that does not match gives -1 + 1 = 0, and fp then
            ' starts with "00".
            Dim monthNo As Integer = Array.FindIndex(Globalization.DateTimeFormatInfo.InvariantInfo.MonthNames, Function(m) String.Equals(m, XMonth, StringComparison.OrdinalIgnoreCase)) + 1
            Dim b2b As New List(Of B2b)
            ' ToList runs the query once. In SQL, buyers whose GST_Tin is empty or NULL fail the
            ' <> test, so only buyers with a GSTIN reach B2B.
            Dim sales = (From i In DataClass.Sale_Invoices
                         Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                         Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And o.GST_Tin <> ""
                         Select i, o).ToList
            ' Produces one B2b entry per distinct GSTIN, even when several business records share
            ' that GSTIN.
            For Each buyer In sales.GroupBy(Function(x) x.o.GST_Tin)
                Dim invs As New List(Of Inv)
                For Each x In buyer
                    Dim invId = x.i.id
                    Dim buyerState = x.o.State
                    ' Place of supply is the tin of the buyer's state. It is Nothing when no state
                    ' row matches.
                    Dim pos = (From t In DataClass.Stbltates Where t.State = buyerState Select t.Tin).FirstOrDefault
                    Dim lines = (From l In DataClass.Sale_Invoice_Item_Lists Where l.Invoice_Code = invId).ToList
                    Dim itms As New List(Of Itm)
                    ' Lines are grouped by rate. The IGST rate is the key when the line's IGST
                    ' amount is nonzero; otherwise the key is the CGST rate plus the SGST rate. So
                    ' a CGST 9 + SGST 9 line and an IGST 18 line on the same invoice both key to
                    ' 18 and merge into one item.
                    For Each grp In lines.GroupBy(Function(l) If(l.IGST_Amt_.GetValueOrDefault <> 0, l.IGST.GetValueOrDefault, l.CGST.GetValueOrDefault + l.SGST.GetValueOrDefault))
                        ' Each amount is rounded after the group's lines are summed, not line by
                        ' line.
                        itms.Add(New Itm With {.num = itms.Count + 1, .itm_det = New ItmDet With {.rt = grp.Key,
                                 .txval = R2(grp.Sum(Function(l) l.Taxable_Values.GetValueOrDefault)), .iamt = R2(grp.Sum(Function(l) l.IGST_Amt_.GetValueOrDefault)),
                                 .camt = R2(grp.Sum(Function(l) l.CGST_Amt_.GetValueOrDefault)), .samt = R2(grp.Sum(Function(l) l.SGST_Amt_.GetValueOrDefault)),
                                 .csamt = R2(grp.Sum(Function(l) l.CESS_Amt_.GetValueOrDefault))}})
                    Next
                    invs.Add(New Inv With {.inum = x.i.Invoice_ID, .idt = x.i.Invoice_Date.GetValueOrDefault.ToString("dd-MM-yyyy"), .val = R2(x.i.Grand_Total),
                             .pos = pos, .rchrg = "N", .inv_typ = "R", .itms = itms})
                Next
                b2b.Add(New B2b With {.ctin = buyer.Key, .inv = invs})
            Next
            ' Drops B2CL states that have no invoice above the threshold.
            Dim b2cl As List(Of B2cl) = CType(function_b2cl(), List(Of B2cl)).Where(Function(b) b.Inv.Count > 0).ToList
            Dim b2cs As New List(Of B2cs)
            For r = 0 To GridView2.RowCount - 1
                ' The grid's "rt" column is divided by the taxable value and multiplied by 100, so
                ' it is read as a tax amount; for example, rt 180 and txval 1000 give 18. A zero
                ' taxable value gives a rate of 0 instead of dividing by zero.
                b2cs.Add(New B2cs With {.sply_ty = Convert.ToString(Gs1("sply_ty", r)), .pos = Convert.ToString(Gs1("pos", r)), .typ = "OE", .rt = If(R2(Gs1("txval", r)) = 0, 0, R2(R2(Gs1("rt", r)) / R2(Gs1("txval", r)) * 100)), .txval = R2(Gs1("txval", r)),
                         .iamt = R2(Gs1("iamt", r)), .camt = R2(Gs1("camt", r)), .samt = R2(Gs1("samt", r)), .csamt = R2(Gs1("csamt", r))})
            Next
            Dim hsn As New Hsn With {.data = New List(Of Datum)}
            ' GridView1 columns are read by their "Sum_" field names. num is the 1-based row
            ' position.
            For r = 0 To GridView1.RowCount - 1
                hsn.data.Add(New Datum With {.num = r + 1, .hsn_sc = Convert.ToString(Gs("HSN/SAC", r)), .desc = Convert.ToString(Gs("Description", r)), .uqc = "OTH", .qty = R2(Gs("Sum_Quantity", r)),
                             .val = R2(Gs("Sum_Total Amt.", r)), .txval = R2(Gs("Sum_Taxable Values", r)), .iamt = R2(Gs("Sum_IGST Amt.", r)),
                             .camt = R2(Gs("Sum_CGST Amt.", r)), .samt = R2(Gs("Sum_SGST Amt.", r)), .csamt = R2(Gs("Sum_CESS Amt.", r))})
            Next
            ' The JSON path returns here. The tables below are built only in Excel mode.
            If Xmode <> "Excel" Then
                Dim info As New CompanyInfo With {.gstin = _CompanyGSTTin, .fp = monthNo.ToString("00") & XYear, .gt = _CompanyAnualTurnOver,
                    .cur_gt = _companyQuartlyTurnOver, .version = "GST2.2.9", .hash = "hash", .b2b = b2b, .b2cl = b2cl, .b2cs = b2cs, .hsn = hsn}
                ' WriteAllText replaces any file already at the path.
                File.WriteAllText(Saving, Newtonsoft.Json.JsonConvert.SerializeObject(info, Newtonsoft.Json.Formatting.Indented))
                Return True
            End If
            ' Ordered pairs of sheet or entry name and rows, where the first row is the header.
            ' This order sets both the sheet order and the zip entry order.
            Dim tables As New List(Of KeyValuePair(Of String, List(Of Object())))
            Dim rows As New List(Of Object()) From {New Object() {"GSTIN/UIN of Recipient", "Invoice Number", "Invoice date", "Invoice Value", "Place Of Supply", "Reverse Charge", "Invoice Type", "Rate", "Taxable Value", "Integrated Tax", "Central Tax", "State/UT Tax", "Cess Amount"}}
            For Each b In b2b
                For Each v In b.inv
                    For Each t In v.itms
                        ' Writes one row per rate line, so an invoice with two rates repeats its
                        ' invoice columns on two rows. The type column is written as "Regular"
                        ' rather than inv_typ.
                        rows.Add(New Object() {b.ctin, v.inum, v.idt, v.val, v.pos, v.rchrg, "Regular", t.itm_det.rt, t.itm_det.txval, t.itm_det.iamt, t.itm_det.camt, t.itm_det.samt, t.itm_det.csamt})
                    Next
                Next
            Next
            tables.Add(New KeyValuePair(Of String, List(Of Object()))("b2b", rows))
            rows = New List(Of Object()) From {New Object() {"Invoice Number", "Invoice date", "Invoice Value", "Place Of Supply", "Rate", "Taxable Value", "Cess Amount"}}
            For Each b In b2cl
                For Each v In b.Inv
                    For Each t In v.itms
                        ' Place of supply comes from the enclosing state group, not from the
                        ' invoice.
                        rows.Add(New Object() {v.inum, v.idt, v.val, b.pos, t.itm_det.rt, t.itm_det.txval, t.itm_det.csamt})
                    Next
                Next
            Next
            tables.Add(New KeyValuePair(Of String, List(Of Object()))("b2cl", rows))
            rows = New List(Of Object()) From {New Object() {"Type", "Place Of Supply", "Supply Type", "Rate", "Taxable Value", "Integrated Tax", "Central Tax", "State/UT Tax", "Cess Amount"}}
            rows.AddRange(b2cs.Select(Function(b) New Object() {b.typ, b.pos, b.sply_ty, b.rt, b.txval, b.iamt, b.camt, b.samt, b.csamt}))
            tables.Add(New KeyValuePair(Of String, List(Of Object()))("b2cs", rows))
            rows = New List(Of Object()) From {New Object() {"HSN", "Description", "UQC", "Total Quantity", "Total Value", "Taxable Value", "Integrated Tax Amount", "Central Tax Amount", "State/UT Tax Amount", "Cess Amount"}}
            rows.AddRange(hsn.data.Select(Function(d) New Object() {d.hsn_sc, d.desc, d.uqc, d.qty, d.val, d.txval, d.iamt, d.camt, d.samt, d.csamt}))
            tables.Add(New KeyValuePair(Of String, List(Of Object()))("hsn", rows))
            If EditRecordInvoiceID = "csv" Then
                ' ZipArchiveMode.Create cannot open a file that already exists, so any old file is
                ' deleted first.
                If File.Exists(Saving) Then File.Delete(Saving)
                Using zip = IO.Compression.ZipFile.Open(Saving, IO.Compression.ZipArchiveMode.Create)
                    For Each t In tables
                        ' Disposing the writer flushes and closes each entry before the next one
                        ' is created.
                        Using w As New StreamWriter(zip.CreateEntry(t.Key & ".csv").Open())
                            For Each row In t.Value
                                ' Every field is quoted and inner quotes are doubled; for example,
                                ' a"b becomes "a""b". The invariant culture keeps the decimal
                                ' point as ".", so 1234.5 is written as "1234.5".
                                w.WriteLine(String.Join(",", row.Select(Function(c) """" & Convert.ToString(c, Globalization.CultureInfo.InvariantCulture).Replace("""", """""") & """")))
                            Next
                        End Using
                    Next
                End Using
            Else
                ' The first table renames the existing first sheet, and each later table adds a
                ' sheet named after its key. Values go to Cells(r + 1, c + 1).
                workbook.Worksheets(0).Name = tables(0).Key
                For n = 0 To tables.Count - 1
                    Dim sheet = If(n = 0, workbook.Worksheets(0), workbook.Worksheets.Add(tables(n).Key))
                    For r = 0 To tables(n).Value.Count - 1
                        For c = 0 To tables(n).Value(r).Length - 1
                            sheet.Cells(r + 1, c + 1).Value = tables(n).Value(r)(c)
                        Next
                    Next
                Next
                workbook.SaveDocument(Saving)
            End If
            Return True
        Catch ex As Exception
            ' Reports the error and closes the form. The False result tells the caller to skip the
            ' success steps.
            ErrorMessage(ex)
            Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the first summary value of a GridView1 column by name. Any exception, such as an
    ''' unknown column, gives 0.
    ''' </summary>
    Public Function G(ByVal col As String) As Object
        Try
            Return GridView1.Columns(col).Summary(0).SummaryValue
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Ctrl+X closes the form.
    ''' </summary>
    Private Sub frmGSTR_1_Json_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True Then
                If e.KeyCode = Keys.X Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Appends the exception text, plus the part of its stack trace from the last letter
            ' "c" onward, to Setting\log.txt under the startup path.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "GSTR_1_Json MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
