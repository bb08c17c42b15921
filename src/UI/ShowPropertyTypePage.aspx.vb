#Region "Imports statements"

' You may need to add additional Imports statements here.
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZaldaLin.BusinessLogicLayer

#End Region


Namespace UI

''' <summary>
''' Code-behind class for the ShowPropertyType page.
''' </summary>
Partial Public Class ShowPropertyTypePage
    Inherits BaseApplicationPage

    Public Sub New()

        ' This runs at construction, before the control tree exists, so page controls are still
        ' Nothing.
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()

    End Sub

End Class
End Namespace
