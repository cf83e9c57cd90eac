' Stand-in for DevExpress.XtraSplashScreen and DevExpress.XtraWaitForm (not available here): splash and wait windows as plain forms.
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits Component
        Private Shared _form As Form
        Public Sub New()
        End Sub
        Public Sub New(parent As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
        End Sub
        Public Property ClosingDelay As Integer
        ''' <summary>
        ''' Default always gives Nothing in this stub, unlike DevExpress, which gives the manager
        ''' behind the currently shown splash or wait form.
        ''' </summary>
        Public Shared ReadOnly Property [Default] As SplashScreenManager
            Get
                Return Nothing
            End Get
        End Property
        Public Shared ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property

        Private Shared Sub Present(f As Form)
            CloseForm()
            _form = f
            f.StartPosition = FormStartPosition.CenterScreen
            f.ShowInTaskbar = False
            f.TopMost = True
            ' A wait form shown over a form goes with it (a dialog that closes right after its save).
            Dim owner = If(Form.ActiveForm, Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible))
            If TypeOf f Is DevExpress.XtraWaitForm.WaitForm AndAlso owner IsNot Nothing AndAlso owner IsNot f Then
                AddHandler owner.FormClosed, Sub() If _form Is f Then CloseForm()
            End If
            f.Show()
            f.Refresh()
        End Sub

        ' Shows an image in a borderless window until CloseForm.
        Public Shared Sub ShowImage(image As Image)
            Dim f As New Form() With {.FormBorderStyle = FormBorderStyle.None, .ClientSize = image.Size, .BackgroundImage = image, .BackgroundImageLayout = ImageLayout.Stretch}
            Present(f)
        End Sub
        ''' <summary>
        ''' The fade flags are ignored in this stub, so the window appears and closes at once,
        ''' unlike DevExpress, which can fade it in and out.
        ''' </summary>
        Public Shared Sub ShowImage(image As Image, useFadeIn As Boolean)
            ShowImage(image)
        End Sub
        Public Shared Sub ShowImage(image As Image, useFadeIn As Boolean, useFadeOut As Boolean)
            ShowImage(image)
        End Sub

        ' Shows a form of the given type (a WaitForm or a splash form) until CloseForm.
        Public Shared Sub ShowForm(type As Type)
            ' Called from a worker thread, the form is made on the thread that runs the windows.
            Dim ui = Application.OpenForms.Cast(Of Form)().FirstOrDefault()
            If ui IsNot Nothing AndAlso ui.InvokeRequired Then
                ui.Invoke(New MethodInvoker(Sub() ShowForm(type)))
                Return
            End If
            Present(CType(Activator.CreateInstance(type), Form))
        End Sub
        Public Shared Sub ShowForm(parent As Form, type As Type)
            ShowForm(type)
        End Sub
        Public Shared Sub ShowForm(parent As Form, type As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            ShowForm(type)
        End Sub
        ''' <summary>
        ''' The parent and throwIfOpened are ignored in this stub, so a form already shown is closed
        ''' and replaced with no exception, and the new form centers on the screen rather than on
        ''' the parent as in DevExpress.
        ''' </summary>
        Public Shared Sub ShowForm(parent As Form, type As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwIfOpened As Boolean)
            ShowForm(type)
        End Sub
        Public Shared Sub ShowWaitForm()
            ShowForm(GetType(DevExpress.XtraWaitForm.DemoWaitForm))
        End Sub

        Public Shared Sub CloseForm()
            Dim f = _form
            _form = Nothing
            If f IsNot Nothing AndAlso Not f.IsDisposed Then
                If f.InvokeRequired Then
                    f.BeginInvoke(New MethodInvoker(Sub()
                                                        f.Close()
                                                        f.Dispose()
                                                    End Sub))
                    Return
                End If
                f.Close()
                f.Dispose()
            End If
        End Sub
        Public Shared Sub CloseForm(throwIfNotOpened As Boolean)
            CloseForm()
        End Sub
        ''' <summary>
        ''' The throwIfNotOpened, delay and parent arguments are ignored in this stub, so the form
        ''' always closes at once with no exception, unlike DevExpress.
        ''' </summary>
        Public Shared Sub CloseForm(throwIfNotOpened As Boolean, delay As Integer, parent As Form)
            CloseForm()
        End Sub
        Public Sub CloseWaitForm()
            CloseForm()
        End Sub
        Public Sub SetWaitFormCaption(caption As String)
            Dim w = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If w IsNot Nothing Then w.SetCaption(caption)
        End Sub
        Public Sub SetWaitFormDescription(description As String)
            Dim w = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If w IsNot Nothing Then w.SetDescription(description)
        End Sub
    End Class

    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    Public Enum WaitAnimationType
        [Default]
        Line
        Ring
        Bar
        Image
    End Enum

    ' A caption, a description and a moving bar.
    Public Class ProgressPanel
        Inherits Panel
        Private ReadOnly _caption As New Label() With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = System.Drawing.ContentAlignment.MiddleLeft}
        Private ReadOnly _description As New Label() With {.Dock = DockStyle.Top, .Height = 18, .TextAlign = System.Drawing.ContentAlignment.MiddleLeft}
        Private ReadOnly _bar As New ProgressBar() With {.Dock = DockStyle.Bottom, .Height = 10, .Style = ProgressBarStyle.Marquee}
        Public Sub New()
            Controls.Add(_bar) : Controls.Add(_description) : Controls.Add(_caption)
            _caption.Text = "Please Wait" : _description.Text = "Loading ..."
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.XtraEditors.ControlAppearance
        Public ReadOnly Property AppearanceCaption As New DevExpress.XtraEditors.ControlAppearance
        Public ReadOnly Property AppearanceDescription As New DevExpress.XtraEditors.ControlAppearance
        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property
        Public Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value
            End Set
        End Property
        Public Property ShowCaption As Boolean
            Get
                Return _caption.Visible
            End Get
            Set(value As Boolean)
                _caption.Visible = value
            End Set
        End Property
        Public Property ShowDescription As Boolean
            Get
                Return _description.Visible
            End Get
            Set(value As Boolean)
                _description.Visible = value
            End Set
        End Property
        ''' <summary>
        ''' The animation settings from here on are only stored in this stub, and the panel always
        ''' shows a marquee bar, unlike DevExpress, which draws the chosen animation with them.
        ''' </summary>
        Public Property WaitAnimationType As WaitAnimationType
        Public Property AnimationSpeed As Single
        Public Property AnimationToTextDistance As Integer
        Public Property LineAnimationElementHeight As Integer
        Public Property BarAnimationElementThickness As Integer
        Public Property ImageHorzOffset As Integer
        Public Property ContentAlignment As HorizontalAlignment
        Public Property FrameCount As Integer
        Public Property FrameInterval As Integer
        Public Property AutoWidth As Boolean
    End Class

    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Overridable Sub SetCaption(caption As String)
        End Sub
        Public Overridable Sub SetDescription(description As String)
        End Sub
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

    Public Class DemoWaitForm
        Inherits WaitForm
        Private ReadOnly _panel As New ProgressPanel() With {.Dock = DockStyle.Fill}
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            ClientSize = New Size(246, 66)
            Controls.Add(_panel)
        End Sub
        Public Overrides Sub SetCaption(caption As String)
            _panel.Caption = caption
        End Sub
        Public Overrides Sub SetDescription(description As String)
            _panel.Description = description
        End Sub
    End Class
End Namespace
