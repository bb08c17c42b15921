Imports Microsoft.VisualBasic
Imports System
Imports System.Text
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.SessionState
Imports BaseClasses
Imports BaseClasses.Web
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls

#Region "Section 1: Do NOT change this section."

Namespace UI

  Public Class LargeListSelector
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected StartsWithCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected StartsWithTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
    Protected SearchTextBoxCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected SearchTextBoxTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
    Protected SearchButtonCtl As ThemeButton
    Protected Pagination As Pagination
    Protected ItemsTableRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ItemsTable As ZaldaLin.UI.Controls.LargeListSelector.ItemsTable
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
      AddHandler MyBase.Init, AddressOf MyBaseEventHookups_Safe
      AddHandler MyBase.Init, AddressOf Page_Init_ValidateUrlParams
      AddHandler MyBase.Load, AddressOf Page_Load_RegisterAutoCloseScript
    End Sub

#End Region

#Region "Event Handlers"

    Protected Overridable Sub MyBaseEventHookups_Safe(ByVal sender As Object, ByVal e As System.EventArgs)

      ' wire events so that they are dispatched through EventBroker
      ' event dispatching enables events to be sent to ancestor controls 
      ' and event consumers (controls that implement IEventConsumer)
      ' Only non-bubbled event are dispatched to the Event Consumer.
      BaseClasses.ApplicationEventArgs.RegisterEventConsumer(Me.ItemsTable, Me.StartsWithCtl, False)
      BaseClasses.ApplicationEventArgs.RegisterEventConsumer(Me.ItemsTable, Me.SearchTextBoxCtl, False)

    End Sub

    Private Sub Page_Init_ValidateUrlParams(ByVal sender As Object, ByVal e As System.EventArgs)

      Dim tableName As String = NetUtils.GetUrlParam(Me, "Table", True)
      Dim fieldName As String = NetUtils.GetUrlParam(Me, "Field", True)
      Dim displayFieldName As String = NetUtils.GetUrlParam(Me, "DisplayField", True)
      Dim targetName As String = NetUtils.GetUrlParam(Me, "Target", True)
      If tableName Is Nothing OrElse fieldName Is Nothing OrElse _
          displayFieldName Is Nothing OrElse targetName Is Nothing OrElse _
          tableName.Length < 1 OrElse fieldName.Length < 1 OrElse _
          displayFieldName.Length < 1 OrElse targetName.Length < 1 Then
      End If
    End Sub

#End Region

#Region "Helper Properties"

    Protected ReadOnly Property TableName() As String
      Get
        Return Me.Request.Params("Table")
      End Get
    End Property
    Protected ReadOnly Property FieldName() As String
      Get
        Return Me.Request.Params("Field")
      End Get
    End Property
    Protected ReadOnly Property DisplayFieldName() As String
      Get
        Return Me.Request.Params("DisplayField")
      End Get
    End Property
    Protected ReadOnly Property TargetName() As String
      Get
        Return Me.Request.Params("Target")
      End Get
    End Property


    Protected Overloads Function GetTable() As BaseTable
      Dim tableClassName As String = Me.TableName
      Try
        Return BaseTable.CreateInstance(tableClassName)
      Catch When tableClassName IsNot Nothing
        ' The standard table class name failed, so the table name may not be a valid
        ' identifier. In that case, we will try to construct a different table class
        ' name with a prefix.
        tableClassName = String.Format("{0}.{1}Access,{2}", "MyApp9", tableClassName.Replace(" ", "_"), "MyApp9")
        Return BaseTable.CreateInstance(tableClassName)
      End Try
    End Function

    ' Returns the fields to be searched.

    Protected Function GetSearchFields() As String
      Return DisplayFieldName
    End Function

    Public Sub SelectRecord(ByVal r As BaseClasses.IRecord)
      Dim table As BaseClasses.Data.TableDefinition = r.TableAccess.TableDefinition
      Dim fieldColumn As BaseClasses.Data.BaseColumn = table.ColumnList.GetByAnyName(Me.FieldName)
      Dim displayFieldColumn As BaseClasses.Data.BaseColumn = table.ColumnList.GetByAnyName(Me.DisplayFieldName)
      Dim value As String = r.GetString(fieldColumn)
      Dim displayValue As String = displayFieldColumn.ToDisplayString(r.GetValue(displayFieldColumn))
      Me.RegisterSelectValueScript(value, displayValue)
    End Sub 'SelectRecord

    Private Sub RegisterSelectValueScript(ByVal value As String, ByVal text As String)
      Dim javaScriptText As String = "updateTarget(" + AspxTextWriter.CreateJScriptStringLiteral(value) + ", " + AspxTextWriter.CreateJScriptStringLiteral(text) + ");"
      Dim scriptBlock As String = AspxTextWriter.CreateJScriptBlock(javaScriptText)
      Me.ClientScript.RegisterStartupScript(GetType(String), "SelectValueScript", scriptBlock)
    End Sub 'RegisterSelectValueScript


