Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Public Interface IFooter

	Readonly Property Copyright() As BaseClasses.Web.UI.WebControls.Literal

End Interface
End Namespace
