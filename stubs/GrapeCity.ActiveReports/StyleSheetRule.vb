' Plain stand-in for the third-party section-report engine (a renderer) used by this program: a named report style, kept but not applied.
Namespace DDCssLib

    Public Class StyleSheetRule
        Public Sub New(ByVal strCss As String, ByVal strName As String, Optional ByVal strParent As String = Nothing)
        End Sub
    End Class

End Namespace
