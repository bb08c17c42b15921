' Exposes a header's logo image through a read-only contract.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Public Interface IHeader

	Readonly Property Logo() As BaseClasses.Web.UI.WebControls.Image

End Interface
End Namespace
