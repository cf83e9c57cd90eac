' Runs once when the handler form loads: it applies the skin, stops any running frame source, then
' uses the newest staff ledger row for this company and counter to ask the user to confirm the
' cash amount. Confirming embeds the POS main form full-size in this form and writes shift rows to
' Tbl_StaffMaster through one LINQ to SQL context. Declining closes the application. All rows are
' picked by Company_Code and Billing_Counter and ordered by ID, so "latest" always means the
' highest ID for this counter.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports System.IO
Public Class frmHandler
    Private Sub frmHandler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any error below is reported; if the sales screen is not up yet, the application then closes.
        Try
            ' The skin must be registered and form skins enabled before SetSkinStyle can apply
            ' "Money Twins" to the forms created below.
            DevExpress.UserSkins.BonusSkins.Register()
            DevExpress.Skins.SkinManager.EnableFormSkins()
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Money Twins")
            ' Stopping FinalFrame is best effort: any exception is swallowed so that the shift
            ' check still runs.
            Try
                If FinalFrame.IsRunning = True Then
                    FinalFrame.Stop()
                End If
            Catch ex As Exception
            End Try
            ' Unhooking the POS form's NewFrame handler is also best effort, and its errors are
            ' ignored.
            Try
                Dim ObjPOS As New frmPOSMain
                RemoveHandler FinalFrame.NewFrame, AddressOf ObjPOS.FinalFrame_NewFrame
            Catch ex As Exception
            End Try
            Dim db As New DataClasses1DataContext
            ' The newest row for this company and counter decides the flow: with no row, no shift
            ' has been recorded and the amount to confirm is 0; otherwise the amount is that row's
            ' Closing_Amount.
            Dim ObjStaffMaster As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
            If ObjStaffMaster Is Nothing Then
                If XtraMessageBox.Show("Do you want to Confirm your Amount := 0 ??", "Confirmation", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    TransitionManager1.StartTransition(Me)
                    ' The POS form is added before any file or database work, so if that work
                    ' fails Controls is no longer empty and the application stays open.
                    Controls.Add(New frmPOSMain With {.Dock = DockStyle.Fill})
                    TransitionManager1.EndTransition()
                    Dim str, filePath, filevalue As String
                    str = Application.StartupPath
                    ' Removing the build output folder makes a development run read
                    ' BillingCounter.txt from the project folder; elsewhere the startup folder is
                    ' used as is.
                    str = str.Replace("\bin\x86\Release", "")
                    filePath = str + "\BillingCounter.txt"
                    filevalue = ""
                    If File.Exists(str + "\BillingCounter.txt") Then
                        Using reader As TextReader = New StreamReader(filePath)
                            ' Only the first line is used; a missing file leaves the counter as an
                            ' empty string.
                            filevalue = reader.ReadLine
                        End Using
                    End If
                    Dim ObjStaffMaster1 As New Tbl_StaffMaster
                    Dim ObjStaffMaster12 As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                    With ObjStaffMaster1
                        ' First opening row: with a previous row it carries forward that row's
                        ' closing amount and adds 1 to Sr_No and Sift_No; with none it starts at
                        ' 1, 1 and zero amounts.
                        If Not ObjStaffMaster12 Is Nothing Then
                            .Sr_No = ObjStaffMaster12.Sr_No + 1
                            .Opening_Amount = ObjStaffMaster12.Closing_Amount
                            .Closing_Amount = ObjStaffMaster12.Closing_Amount
                            .Sift_No = ObjStaffMaster12.Sift_No + 1
                        Else
                            .Sr_No = 1
                            .Opening_Amount = 0
                            .Closing_Amount = 0
                            .Sift_No = 1
                        End If
                        .P_Date = Now
                        ' The stored counter comes from the file, while lookups filter on
                        ' GblCounterName, so a later lookup finds this row only if the two values
                        ' match.
                        .Billing_Counter = filevalue
                        .UserName = _UserName
                        .Type = "Opening"

                        .Amount = 0
                        .Cr_Dr = "CR"
                        .Remark = ""
                        .Doc_No = ""
                        .Company_Code = _CompanyCode
                    End With
                    db.Tbl_StaffMasters.InsertOnSubmit(ObjStaffMaster1)
                    db.SubmitChanges()

                Else
                    Application.Exit()
                End If

            Else
                If XtraMessageBox.Show("Do you want to Confirm your Amount := " & ObjStaffMaster.Closing_Amount & " ?", "Confirmation", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                    TransitionManager1.StartTransition(Me)
                    Controls.Add(New frmPOSMain With {.Dock = DockStyle.Fill})
                    TransitionManager1.EndTransition()

                    Dim ObjStaffMaster1 As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                    ' Rows are written only when a different user owned the last row; the same
                    ' user continues the open shift and nothing is written.
                    If ObjStaffMaster1.UserName <> _UserName Then
                        Dim str, filePath, filevalue As String
                        str = Application.StartupPath
                        str = str.Replace("\bin\x86\Release", "")
                        filePath = str + "\BillingCounter.txt"
                        filevalue = ""
                        If File.Exists(str + "\BillingCounter.txt") Then
                            Using reader As TextReader = New StreamReader(filePath)
                                filevalue = reader.ReadLine
                            End Using
                        End If
                        Dim ObjStaffMaster11 As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                        Dim ObjStaffMaster112 As New Tbl_StaffMaster
                        Dim ObjStaffMaster1121 As New Tbl_StaffMaster

                        ' Closing row for the previous user. Example: last row Sr_No 7, Sift_No 3,
                        ' Closing_Amount 500, user A, with user B logging in, gives Sr_No 8, shift
                        ' 3, Amount and Closing_Amount 500, user A.
                        With ObjStaffMaster112
                            If Not ObjStaffMaster11 Is Nothing Then
                                .Sr_No = ObjStaffMaster11.Sr_No + 1
                            Else
                                .Sr_No = 1
                            End If
                            .P_Date = Now
                            .Billing_Counter = filevalue
                            .UserName = ObjStaffMaster.UserName
                            .Type = "Closing"
                            .Opening_Amount = 0
                            .Amount = Convert.ToDouble(ObjStaffMaster1.Closing_Amount)
                            .Cr_Dr = "CR"
                            .Closing_Amount = Convert.ToDouble(ObjStaffMaster1.Closing_Amount)
                            .Remark = ""
                            .Doc_No = ""
                            .Sift_No = ObjStaffMaster.Sift_No
                            .Company_Code = _CompanyCode
                        End With
                        db.Tbl_StaffMasters.InsertOnSubmit(ObjStaffMaster112)
                        db.SubmitChanges()

                        ' The query runs again after the submit so that Sr_No follows the closing
                        ' row just saved; in the example it becomes 9.
                        Dim ObjStaffMaster12 As Tbl_StaffMaster = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
                        With ObjStaffMaster1121
                            If Not ObjStaffMaster12 Is Nothing Then
                                .Sr_No = ObjStaffMaster12.Sr_No + 1
                            Else
                                .Sr_No = 1
                            End If
                            .P_Date = Now
                            .Billing_Counter = filevalue
                            .UserName = _UserName
                            .Opening_Amount = 0
                            .Type = "Opening"
                            .Amount = 0
                            ' This assignment replaces the 0 set above, so the new shift opens
                            ' with the previous closing amount, 500 in the example, under shift 4
                            ' and user B.
                            .Opening_Amount = Convert.ToDouble(ObjStaffMaster1.Closing_Amount)
                            .Cr_Dr = "CR"
                            .Closing_Amount = Convert.ToDouble(ObjStaffMaster1.Closing_Amount)
                            .Remark = ""
                            .Doc_No = ""
                            .Sift_No = ObjStaffMaster.Sift_No + 1
                            .Company_Code = _CompanyCode
                        End With
                        db.Tbl_StaffMasters.InsertOnSubmit(ObjStaffMaster1121)
                        db.SubmitChanges()
                    End If


                Else
                    Application.Exit()
                End If


            End If

        Catch ex As Exception
            ' The message shows only the exception text; the stack trace is not kept.
            XtraMessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Controls.Count = 0 Then Application.Exit()
        End Try


    End Sub


End Class
