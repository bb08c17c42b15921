' Declares a record control whose constructor runs an event hook-up step. That step is empty here,
' so building the control adds nothing beyond the base control's setup.
#Region " Option Strict "

Option Strict On
Option Explicit On

#End Region


#Region " Imports "

Imports System
Imports System.Web.UI
Imports BaseClasses.Data
Imports ZaldaLin.Business
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls

#End Region


Namespace UI.Controls.ShowPropertyGarageTypePage 

#Region " PropertyGarageTypeRecordControl Class "

'''<summary>
'''Contains the presentation logic for the PropertyGarageTypeRecordControl control. This control displays a record of the property garage type table.
'''</summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:PropertyGarageTypeRecordControl runat=server></{0}:PropertyGarageTypeRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Partial Public Class PropertyGarageTypeRecordControl
    Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' Runs during construction, before any page event reaches the control, so handlers wired
        ''' in AddSpecialEventHookUps are in place from the start.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Public, so anything wired here would attach again on each extra outside call.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub
#Region "Skin Object property Accessors"

        
#End Region

End Class

#End Region


End Namespace
