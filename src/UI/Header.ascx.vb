' Exposes the header's logo Image through the IHeader interface, so callers can reach it without
' depending on this class.
Imports System.Web.Profile


Namespace UI
	Public Class Header
		Inherits BaseApplicationUserControl
		Implements IHeader

		''' <summary>
		''' The Logo property only returns this field, which is Nothing until it is assigned outside
		''' this class.
		''' </summary>
		Protected _Logo As BaseClasses.Web.UI.WebControls.Image

		<System.ComponentModel.Category("Behavior"), _
		 System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
		 System.ComponentModel.Bindable(True), _
		 System.ComponentModel.DefaultValue(""), _
		 System.ComponentModel.NotifyParentProperty(True)> _
		Public ReadOnly Property Logo() As BaseClasses.Web.UI.WebControls.Image Implements IHeader.Logo
			Get
				Return _Logo
			End Get
		End Property

		' There are no user accessible properties above this line.

#Region "User Properties"

#End Region

	End Class
End Namespace
