' Builds the startup alert list in ListBoxControl1 as HTML-style rows for low-stock items, items
' matching the expiry query, sale and purchase invoices due, and a Friday backup reminder, with
' every query limited to _CompanyCode. Each of these rows adds one to a running count. If any were
' added, a sound plays and a coral badge showing the count is attached to BarButtonItem134 through
' AdornerUIManager1. A version file is then fetched from the update server, and if its first line
' differs from _verson an update row is added and CreateBedger is run through Invoke.
Imports System.IO
Imports System.Net.Mail
Imports DevExpress.Office.Utils
Imports DevExpress.Utils.VisualEffects
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports WebSocket4Net

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub bci()
        ' Only the database and Friday alerts are counted, because the badge is built before the
        ' update check adds its row.
        Dim alertCount As Integer = 0
        '=====================================================
        Using db = New NewsDBMLDataContext
            ' Inventory rows are joined to items on Item = id. A row is kept when CreditDebit is
            ' at or below Warn_Quantity, e.g. 3 in stock with a warn level of 5 is listed, but 6
            ' is not.
            Dim lowStock = From i In db.tblInventories
            Join O In db.Itemslinqtables On i.Item Equals O.id
            Where i.CreditDebit <= i.Warn_Quantity And i.Company_Code = _CompanyCode
            Select tblInventories = i, Itemslinqtables = O
            For Each l In lowStock
                alertCount = alertCount + 1
                ' The image key is the first character of the item's Type, so Type needs at least
                ' one character here.
                ListBoxControl1.Items.Add(String.Format("<size=11>  <image=#{0}> <color=68,68,68>{1}</color></size><br><size=9>  <color=gray>       ({2}) Item Available in Stock - " & _
                                                        "<color=black><size=8>{3} Reorder</size></color></size>", l.Itemslinqtables.Type.Substring(0, 1), l.Itemslinqtables.Item_Name, l.tblInventories.CreditDebit.ToString, l.tblInventories.ReOrder_Quantity))
            Next
        End Using
        '===================================================================================
        Using db = New NewsDBMLDataContext
            Dim expiringItems = From i In db.Itemslinqtables Where i.ExpireDate = Now Or i.ExpireDate = Now.AddDays(-1) And i.Company_Code = _CompanyCode Select i
            For Each l In expiringItems
                alertCount = alertCount + 1
                ' The expiry date is shown as day, abbreviated month and two-digit year, e.g. 05
                ' Mar 24.
                ListBoxControl1.Items.Add(String.Format("<size=11>  <image=#Exclamation_Mark_11px> <color=68,68,68>{0}</color></size><br><size=9>  <color=gray>      Item expired On <color=gray><size=8>{1} Reorder</size></color></size>", l.Item_Name, Convert.ToDateTime(l.ExpireDate).ToString("dd MMM yy")))
            Next
        End Using
        '===================================================================================
        'get business to show due date
        Using db = New DataClasses1DataContext
            ' The join on Business_Name = id lets the row show the business's name instead of the
            ' stored key.
            Dim dueSales = From i In db.Sale_Invoices Join O In db.linqBusinesses On i.Business_Name Equals O.id Where i.Due_Date = Now.AddDays(-1) And i.Company_Code = _CompanyCode Select Sale_Invoices = i, linqBusinesses = O
            For Each l In dueSales
                alertCount = alertCount + 1
                ListBoxControl1.Items.Add(String.Format("<size=11>  <image=#ContactPictureMenu1> <color=68,68,68>{0}</color><color=gray> (Due Sale)</color></size><br><size=9>  <color=gray>        " & _
                                                        "{1}<color=black><size=8></size></color></size>", l.linqBusinesses.Business_Name, Convert.ToDateTime(l.Sale_Invoices.Due_Date).ToString("dddd, dd MMM yy")))
            Next
        End Using
        '===================================================================================
        Using db = New DataClasses1DataContext
            ' Purchases follow the same pattern as sales, joining Vendor_Name to the business id.
            Dim duePurchases = From i In db.Purchase_Invoices Join O In db.linqBusinesses On i.Vendor_Name Equals O.id Where i.Due_Date = Now.AddDays(-1) And i.Company_Code = _CompanyCode Select Purchase_Invoice = i, linqBusinesses = O
            For Each l In duePurchases
                alertCount = alertCount + 1
                ListBoxControl1.Items.Add(String.Format("<size=11>  <image=#ContactPictureMenu1> <color=68,68,68>{0}</color><color=gray> (Due Purchase)</color></size><br><size=9>  <color=gray>      " & _
                                                        "  {1}<color=black><size=8></size></color></size>", l.linqBusinesses.Business_Name, Convert.ToDateTime(l.Purchase_Invoice.Due_Date).ToString("dddd. dd MMM yyyy")))
            Next
        End Using
        '===================================================================================
        If Now.DayOfWeek = DayOfWeek.Friday Then
            ' The Friday reminder adds to the badge count like the database alerts.
            alertCount = alertCount + 1
            ListBoxControl1.Items.Add(String.Format("<size=11>  <image=DataViewDetailsView.png> <color=68,68,68>{0}</color><color=gray></color></size><br><size=9>  <color=gray>       " & _
                                                    " {1}<color=black><size=8></size></color></size>", "Take a backup!", "You should take once backup copy."))

        End If
        '===================================================================================
        If alertCount <> 0 Then
            ' The relative path resolves against the current working directory, and Background
            ' mode returns without waiting for playback.
            My.Computer.Audio.Play("Agore\message_alert.wav", AudioPlayMode.Background)
            ' Clearing first leaves only one badge on the button if this runs again.
            AdornerUIManager1.Elements.Clear()
            ' BeginUpdate and EndUpdate bracket the badge setup so the adorner layer is refreshed
            ' once.
            AdornerUIManager1.BeginUpdate()
            Dim nb As New Badge
            nb.TargetElement = BarButtonItem134
            nb.Visible = True
            nb.Properties.Location = ContentAlignment.TopLeft
            ' The count is kept in the button's Tag and read back from there as the badge text.
            BarButtonItem134.Tag = alertCount
            nb.Properties.Text = BarButtonItem134.Tag
            nb.Properties.Offset = New Point(0, 0)
            nb.Appearance.BackColor = Color.Coral
            nb.Appearance.ForeColor = Color.White
            nb.Properties.TextMargin = New Padding(1)
            nb.Properties.ImageStretchMargins = New Padding(1)

            AdornerUIManager1.Elements.Add(nb)
            AdornerUIManager1.EndUpdate()
        End If
        Try
            ' The download passes credentials, shows no UI, allows up to 60000 ms to connect, and
            ' overwrites any earlier temp copy.
            My.Computer.Network.DownloadFile(My.Settings.UpdateServerUrl & "Update Manager/Jasmine Studio - Proffesional/Version.txt", (Path.GetTempPath & "\v123.batch"), "update.user@example.com", "YOUR_FTP_PASSWORD", False, 60000, True)
            ' Only the first line is read. An empty file or any download error lands in the empty
            ' Catch, so startup continues without the update row.
            Dim lastLine = System.IO.File.ReadLines((Path.GetTempPath & "\v123.batch"))(0)
            If lastLine <> _verson Then
                ListBoxControl1.Items.Add(String.Format("<size=11>  <image=#Alerts1> <color=68,68,68>{0}</color><color=gray></color></size><br><size=9>  <color=gray>       " & _
                                            " {1}<color=black><size=8></size></color></size>", "New Version Available!", "We've new " + New String(lastLine.ToCharArray) + " Version available for you."))
                ' Invoke runs CreateBedger on the thread that owns the form.
                Me.Invoke(Sub() CreateBedger(True, False, False))
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
