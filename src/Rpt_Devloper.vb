' Hosts a DevExpress report designer in a resizable ribbon window that edits a single report file.
' When the form is first shown, it displays a warning flyout, opens a .repx file named by the
' Startup form, and locks the designer's tabbed document so it cannot be closed or floated. When
' the form closes, it undoes that lock, saves the active report and runs designer command 21.
' Shown and FormClosing share ReportDesigner1 and its tabbed MDI manager, and each handler's
' tab-settings step is written to fail quietly.
Partial Public Class Rpt_Devloper
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Only this designer controller is reached from code. Shown opens the report through it, and
    ''' both Shown and FormClosing use its tabbed MDI manager and its active design panel.
    ''' </summary>
    Friend WithEvents ReportDesigner1 As DevExpress.XtraReports.UserDesigner.XRDesignMdiController
    Friend WithEvents PrintPreviewRibbonPageGroup7 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup8 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraReports.UserDesigner.XRHtmlRibbonPage
    Friend WithEvents XrDesignRibbonPageGroup9 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents XrDesignDockManager1 As DevExpress.XtraReports.UserDesigner.XRDesignDockManager
    Friend WithEvents ErrorListDockPanel1 As DevExpress.XtraReports.UserDesigner.ErrorListDockPanel
    Friend WithEvents ErrorListDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents GroupAndSortDockPanel1 As DevExpress.XtraReports.UserDesigner.GroupAndSortDockPanel
    Friend WithEvents GroupAndSortDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents ToolBoxDockPanel1 As DevExpress.XtraReports.UserDesigner.ToolBoxDockPanel
    Friend WithEvents ToolBoxDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents FieldListDockPanel1 As DevExpress.XtraReports.UserDesigner.FieldListDockPanel
    Friend WithEvents FieldListDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents ReportExplorerDockPanel1 As DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel
    Friend WithEvents ReportExplorerDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents PropertyGridDockPanel1 As DevExpress.XtraReports.UserDesigner.PropertyGridDockPanel
    Friend WithEvents PropertyGridDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents XrDesignBarButtonGroup6 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem

    Private Sub Rpt_Devloper_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Runs at Load, before Shown, so the window is already sizable and has both caption
        ' buttons when the designer and flyout appear.
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True 'show maximize button
        Me.MinimizeBox = True
    End Sub

    Private Sub Rpt_Devloper_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Reverses the AllowClose/AllowFloat lock set in Shown before the report is saved. If
            ' the view is not a TabbedView, TryCast gives Nothing, the DocumentProperties access
            ' throws, and the empty Catch lets closing continue.
            Dim documentManager1 As DevExpress.XtraBars.Docking2010.DocumentManager = ReportDesigner1.XtraTabbedMdiManager
            Dim tabMdiView As DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView = TryCast(documentManager1.View, DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView)
            Dim dp As DevExpress.XtraBars.Docking2010.Views.IBaseDocumentProperties = tabMdiView.DocumentProperties

            dp.AllowClose = True
            dp.AllowFloat = True

        Catch ex As Exception
        End Try
        Try
            ' Saving comes before the numeric command, so the command acts on a report that has
            ' already been written. FormClosing never sets e.Cancel, so the form still closes when
            ' the save fails.
            ReportDesigner1.ActiveDesignPanel.SaveReport()
            ReportDesigner1.ActiveDesignPanel.ExecCommand(CType(21, DevExpress.XtraReports.UserDesigner.ReportCommand))
        Catch ex As Exception
            ' When no report is open, ActiveDesignPanel is Nothing and the save throws. This check
            ' keeps that case silent, so only a failed save of an open report shows its message.
            If ReportDesigner1.ActiveDesignPanel IsNot Nothing Then
                MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    Public Sub New()
        InitializeComponent()

    End Sub
    Private Sub Rpt_Devloper_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Builds a message-box-style flyout with one OK command mapped to DialogResult.Yes. The
        ' returned result is not checked, and the report opens after the Show call returns.
        Dim f As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction()

        f.Caption = "Warning!"

        f.Description = "Brasatix Pos And Acounting Software Report Development tool is in development. it may be unstable, So use it be carefully"
        f.Commands.Add(New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With { _
                                                                                              .Text = "OK", _
                                                                                              .Result = DialogResult.Yes _
                                                                                              })
        Dim props As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties()
        props.ButtonSize = New System.Drawing.Size(100, 40)
        props.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
        DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me, f, props)

        ' Opens the report by a relative path that is resolved against the process's current
        ' directory. For example, a TheReportFileName of "Invoice" gives "Report\Invoice.repx".
        ' This runs in Shown, not in Load, so it happens after the window and flyout are visible.
        ReportDesigner1.OpenReport("Report\" + My.Forms.Startup.TheReportFileName + ".repx")


        ' Locks the opened report's tab so the user cannot close or float it, which keeps the
        ' single document inside this window. FormClosing sets both flags back to True, and a view
        ' that is not tabbed is skipped silently, the same way it is there.
        Try
            Dim documentManager1 As DevExpress.XtraBars.Docking2010.DocumentManager = ReportDesigner1.XtraTabbedMdiManager
            Dim tabMdiView As DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView = TryCast(documentManager1.View, DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView)
            Dim dp As DevExpress.XtraBars.Docking2010.Views.IBaseDocumentProperties = tabMdiView.DocumentProperties

            dp.AllowClose = False
            dp.AllowFloat = False

        Catch ex As Exception
        End Try

    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

    End Sub
End Class
