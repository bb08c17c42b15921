Option Strict On
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZaldaLin.Business

Namespace UI
	
''' <summary>
''' The BaseApplicationTableControl implements any functionality that is common across the
''' TableControls in this application.
''' </summary>
''' <remarks>
''' </remarks>
Public Class BaseApplicationTableControl
    Inherits BaseClasses.Web.UI.WebControls.TableControl

End Class

End Namespace
