' Stand-in for DevExpress.XtraSpellChecker (not available here): a spell checker component whose settings
' are kept; no dictionary is served, so it reports no errors.
Namespace DevExpress.XtraSpellChecker
    Public Enum SpellCheckMode
        OnDemand
        AsYouType
    End Enum

    Public Class OptionsSpelling
        Public Property IgnoreEmails As DevExpress.Utils.DefaultBoolean
        Public Property IgnoreUri As DevExpress.Utils.DefaultBoolean
        Public Property IgnoreUpperCaseWords As DevExpress.Utils.DefaultBoolean
        Public Property IgnoreMixedCaseWords As DevExpress.Utils.DefaultBoolean
        Public Property IgnoreWordsWithNumbers As DevExpress.Utils.DefaultBoolean
        Public Property IgnoreRepeatedWords As DevExpress.Utils.DefaultBoolean
        Public Property IgnoreMarkupTags As DevExpress.Utils.DefaultBoolean
        Public Property CheckSelectedTextFirst As Boolean
    End Class

    Public Class SpellChecker
        Inherits Component
        Public Property SpellCheckMode As SpellCheckMode
        Public Property Culture As Globalization.CultureInfo
        Public Property ParentContainer As Control
        Public Property OptionsSpelling As New OptionsSpelling
        Public Property CheckAsYouTypeOptions As Object
        Public ReadOnly Property Dictionaries As New List(Of Object)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        ''' <summary>
        ''' Check does nothing in this stub, unlike DevExpress, whose Check examines the control's
        ''' text and shows its spelling dialog when it finds errors.
        ''' </summary>
        Public Sub Check(editControl As Control)
        End Sub
        Public Sub CheckContainer()
        End Sub
        Public Sub SetSpellCheckerOptions(editor As Control, options As OptionsSpelling)
        End Sub
        Public Sub SetShowSpellCheckMenu(editor As Control, value As Boolean)
        End Sub
    End Class
End Namespace
