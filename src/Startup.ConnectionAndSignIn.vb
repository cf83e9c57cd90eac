' Runs once when the main ribbon form first appears and drives the whole start-up. It picks a
' database role from registry values, builds the connection string from a text file beside the
' program, optionally confirms the connection in a dialog, and starts the web socket client and
' the local HTTP listener when their registry switches are on. It then shows the welcome and
' what's-new screens and the mode-selection dialog, whose results (ManagementState and _UserName)
' choose one of three paths. "P" hides this form and hands over to a handler dialog, "A" turns the
' ribbon into an admin backstage, and "M" loads the company and trims the ribbon. Any exception
' that escapes the outer block is appended to a log file instead of being shown.
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports WebSocket4Net

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "SHOWN"
    ''' <summary>
    ''' The three role checks run in a fixed order, so later matches override earlier ones. If both
    ''' the OnlyForMasterPC and OnlyForMyPC values are present, OnlyForMyPC wins. With none present
    ''' the role stays OnlyForMyPC.
    ''' </summary>
    Private Sub Startup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Dim Role As RolemodeDB = RolemodeDB.OnlyForMyPC
            ' Each value is read twice; a missing value yields the "" default and fails the first
            ' test.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForLocalPC.ToString(), "") <> "" And My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForLocalPC.ToString(), "") <> Nothing Then
                Role = RolemodeDB.OnlyForLocalPC
            End If
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMasterPC.ToString(), "") <> "" And My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMasterPC.ToString(), "") <> Nothing Then
                Role = RolemodeDB.OnlyForMasterPC

            End If
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMyPC.ToString(), "") <> "" And My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMyPC.ToString(), "") <> Nothing Then
                Role = RolemodeDB.OnlyForMyPC
            End If

            Dim CurrentDirectory As String
            ' Strips the Release build output folder from the startup path so a development run
            ' resolves files against the project folder. A path without that segment is left
            ' unchanged.
            CurrentDirectory = Application.StartupPath.Replace("\bin\x86\Release", "")


            Dim strRead As String = ""
            Try
                ' Only the first line of the file is used. If the file is missing or empty, the
                ' exception is swallowed and strRead stays "".
                strRead = (File.ReadAllLines(CurrentDirectory & "\SetConnetionString.txt")(0)).ToString()
            Catch ex As Exception

            End Try

            Dim strWrit As String
            ' The #consss# placeholder lets the file hold a path relative to the program folder;
            ' for example, "#consss#\DATA" with CurrentDirectory C:\App becomes "C:\App\DATA".
            strWrit = strRead.Replace("#consss#", CurrentDirectory)

            'Here To Change The ConnetionString
            My.Settings("DrateNex_OfficeConnectionString") = String.Format(strWrit)
            ' String.Format with no arguments passes the text through, but it treats any braces in
            ' it as format items.
            GblConectionString = String.Format(strWrit)

            GblBackupPath = CurrentDirectory & "\DATA\DrateNex Office.mdf "


            ' Any role other than OnlyForMyPC must answer Yes in the connection dialog; any other
            ' result exits the application before anything else starts.
            If Role <> RolemodeDB.OnlyForMyPC Then
                If Child(frmConnectionAdmine, False) <> Windows.Forms.DialogResult.Yes Then
                    Application.Exit()
                    Exit Sub
                End If
            End If
            ' A "1" in RegStart reconnects the web socket client at start-up, and the start/stop
            ' buttons are flipped as if the user had pressed start.
            If getreg(_ProductName, "RegStart") = "1" Then
                Try

                    GblURL = getreg(_ProductName, "regURL")
                    Rg_Offline_WebSoc = New WebSocket4Net.WebSocket("ws://" + GblURL + "/wsclient", "")
                    If Rg_Offline_WebSoc.State = WebSocketState.Open Then
                        Rg_Offline_WebSoc.Close()
                    End If
                    ' Ping and pong timestamps start equal at the moment the connection is
                    ' attempted.
                    PingTime = Date.Now
                    PongTime = Date.Now
                    ' The handlers are attached before Open so the Opened event cannot be missed.
                    AddHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
                    AddHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
                    AddHandler Rg_Offline_WebSoc.Error, AddressOf RgOffline_WebSocError
                    ' Open is asynchronous, so connection failures arrive through the Error
                    ' handler rather than the surrounding Catch.
                    Rg_Offline_WebSoc.Open()

                    btnRGStart.Enabled = False
                    btnRGStop.Enabled = True

                Catch ex As Exception

                End Try
            End If
            If getreg(_ProductName, "RegLocalStart") = "1" Then
                Try
                    ' The listener uses port 8200: Val gives 8200.0 and CInt turns it into 8200.
                    ' Requests are routed to MyHandler.
                    Dim cons As RedCorona.Net.Server = New RedCorona.Net.Server(CInt(Val("8200")))
                    http = New RedCorona.Net.HttpServer(cons)
                    http.Handlers.Add(New MyHandler)


                    btnLocalhostStart.Enabled = False
                    btnLocalhoststop.Enabled = True


                Catch ex As Exception

                End Try
            End If
            Try
                ' Each default is written only when its key reads as "", so values the user has
                ' set survive. Each write has its own Try, so one failed write does not block the
                ' rest.
                If getreg(_ProductName, "regImageChkTraning") = "" Then
                    setreg(_ProductName, "regImageChkTraning", False)
                End If
            Catch ex As Exception

            End Try
            Try
                If getreg(_ProductName, "regImageTxtTraning") = "" Then
                    setreg(_ProductName, "regImageTxtTraning", "")
                End If
            Catch ex As Exception

            End Try
            Try
                If getreg(_ProductName, "regImageChkAutoDetected") = "" Then
                    setreg(_ProductName, "regImageChkAutoDetected", False)
                End If
            Catch ex As Exception

            End Try
            Try
                If getreg(_ProductName, "regImagetxtAutoDetected") = "" Then
                    setreg(_ProductName, "regImagetxtAutoDetected", 0)
                End If
            Catch ex As Exception

            End Try
            Try
                If getreg(_ProductName, "regImageCompanyName") = "" Then
                    setreg(_ProductName, "regImageCompanyName", "")
                End If
            Catch ex As Exception

            End Try

            RibbonClass.FireUpdateDatabaseQuery()
            ' The welcome screen keeps appearing until the "welcome" key holds "ok". What's-new
            ' appears whenever the stored "whatsnew" value differs from _verson.
            If getreg(_ProductName, "welcome") <> "ok" Then
                Child(frmWelcome, False)
            End If
            If getreg(_ProductName, "whatsnew") <> _verson Then
                Child(frmWhats_New, False)
            End If

            ' Preset to "M" so the manager path is taken unless SelectMode changes the state.
            ManagementState = "M"
            Dim selectModeForm As New SelectMode
            Child(selectModeForm, False)
            ' SelectMode calls Application.Exit when no one signs in, and that returns here.
            If _UserName = 0 Then Exit Sub
            ' The "P" path never reaches the shared setup below; it ends at its own Exit Sub.
            If ManagementState = "P" Then
                Me.Visible = False
                Dim handlerForm As New frmHandler
                XtraClasses.Activation()
                Dim licens As Workstation.LicenseManagement = New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                Dim CompanyCount As Integer = _availablecompany.Count
                Dim db As New DataClasses1DataContext
                ' With exactly one company available, the user's first allowed-company row picks
                ' it without asking. With zero or several, the user must pick in Select_Company,
                ' and anything but Yes exits.
                If CompanyCount = 1 Then
                    Dim allowusercompany As New AllowUserForCompany
                    allowusercompany = db.AllowUserForCompanies.Where(Function(i) i.UserName = _UserName).FirstOrDefault()
                    Dim cmp As New Company
                    If allowusercompany IsNot Nothing Then
                        ' The company's settings are copied into globals that later forms read, so
                        ' this must finish before the backup form and the handler dialog open.
                        cmp = db.Companies.Where(Function(i) i.id = CInt(allowusercompany.Company.Value)).FirstOrDefault()
                        If cmp IsNot Nothing Then
                            _CompayName = cmp.CompanyName
                            _CompanyCode = cmp.id
                            _CompanyAddress = cmp.CompanyAddress
                            _InvoiceLength = cmp.Invoice_Length
                            _NewExpensePrefix = cmp.Expense_Prefix
                            _NewReceiptPrefix = cmp.New_Receipt_Prefix
                            _NewSalePrefix = cmp.New_Sale_Prefix
                            _DeliveryChallanPrefix = cmp.DelivryChallan_Perfix
                            _QTPrefix = cmp.Qt_Perfix
                            _CompanyState = cmp.CompanyState
                            _CompanyGSTTin = cmp.Company_GST_Tin
                            _NewCN_Prefix = cmp.CN_Perfix
                            Try
                                ' If reading the date fails, _Companyregisterdate is set to
                                ' Nothing and start-up continues.
                                _Companyregisterdate = cmp.date
                            Catch ex As Exception
                                _Companyregisterdate = Nothing
                            End Try
                            ' Convert.ToBoolean of a null value gives False, so a null column
                            ' counts as False. .Value is read only when the value is True.
                            If Convert.ToBoolean(cmp.SendInvoiceCopyToMe) = False Then
                                _SendInvoiceCopyToMe = False
                            Else
                                _SendInvoiceCopyToMe = cmp.SendInvoiceCopyToMe.Value
                            End If
                            _EmailHost = cmp.EmailHost
                            _EmailDisplayName = cmp.EmailDisplayName
                            _EmailPassword = cmp.EmailPassword
                            _From = cmp.From
                            _SMSAPI = cmp.SMSURL
                            _SMSRESPONSE = cmp.SMSResponse
                        End If
                    End If
                Else
                    If Child(Select_Company, False) <> Windows.Forms.DialogResult.Yes Then
                        Application.Exit()
                        Exit Sub
                    End If
                End If
                Try

                    ' The backup form is shown modally; any failure in it is ignored so start-up
                    ' goes on.
                    Child(New FrmDatabackup, False)

                Catch ex As Exception

                End Try
                ' Yes from the handler dialog reveals this form with the first and info groups
                ' hidden; any other result exits the application.
                If handlerForm.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                    Me.Visible = True
                    RibbonPageGroup1.Visible = False
                    RibbonPageGroupInfo.Visible = False
                Else
                    Application.Exit()
                End If
                Exit Sub

            End If
            ' Both the "A" and "M" paths pass through activation and licensing before the ribbon
            ' is shaped.
            XtraClasses.Activation()
            Dim lice As Workstation.LicenseManagement = New Workstation.LicenseManagement("Speech1", _ProductName, 15)
            If ManagementState = "A" Then
                ' Besides the backstage setup, the admin path hides the listed ribbon groups.
                lblCounter.Text = GblCounterName
                ' Admin has no company: the application button opens the backstage instead of the
                ' home tiles.
                ClearAndDispose(PanelControl1)
                RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.True
                RibbonControl1.ApplicationButtonDropDownControl = BackStage_View.BackstageViewControl1
                BackStage_View.BackstageViewControl1.SelectedTab = BackStage_View.BackstageViewTabItem1
                BackStage_View.BackstageViewClientControl1.Controls.Add(New Info With {.Top = 0, .Left = 0})
                RibbonPage1.Visible = False
                RibbonPageGroup4.Visible = False
                RibbonPageGroup2.Visible = False
                RibbonPageGroup7.Visible = False
                RibbonPageGroup8.Visible = False
                RibbonPageGroup6.Visible = False
                RibbonPageGroup5.Visible = False
                RibbonPageGroup3.Visible = False
                RibbonPageGroup15.Visible = False

            ElseIf ManagementState = "M" Then
                ' This path mirrors the "P" company loading, but the company id is compared
                ' through Val, so the comparison is made on a Double.
                lblCounter.Text = GblCounterName
                Dim CompanyCount As Integer = _availablecompany.Count
                Dim db As New DataClasses1DataContext
                If CompanyCount = 1 Then
                    Dim allowusercompany As AllowUserForCompany = db.AllowUserForCompanies.Where(Function(i) i.UserName = _UserName).FirstOrDefault()
                    Dim cmp As New Company
                    If allowusercompany IsNot Nothing Then
                        cmp = db.Companies.Where(Function(i) i.id = Val(allowusercompany.Company.Value)).FirstOrDefault()
                        If cmp IsNot Nothing Then
                            _CompayName = cmp.CompanyName
                            _CompanyCode = cmp.id
                            _CompanyAddress = cmp.CompanyAddress
                            _InvoiceLength = cmp.Invoice_Length
                            _NewExpensePrefix = cmp.Expense_Prefix
                            _NewReceiptPrefix = cmp.New_Receipt_Prefix
                            _NewSalePrefix = cmp.New_Sale_Prefix
                            _DeliveryChallanPrefix = cmp.DelivryChallan_Perfix
                            _QTPrefix = cmp.Qt_Perfix
                            _CompanyState = cmp.CompanyState
                            _CompanyGSTTin = cmp.Company_GST_Tin
                            _NewCN_Prefix = cmp.CN_Perfix
                            Try
                                _Companyregisterdate = cmp.date
                            Catch ex As Exception
                                _Companyregisterdate = Nothing
                            End Try
                            If Convert.ToBoolean(cmp.SendInvoiceCopyToMe) = False Then
                                _SendInvoiceCopyToMe = False
                            Else
                                _SendInvoiceCopyToMe = cmp.SendInvoiceCopyToMe.Value
                            End If
                            _EmailHost = cmp.EmailHost
                            _EmailDisplayName = cmp.EmailDisplayName
                            _EmailPassword = cmp.EmailPassword
                            _From = cmp.From
                            _SMSAPI = cmp.SMSURL
                            _SMSRESPONSE = cmp.SMSResponse
                        End If
                    End If
                Else
                    If Child(Select_Company, False) <> Windows.Forms.DialogResult.Yes Then
                        Application.Exit()
                        Exit Sub
                    End If
                End If
                Try

                    Child(New FrmDatabackup, False)

                Catch ex As Exception

                End Try

                Dim loginDb As New DataClasses1DataContext
                Dim posLogin As New Logintable
                ' The POS group stays visible only when this user's login row has IsPOS set to
                ' True.
                posLogin = loginDb.Logintables.Where(Function(i) i.id = CInt(_UserName) And i.IsPOS = True).FirstOrDefault()
                If posLogin Is Nothing Then
                    RibbonPageGroup5.Visible = False
                End If

                RibbonPageGroup1.Visible = False
                RibbonPageGroupInfo.Visible = False
            End If
            ' The "A" and "M" paths both reach this point; the "P" path and every exit branch
            ' return earlier.
            Me.Visible = True

            ' The progress indicator stays up until the background backup calls hideprogress on
            ' either outcome.
            showprogress()

            ItemAttension()

            ' The task runs off the UI thread, so every control change inside it goes through
            ' Me.Invoke.
            Task.Run(Sub()

                         If getreg(_ProductName, "posatmenuright") = "True" Then
                             Me.Invoke(Sub() BarButtonItem177.Visibility = BarItemVisibility.Always)
                         End If
                         Dim backupZip As New Shiva_ArchiveExpress.Zip
                         Try
                             ' CreateDirectory returns the existing folder if it is already there,
                             ' so repeated starts reuse it.
                             Dim myfolder = IO.Directory.CreateDirectory(Path.GetTempPath & "\Brasatix Pos And Acounting Software Auto Backup")
                             ' The archive is named by the day, e.g. 05_03_2024.Zip. On a second
                             ' run the same day the file already exists, CreateFromDirectory
                             ' throws, and the failure alert is shown.
                             System.IO.Compression.ZipFile.CreateFromDirectory(Application.StartupPath & "\DATA\", Path.GetTempPath & "\Brasatix Pos And Acounting Software Auto Backup\" & DateTime.Now.ToString("dd_MM_yyyy") & ".Zip")

                             Me.Invoke(Sub()
                                           alert(FindForm, "Backup finished!", "Successfully auto backup has been created on document drive")
                                           hideprogress()
                                       End Sub)
                         Catch ex As Exception
                             Me.Invoke(Sub()
                                           alert(FindForm, "Backup Failed!", "Auto backup failed!")

                                           hideprogress()
                                       End Sub)
                         End Try
                     End Sub)

        Catch ex As Exception
            ' Appends the message plus the part of the stack trace from its last "c" onward to
            ' Setting\log.txt under the startup path.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Starts a background task that only reads the startup path. Errors from starting it are
    ''' logged the same way as in the Shown handler.
    ''' </summary>
    Sub ItemAttension()
        Try
            Task.Run(Sub()
                         Dim sfd As String = Application.StartupPath
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
#End Region

End Class
