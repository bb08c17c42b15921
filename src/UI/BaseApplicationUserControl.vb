' Empty application base for user controls, inheriting everything from BaseUserControl.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls


Namespace UI
Public Class BaseApplicationUserControl
    Inherits BaseClasses.Web.UI.BaseUserControl
End Class
End Namespace
