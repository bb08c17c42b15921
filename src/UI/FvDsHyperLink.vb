Namespace UI
	''' <summary>
	''' The link beside a date box: it opens the browser's date picker and puts the chosen date into
	''' the box as month/day/year.
	''' </summary>
	Public Class FvDsHyperLink
		Inherits BaseClasses.Web.UI.WebControls.HyperLink

		''' <summary>The ID of the text box this link fills.</summary>
		Public Property ControlToUpdate As String

		Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
			MyBase.OnPreRender(e)
			Dim box As String = NamingContainer.FindControl(ControlToUpdate).ClientID
			NavigateUrl = "#"
			Attributes("onclick") = "var d=document.createElement('input');d.type='date';this.parentNode.insertBefore(d,this.nextSibling);" & _
				"d.onchange=function(){var p=d.value.split('-');if(p.length==3){document.getElementById('" & box & "').value=(+p[1])+'/'+(+p[2])+'/'+p[0];}d.parentNode.removeChild(d);};" & _
				"if(d.showPicker){d.showPicker();}return false;"
		End Sub
	End Class
End Namespace
