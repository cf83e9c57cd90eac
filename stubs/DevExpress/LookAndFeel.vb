' Stand-in for DevExpress.LookAndFeel, DevExpress.Skins and DevExpress.UserSkins (not available here): skin settings kept as plain values.
Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        WindowsXP
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property SkinName As String = ""
        Public Property SkinMaskColor As Color
        Public Property SkinMaskColor2 As Color
        Public ReadOnly Property ActiveSkinName As String
            Get
                Return SkinName
            End Get
        End Property
        Public Event StyleChanged As EventHandler
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName : Style = LookAndFeelStyle.Skin
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' The palette name is ignored here; in DevExpress this overload also applies that named
        ''' palette of the skin.
        ''' </summary>
        Public Sub SetSkinStyle(skinName As String, paletteName As String)
            SetSkinStyle(skinName)
        End Sub
        Public Sub SetSkinStyle(skin As Object)
            SetSkinStyle(Convert.ToString(skin))
        End Sub
        Public Sub SetFlatStyle()
            Style = LookAndFeelStyle.Flat
        End Sub
        Public Sub SetDefaultStyle()
            Style = LookAndFeelStyle.Skin
        End Sub
        Public Sub Assign(source As UserLookAndFeel)
            If source Is Nothing Then Return
            Style = source.Style : SkinName = source.SkinName : UseDefaultLookAndFeel = source.UseDefaultLookAndFeel
        End Sub
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
        Public Property EnableBonusSkins As Boolean
    End Class
End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager()
        ''' <summary>
        ''' These switches are empty and change nothing here; in DevExpress they turn skinned title
        ''' bars for XtraForm windows on or off.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
        Public Shared Sub EnableMdiFormSkins()
        End Sub
        Public Shared Sub DisableFormSkins()
        End Sub
        Public Sub RegisterAssembly(asm As Reflection.Assembly)
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace
