' Exposes a themed button's single link button through a read-only contract.
Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Namespace UI
Public Interface IThemeButton

	Readonly Property [Button]() As BaseClasses.Web.UI.WebControls.LinkButton

End Interface
End Namespace
