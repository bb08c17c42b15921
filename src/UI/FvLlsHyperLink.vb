Imports System.Web
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

Namespace UI
	''' <summary>
	''' The link beside a foreign key's drop-down: it opens the large list selector on the table, key
	''' and display columns that the drop-down's column points at, to set the drop-down's value.
	''' </summary>
	Public Class FvLlsHyperLink
		Inherits BaseClasses.Web.UI.WebControls.HyperLink

		''' <summary>The ID of the drop-down this link sets.</summary>
		Public Property ControlToUpdate As String

		Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
			MyBase.OnPreRender(e)
			Dim target As FieldValueDropDown = CType(NamingContainer.FindControl(ControlToUpdate), FieldValueDropDown)
			Dim column As BaseColumn = target.Column
			Dim url As String = ResolveUrl("~/UI/LargeListSelector.aspx") & "?Table=" & HttpUtility.UrlEncode(column.ForeignKeyTable) & _
				"&Field=" & HttpUtility.UrlEncode(column.ForeignKeyColumn) & "&DisplayField=" & HttpUtility.UrlEncode(column.ForeignKeyDisplayColumn) & _
				"&Target=" & HttpUtility.UrlEncode(target.ClientID)
			NavigateUrl = "javascript:void window.open('" & url & "', 'LargeListSelector', 'width=500,height=600,scrollbars=yes,resizable=yes')"
		End Sub
	End Class
End Namespace
