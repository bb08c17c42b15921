' Stand-in for the data-bound control framework that ZaldaLin is written on: script text for pages.
Imports System.Web

Namespace Web

    Public Class AspxTextWriter
        ''' <summary>The text as a JavaScript string literal.</summary>
        Public Shared Function CreateJScriptStringLiteral(ByVal text As String) As String
            Return "'" & HttpUtility.JavaScriptStringEncode(text) & "'"
        End Function

        Public Shared Function CreateJScriptBlock(ByVal script As String) As String
            Return "<script type=""text/javascript"">" & Environment.NewLine & script & Environment.NewLine & "</script>"
        End Function
    End Class

End Namespace
