Imports System.IO
Imports DevExpress.Spreadsheet
Public Class frmGSTR_1_Json

    ''' <summary>
    ''' This stays empty until a file is chosen and is then handed to frmActions.
    ''' </summary>
    Dim Saving As String = ""
    Dim XMonth As String
    Dim XYear As Integer
    Dim Xmode As String
    ''' <summary>
    ''' The form closes first, then frmActions opens with the chosen path.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
        Child(New frmActions(Saving), False)
    End Sub

    ''' <summary>
    ''' The fields are set before InitializeComponent, so they are ready when Load and Shown run.
    ''' </summary>
    Public Sub New(ByVal XMonthi As String, ByVal XYeari As Integer, ByVal modex As String)
        XMonth = XMonthi
        XYear = XYeari
        Xmode = modex

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' The lowercase property names follow the GSTR-1 JSON field names, so renaming one changes
    ''' that name in any serialized output.
    ''' </summary>
    Public Class ItmDet
        Public Property txval As Double
        Public Property rt As Double
        Public Property camt As Double
        Public Property samt As Double
        Public Property csamt As Double
        Public Property iamt As Double
    End Class
    Public Class Itm
        Public Property num As Integer
        Public Property itm_det As ItmDet
    End Class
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
    Public Class B2b

        Public Property ctin As String

        Public Property inv As List(Of Inv)
    End Class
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


    Public Class Hsn

        Public Property data As List(Of Datum)
    End Class
    ''' <summary>
    ''' pos holds the state Tin, and Inv lists the large invoices under it.
    ''' </summary>
    Public Class B2cl

        Public Property pos As String
        Public Property Inv As List(Of Invl)

    End Class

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
    ''' <summary>
    ''' Every total is an Integer, so any Double put in is rounded to a whole number.
    ''' </summary>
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
    ''' Any exception reads as 0, so a failed read cannot be told apart from a real zero.
    ''' </summary>
    Public Function Gs(ByVal col As String, ByVal pos As Integer) As Object
        Try
            Return GridView1.GetRowCellValue(pos, col)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Function Gs1(ByVal col As String, ByVal pos As Integer) As Object
        Try
            Return GridView2.GetRowCellValue(pos, col)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' This reads the first summary item of the column and throws if the column has none.
    ''' </summary>
    Public Function G(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return col.Summary(0).SummaryValue
    End Function

    Private Sub frmGSTR_3_B_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The grid overlaps the picture at the top of the form. Sending it back keeps the progress
        ' image in view.
        GridControl1.SendToBack()

        ' Each time the row count changes, every column of GridView1 gets a Sum footer summary, so
        ' totals exist once Fill returns. Failures are ignored.
        AddHandler GridView1.RowCountChanged, Sub()
                                                  Try
                                                      For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                                          col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                                      Next
                                                  Catch ex As Exception
                                                  End Try
                                              End Sub
    End Sub

    Private Sub frmGSTR_3_B_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Any mode other than "Excel" takes the JSON path.
        If Xmode = "Excel" Then
            GSTR_1_Excel()
            Exit Sub
        End If
        Dim filenam As String = "GSTR_1"
        Saving = SaveFile(".json", filenam + " - " + Now.ToString("dd MMMM yyyy"))
        ' An empty path from SaveFile means no file was chosen, and the form closes without
        ' loading anything.
        If Saving = "" Then
            Me.Close()
            Exit Sub
        End If
        ' The image path is relative to the working directory, and FromFile throws if the file is
        ' missing. The file stays open while the image is in use.
        PictureEdit1.Image = Image.FromFile("Images\GSTR_1\" + filenam + ".gif")
        ' The work runs on a background task, but every step is marshalled back with Invoke. This
        ' is because the data sources feed grids owned by the UI thread, so each Fill still runs
        ' on that thread.
        Task.Run(Sub()
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 20))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 30))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 50))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     ' The DevExpress SqlDataSource reads its provider
                                                     ' from the XpoProvider prefix, so the plain
                                                     ' connection string from settings needs it in front.
                                                     DB_GroupBy_GSTTin.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     ' Parameters are set by position, in designer order:
                                                     ' ccode, month, year. Reordering them in the
                                                     ' designer would swap the values.
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(0).Value = _CompanyCode
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(1).Value = XMonth
                                                     DB_GroupBy_GSTTin.Queries(0).Parameters(2).Value = XYear
                                                     DB_GroupBy_GSTTin.Fill()
                                                 End Sub))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 60))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                                     SqlDataSource1.Queries(0).Parameters(1).Value = XMonth
                                                     SqlDataSource1.Queries(0).Parameters(2).Value = XYear
                                                     ' This query has a fourth parameter, State. The
                                                     ' company's state makes a row INTRA when it matches
                                                     ' the buyer's state and INTER otherwise.
                                                     SqlDataSource1.Queries(0).Parameters(3).Value = _CompanyState
                                                     SqlDataSource1.Fill()
                                                 End Sub))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 70))
                     Me.Invoke(New MethodInvoker(Sub() ProgressBarControl1.EditValue = 95))
                     Me.Invoke(New MethodInvoker(Sub()
                                                     PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                                                     ProgressBarControl1.EditValue = 100
                                                     ' The OK button stays disabled from the designer
                                                     ' until this last step, so the form cannot be left
                                                     ' through it while loading.
                                                     SimpleButton1.Enabled = True
                                                     SimpleButton1.Text = "OK"
                                                     My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                                                 End Sub))
                 End Sub)


    End Sub
    Public Sub GSTR_1_Excel()
        Dim filenam As String = "GSTR_1"
        ' When EditRecordInvoiceID is "csv", a .zip name is asked for. Any other value asks for an
        ' .xlsx name.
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
                                                     PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                                                     ProgressBarControl1.EditValue = 100
                                                     SimpleButton1.Enabled = True
                                                     SimpleButton1.Text = "OK"
                                                     My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                                                 End Sub))
                 End Sub)
    End Sub
    ''' <summary>
    ''' One data context and one workbook are kept for the whole life of the form.
    ''' </summary>
    Dim DataClass As New DataClasses1DataContext
    Dim workbook As New Workbook
    Dim worksheet As Worksheet
    Public Function function_b2cl_excel()
        ' The row index is raised before each write, so the first invoice lands on row 5 and rows
        ' 1 to 4 stay free.
        Dim rowIndex As Integer = 4
        Dim B2cl = New List(Of B2cl)

        ' Invoices of the chosen company, month and year are grouped by the Tin of the buyer's
        ' state. Each group becomes one B2cl entry with that Tin as pos.
        Dim GroupTinCodeName = From i In DataClass.Sale_Invoices
                               Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                               Join S In DataClass.Stbltates On o.State Equals S.State
                               Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth
                               Group By GroupState = S.Tin Into GroupStateCount = Group, Count()
        For Each Item In GroupTinCodeName
            Dim query = From i In DataClass.Sale_Invoices
                        Join o In DataClass.linqBusinesses On i.Business_Name Equals o.id
                        Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000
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
                    num = 1
                    ' Taxable_Values, CESS_Amt_, IGST_Amt_ and the four rate columns must be
                    ' non-null, because .Value throws otherwise.
                    itml.Add(New itml() With {.num = num,
                         .itm_det = New Itm_Det1() With {
                             .txval = inv.Taxable_Values.Value,
                             .rt = (inv.IGST + inv.SGST + inv.CGST + inv.CESS).Value,
                             .csamt = inv.CESS_Amt_.Value,
                             .iamt = inv.IGST_Amt_.Value
                                  }
                              })
                    sumOrder = (inv.IGST + inv.SGST + inv.CGST + inv.CESS).Value
                Next

                rowIndex += 1
                ' Worksheets are indexed from zero, so this writes to the third sheet. The
                ' workbook must already hold at least three sheets.
                worksheet = workbook.Worksheets(2)
                worksheet.Cells("A" + rowIndex.ToString()).Value = item2.Sale_Invoices.Invoice_ID
                worksheet.Cells("B" + rowIndex.ToString()).Value = item2.Sale_Invoices.Invoice_Date.ToString()
                ' Format rounds to two decimals and Val turns the text back into a number, e.g.
                ' 1234.567 becomes "1234.57" and then 1234.57.
                worksheet.Cells("C" + rowIndex.ToString()).Value = Val(Format(item2.Sale_Invoices.Grand_Total, "0.00"))
                worksheet.Cells("D" + rowIndex.ToString()).Value = Item.GroupState
                worksheet.Cells("E" + rowIndex.ToString()).Value = sumOrder
                worksheet.Cells("F" + rowIndex.ToString()).Value = Val(Format(item2.Sale_Invoices.Total_Taxable, "0.00"))
                worksheet.Cells("G" + rowIndex.ToString()).Value = Val(Format(item2.Sale_Invoices.Total_CESS, "0.00"))

                ' Invoice_Date and Grand_Total must be non-null here and on the worksheet row
                ' above, since .Value on an empty Nullable throws.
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
    ''' This builds the same B2CL list as function_b2cl_excel but writes nothing to the workbook.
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
                        Where i.Company_Code = _CompanyCode And i.Year = XYear And i.Month = XMonth And i.Total_Taxable > 250000
                        Select linqBusinesses = o, Sale_Invoices = i


            Dim Invl = New List(Of Invl)
            For Each item2 In query
                Dim invoices = (From i In DataClass.Sale_Invoice_Item_Lists
                                Where i.Invoice_Code = item2.Sale_Invoices.id
                                Select i)

                Dim itml = New List(Of itml)

                Dim num As Integer = 1
                For Each inv In invoices
                    num = 1
                    itml.Add(New itml() With {.num = num,
                             .itm_det = New Itm_Det1() With {
                                 .txval = inv.Taxable_Values.Value,
                                 .rt = (inv.IGST + inv.SGST + inv.CGST + inv.CESS).Value,
                                 .csamt = inv.CESS_Amt_.Value,
                                 .iamt = inv.IGST_Amt_.Value
                        }
                    })
                Next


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
    ''' This version looks the column up by field name. A missing column or summary gives 0 instead
    ''' of an error.
    ''' </summary>
    Public Function G(ByVal col As String) As Object
        Try
            Return GridView1.Columns(col).Summary(0).SummaryValue
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' KeyPreview is on in the designer, so Ctrl+X reaches the form even when a child control has
    ''' focus.
    ''' </summary>
    Private Sub frmGSTR_1_Json_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True Then
                If e.KeyCode = Keys.X Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Any exception from the key handling is appended to Setting\log.txt under the startup
            ' folder instead of reaching the user.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "GSTR_1_Json MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