#End Region

#Region "Utility Properties and Methods"

    Public Overrides Function GetTable(ByVal requester As BaseClasses.IRecordComponent) As BaseTable

      ' Return the TableAccess object for LargeListSelector
      Return Me.GetTable()

    End Function 'GetTable

    ' Since this is an aspx page that is not based on a DUI page definition from
    ' the Diablo UI Designer, and so doesn't redirect in response to URL input,
    ' it should not display itself as a destination page or as a menu item.
    Protected Overrides Sub UpdateSessionNavigationHistory()
    End Sub

    Private Sub Page_Load_RegisterAutoCloseScript(ByVal sender As Object, ByVal e As System.EventArgs)
      Me.RegisterAutoCloseScript()
    End Sub

    ' This (client)script will close the window if opener window is closed.
    ' 1. This script supports only IE browser above major version 5.
    ' 2. The current window may not close if if 'opener' window is closed due 
    '    to the security specification of IE.
    '    No warning will be given on Browser below version 6.
    Private Sub RegisterAutoCloseScript()
      If BaseClasses.Utils.StringUtils.InvariantUCase(Me.Request.Browser.Browser).IndexOf("IE") < 0 Then
        Return
      End If
      If Me.Request.Browser.MajorVersion < 5 Then
        Return
      End If

      Dim onParentUnLoadScriptLines As String = "function onParentUnload() { window.close(); }" & vbCrLf & "if (window.opener && !window.opener.closed) { window.opener.attachEvent('onunload', onParentUnload);}"
      Dim scriptBlock As String = AspxTextWriter.CreateJScriptBlock(onParentUnLoadScriptLines)
      Me.ClientScript.RegisterClientScriptBlock(GetType(String), "AutoCloseScript", scriptBlock)
    End Sub
#End Region

    Private Function GetRecordComponent(ByVal c As Control) As BaseClasses.IRecordComponent
      While Not c Is Nothing
        If TypeOf c Is BaseClasses.IRecordComponent Then
          Return CType(c, BaseClasses.IRecordComponent)
        End If
        c = c.Parent
      End While
      Return Nothing
    End Function

#Region "SenderButton Control Event Handlers"

    Protected Overridable Sub SenderButton_ApplicationEvent(ByVal args As BaseClasses.ApplicationEventArgs)
      Select Case BaseClasses.Utils.StringUtils.InvariantLCase(args.CustomEventName)
        Case "selectvalue"
          'Determine the record that is being displayed on a button.
          Dim eventSource As System.Web.UI.Control = args.EventSource
          ' Find the record component that contains the button and get its record.
          Dim ris As BaseClasses.IRecordComponent = GetRecordComponent(eventSource)
          Dim r As IRecord = CType(ris, BaseClasses.IRecordSource).GetRecordData(False)
    
          Me.SelectRecord(r)
      End Select
    End Sub 'SenderButton_ApplicationEvent

#End Region

  End Class

End Namespace
