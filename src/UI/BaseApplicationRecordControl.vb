Option Strict On
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZaldaLin.Business

Namespace UI

''' <summary>
''' The BaseApplicationRecordControl implements any functionality that is common across the
''' RecordControls in this application.
''' </summary>
''' <remarks>
''' </remarks>
Public Class BaseApplicationRecordControl
    Inherits BaseClasses.Web.UI.WebControls.RecordControl

End Class

End Namespace
