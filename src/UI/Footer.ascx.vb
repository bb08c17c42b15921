Imports System.Web.Profile
Imports BaseClasses.Web.UI.WebControls

Namespace UI
	Public Class Footer
		Inherits BaseApplicationUserControl
		Implements IFooter

		''' <summary>
		''' Protected, so the class generated from the markup can assign the control with this ID.
		''' </summary>
		Protected _Copyright As BaseClasses.Web.UI.WebControls.Literal

		<System.ComponentModel.NotifyParentProperty(True), _
		 System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
		 System.ComponentModel.Bindable(True), _
		 System.ComponentModel.DefaultValue(""), _
		 System.ComponentModel.Category("Behavior")> _
		Public ReadOnly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal Implements IFooter.Copyright
			Get
				Return _Copyright
			End Get
		End Property

		' There are no user accessible properties below this line.

#Region "User Properties"

#End Region

	End Class
End Namespace
