' A form that creates, edits or deletes one company record through CompanyBindingSource and
' CompanyTableAdapter, with the action picked by the Mode passed to the constructor. In NewRow
' mode the constructor adds a row with a default email host, invoice length and document prefixes,
' and typing a company name then rebuilds those prefixes from its first three letters. EditRow
' loads the record for EditRecordID and locks the state field, while DeleteRow loads, removes and
' saves that record and closes the form. Saving validates, stamps the date and writes the row, and
' a new company also gets a "Visitor" business row keyed to its id. Caught failures are appended
' to a log file in the Setting folder under the startup path.
Imports System.IO
Imports DevExpress.Export
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LayoutControlItem101 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet11 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents TextEdit48 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit70 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemforexpensePrefix2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemforexpensePrefix3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet12 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents DrateNex_OfficeDataSet13 As JalteNix.DrateNex_OfficeDataSet

    ''' <summary>
    ''' Overwritten by the constructor; the name handler and the save handler read it to decide
    ''' whether to regenerate prefixes and whether to add the Visitor row.
    ''' </summary>
    Dim currentMode As Mode = Mode.NewRow

    Private Sub NewCompany_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim ctx As New DataClasses1DataContext
        ' Adds one combo item per state row, in the order the query returns them, without
        ' filtering duplicates.
        For Each i In From s In ctx.Stbltates Select s
            With CompanyStateComboBoxEdit
                .Properties.Items.Add(i.State)
            End With
        Next
        TabbedControlGroup1.SelectedTabPageIndex = 0
        Mask(CompanyNameTextEdit, EnumMask.UserName)
        Mask(PhoneTextEdit, EnumMask.Phone)
        Mask(FromTextEdit, EnumMask.Gmail)
    End Sub

    Private Sub CompanyNameTextEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CompanyNameTextEdit.EditValueChanged
        ' Limited to NewRow so that editing an existing company never overwrites its saved
        ' prefixes.
        If currentMode = Mode.NewRow Then
            Try
                ' Example: "Acme Ltd" gives "ACM", "ACMRE", "ACMEX", "ACMDL" and "ACMQT". A name
                ' shorter than three characters, or an empty value, makes Substring throw, so the
                ' catch logs it and the previous prefixes stay.
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Prefix", CompanyNameTextEdit.EditValue.Substring(0, 3).ToUpper)
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Prefix", CompanyNameTextEdit.EditValue.Substring(0, 3).ToString.ToUpper & "RE")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Expense Prefix", CompanyNameTextEdit.EditValue.Substring(0, 3).ToString.ToUpper & "EX")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "DelivryChallan_Perfix", CompanyNameTextEdit.EditValue.Substring(0, 3).ToString.ToUpper & "DL")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Perfix", CompanyNameTextEdit.EditValue.Substring(0, 3).ToString.ToUpper & "QT")
            Catch ex As Exception
                ' Each entry is a newline, a handler label, the message, and the stack trace from
                ' its last "c" onward.
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Company CompanyName TextEdit_EditValueChanged" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        End If
    End Sub
    Sub New(ByVal Mode As Mode)
        InitializeComponent()
        currentMode = Mode
        Select Case Mode
            Case Mode.NewRow
                ' AddNew makes the new row current, so every following
                ' SetCurrentRowValueViaBinding call writes into it.
                CompanyBindingSource.AddNew()
                SetCurrentRowValueViaBinding(CompanyBindingSource, "From", "")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "EmailPassword", "")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "EmailDisplayName", "")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "EmailHost", "Smtp.gmail.com")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Invoice Length", 3)
                ' These "SHV" prefixes act as placeholders only until the name handler replaces
                ' them.
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Prefix", "SHV")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Prefix", "SHVRE")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Expense Prefix", "SHVEX")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "DelivryChallan_Perfix", "SHVDL")
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Perfix", "SHVQT")
            Case Mode.EditRow
                ' The company's state cannot be changed once the record exists.
                ItemForCompanyState.Enabled = False
                CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, EditRecordID)
            Case Mode.DeleteRow
                ' The order matters: the row has to be loaded before it can be removed, and Update
                ' is what sends the deletion to the database.
                CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, EditRecordID)
                CompanyBindingSource.RemoveCurrent()
                CompanyBindingSource.EndEdit()
                CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
                Me.Close()
        End Select
    End Sub
    Private Sub CompanyNameTextEdit_EditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs) Handles CompanyNameTextEdit.EditValueChanging

    End Sub

    Private Sub CheckEdit1_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(CheckEdit1, FlyOutMode.ViaControll, BeakPanelBeakLocation.Right, "We'll send one copy of all invoice to you" & vbCrLf & "after send email to client")

    End Sub

    Private Sub CompanyNameTextEdit_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CompanyNameTextEdit.EnabledChanged

    End Sub

    Private Sub CheckEdit2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckEdit2.CheckedChanged
        ' Shows the prefix group only while the box is checked.
        If CheckEdit2.Checked Then
            Me.LayoutControlGroup6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.LayoutControlGroup6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub CheckEdit2_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles CheckEdit2.MouseHover
        FlyHelp(CheckEdit2, FlyOutMode.ViaControll, BeakPanelBeakLocation.Right, "If you want manual customize your company's" & vbCrLf & "receipt, report prefix")
    End Sub

    Private Sub LogoPictureEdit_MouseHover(sender As Object, e As EventArgs) Handles LogoPictureEdit.MouseHover
        FlyHelp(LogoPictureEdit, FlyOutMode.ViaControll, BeakPanelBeakLocation.Left, "Add Company Logo by right click")
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Nothing is saved unless every validation rule on the form passes.
        If DxValidationProvider1.Validate Then
            Try
                ' Set before EndEdit so the timestamp is committed in the same Update.
                SetCurrentRowValueViaBinding(CompanyBindingSource, "Date", Now())
                ' Me.Validate pushes the focused editor's pending value into the binding, and
                ' EndEdit then commits the row, so Update writes everything that was typed.
                Me.Validate()
                CompanyBindingSource.EndEdit()
                CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
                ' Runs after Update, so the "id" read below comes from the row that was just
                ' saved.
                If currentMode = Mode.NewRow Then
                    Dim ctx As New DataClasses1DataContext
                    Dim li As New linqBusiness
                    li.Business_Name = "Visitor"
                    li.Company_Code = GetCurrentRowValueViaBinding(CompanyBindingSource, "id")
                    li.Role = "Individual"
                    li.State = CompanyStateComboBoxEdit.EditValue
                    li.User_Name = "Visitor"
                    ctx.linqBusinesses.InsertOnSubmit(li)
                    ctx.SubmitChanges()

                End If
                Me.Close()
                ' Only when the edited company is the one currently selected (_CompanyCode) is the
                ' user asked to reselect it through a new Select_Company window.
                If currentMode = Mode.EditRow And _CompanyCode = EditRecordID Then
                    Msg("We notice that you have edit current company, So you have to reselect the company, Thanks")
                    Child(New Select_Company, False)
                End If

                WaitStop()
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Company  SimpleButton2.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Cached so that the picture editor's built-in menu is customized only once, on the first
    ''' mouse-up.
    ''' </summary>
    Private menu As DXPopupMenu = Nothing

    Private Sub LogoPictureEdit_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LogoPictureEdit.MouseUp
        Dim pic As DevExpress.XtraEditors.PictureEdit = TryCast(sender, DevExpress.XtraEditors.PictureEdit)
        If menu Is Nothing Then
            ' The editor's context menu is reached through its non-public "Menu" instance property
            ' using reflection.
            Dim prop As System.Reflection.PropertyInfo = GetType(DevExpress.XtraEditors.PictureEdit).GetProperty("Menu", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
            menu = TryCast(prop.GetValue(pic, Nothing), DXPopupMenu)
            Dim ImgStudio As New DXMenuItem("Image Studio")
            ' The added item's click handler only calls Msg with an empty string.
            AddHandler ImgStudio.Click, Sub() Msg("")
            ' Hides the Cut, Copy and Save entries and renames the camera entry without an icon;
            ' the entries are looked up by caption.
            menu.Items("Cut").Visible = False
            menu.Items("Copy").Visible = False
            menu.Items("Save").Visible = False
            menu.Items("Take Picture from Camera").Image = Nothing
            menu.Items("Take Picture from Camera").Caption = "Take From Camera"
            menu.Items.Add(ImgStudio)
        End If

    End Sub

    Private Sub NewCompany_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+S reuses the save handler with Nothing arguments, which that handler never
            ' reads; Ctrl+X closes the form.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf (e.Control AndAlso e.KeyCode = Keys.X) Then
                Me.Close()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Company MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub NewCompany_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' With the whole name selected, typing replaces it, which fires the handler that
        ' regenerates the prefixes.
        CompanyNameTextEdit.Focus()
        CompanyNameTextEdit.SelectAll()
    End Sub
End Class
