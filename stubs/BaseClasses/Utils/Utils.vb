' Stand-in for the data-bound control framework that ZaldaLin is written on: helpers for controls,
' strings, URLs and signing in.
Imports System.Globalization
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI

Namespace Utils

    Public Class MiscUtils
        ''' <summary>The first control under root, depth first, whose ID is id; or Nothing.</summary>
        Public Shared Function FindControlRecursively(ByVal root As Control, ByVal id As String) As Control
            For Each child As Control In root.Controls
                If String.Equals(child.ID, id, StringComparison.OrdinalIgnoreCase) Then Return child
                Dim found As Control = FindControlRecursively(child, id)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ''' <summary>The controls of type T under root, not looking inside controls of type TStop.</summary>
        Public Shared Function FindControls(Of T As Class, TStop As Class)(ByVal root As Control) As List(Of T)
            Dim found As New List(Of T)
            For Each child As Control In root.Controls
                If TypeOf child Is T Then found.Add(TryCast(child, T))
                If Not TypeOf child Is TStop Then found.AddRange(FindControls(Of T, TStop)(child))
            Next
            Return found
        End Function

        ''' <summary>The nearest ancestor of the control that is a T, or Nothing.</summary>
        Public Shared Function FindAncestor(Of T As Class)(ByVal c As Control) As T
            c = c.Parent
            While c IsNot Nothing AndAlso Not TypeOf c Is T
                c = c.Parent
            End While
            Return TryCast(c, T)
        End Function

        ''' <summary>The record controls that are the rows of a table control.</summary>
        Public Shared Function GetChildRecordComponents(ByVal table As Control) As IRecordComponent()
            Return FindControls(Of Web.UI.WebControls.RecordControl, Web.UI.WebControls.RecordControl)(table).ToArray()
        End Function
    End Class

    Public Class StringUtils
        Public Shared Function InvariantUCase(ByVal s As String) As String
            Return If(s, "").ToUpperInvariant()
        End Function

        Public Shared Function InvariantLCase(ByVal s As String) As String
            Return If(s, "").ToLowerInvariant()
        End Function
    End Class

    Public Class NetUtils
        ''' <summary>A parameter of the page's URL; a required one that is missing is an error.</summary>
        Public Shared Function GetUrlParam(ByVal page As Page, ByVal name As String, ByVal required As Boolean) As String
            Dim value As String = page.Request.QueryString(name)
            If required AndAlso String.IsNullOrEmpty(value) Then Throw New HttpException(400, "The URL parameter " & name & " is missing.")
            Return value
        End Function
    End Class

    Public Class SystemUtils
        ''' <summary>
        ''' Signs the user in when the name and password match the credentials of the forms
        ''' authentication settings; otherwise says why in message.
        ''' </summary>
        Public Shared Function SetLoginInfo(ByVal userName As String, ByVal password As String, ByRef message As String) As Boolean
#Disable Warning BC40000
            If Not FormsAuthentication.Authenticate(userName, password) Then
#Enable Warning BC40000
                message = "The user name or password is not valid."
                Return False
            End If
            FormsAuthentication.SetAuthCookie(userName, False)
            Return True
        End Function

        ''' <summary>When set, the transaction of this request is rolled back instead of committed.</summary>
        Public Shared Property shouldRollBackTransaction() As Boolean
            Get
                Return HttpContext.Current IsNot Nothing AndAlso True.Equals(HttpContext.Current.Items("shouldRollBackTransaction"))
            End Get
            Set(ByVal value As Boolean)
                HttpContext.Current.Items("shouldRollBackTransaction") = value
            End Set
        End Property
    End Class

End Namespace
