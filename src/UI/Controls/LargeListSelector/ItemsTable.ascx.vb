' Code-behind for a paged item list with a search button, in which each row has a select link
' button and a text label. ItemsTable is the container and ItemsTableRecordControl is one row.
' Every property looks up its child control by ID on each access and casts it, so the IDs must
' match the markup.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System
Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region
  
Namespace UI.Controls.LargeListSelector

#Region "Section 1: Do not modify this section."

<System.Web.UI.ToolboxData("<{0}:ItemsTableRecordControl runat=server></{0}:ItemsTableRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ItemsTableRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Calls the empty AddSpecialEventHookUps once at construction, before the row is attached to a
    ''' page.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property SelectButtonCtl() As BaseClasses.Web.UI.WebControls.LinkButton
        Get
            ' Searches the row again on each access. A control under this ID that is not a
            ' LinkButton makes the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SelectButtonCtl"), BaseClasses.Web.UI.WebControls.LinkButton)
        End Get
    End Property

    Public ReadOnly Property ItemTextCtl() As BaseClasses.Web.UI.WebControls.FieldValueLabel
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ItemTextCtl"), BaseClasses.Web.UI.WebControls.FieldValueLabel)
        End Get
    End Property

End Class

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ItemsTable runat=server></{0}:ItemsTable>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ItemsTable
    Inherits BaseApplicationTableControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property SearchButtonCtl() As IThemeButton
        Get
            ' Typed by interface, so any IThemeButton may carry this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SearchButtonCtl"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property Pagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), IPagination)
        End Get
    End Property

End Class

#End Region

End Namespace
