' Stand-in for DevExpress.XtraTab (not available here): a Windows Forms tab control and its pages.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
        Public ReadOnly Property HeaderDisabled As New AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject()
        Public ReadOnly Property PageClient As New AppearanceObject()
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            MyBase.New(text)
        End Sub
        ''' <summary>
        ''' PageVisible is only stored in this stub: setting it to False leaves the tab showing,
        ''' whereas in DevExpress it hides the page's tab.
        ''' </summary>
        Public Property PageVisible As Boolean = True
        Public Property ShowCloseButton As DefaultBoolean
        Public Property Image As Image
        Public Shadows ReadOnly Property Appearance As New PageAppearance()
        Public ReadOnly Property ImageOptions As New DevExpress.XtraBars.BarItemImageOptions()
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prev As XtraTabPage, page As XtraTabPage)
            PrevPage = prev
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _prev As XtraTabPage
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim cur = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_prev, cur))
            _prev = cur
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
