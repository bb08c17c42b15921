Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.Business

Namespace UI.Controls.ShowPropertyTaskTablePage

''' <summary>
''' This control lists PropertyTask rows. Each row is a PropertyTaskTableControlRecordControl, and
''' the helpers below cast to that type.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:PropertyTaskTableControl runat=server></{0}:PropertyTaskTableControl>")> _
Public Class PropertyTaskTableControl
	Inherits ZaldaLin.UI.BaseApplicationTableControl

	Public Sub New()
		Me.AddSpecialEventHookUps()
	End Sub

	Public Sub AddSpecialEventHookUps()
	End Sub

	#Region "Controls"

	Public ReadOnly Property PropertyTaskTableIcon() As BaseClasses.Web.UI.WebControls.Image
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskTableIcon"), BaseClasses.Web.UI.WebControls.Image)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskSearchButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskSearchButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property IdFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property IdFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
		End Get
	End Property

	Public ReadOnly Property TaskDescriptionFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
		End Get
	End Property

	Public ReadOnly Property TaskDescriptionFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskNewButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskNewButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskEditButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskEditButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskDeleteButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskDeleteButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskExportButton() As IThemeButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskExportButton"), IThemeButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskPagination() As IPagination
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskPagination"), IPagination)
		End Get
	End Property

	Public ReadOnly Property IdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
		End Get
	End Property

	#End Region

	#Region "Helper Functions"

	Public Function GetSelectedRecord(ByVal readWrite As Boolean) As PropertyTaskRecord
		Dim recCtl As PropertyTaskTableControlRecordControl = Me.GetSelectedRecordControl()
		If recCtl Is Nothing Then
			Return Nothing
		End If
		Return recCtl.GetRecord(readWrite)
	End Function

	Public Function GetSelectedRecordControl() As PropertyTaskTableControlRecordControl
		Return CType(Me.GetSelectedRecordComponent(), PropertyTaskTableControlRecordControl)
	End Function

	Public Function GetRecordControls() As PropertyTaskTableControlRecordControl()
		Return BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me).Cast(Of PropertyTaskTableControlRecordControl)().ToArray()
	End Function

	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

	#End Region

End Class

''' <summary>
''' One task row of the table.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:PropertyTaskTableControlRecordControl runat=server></{0}:PropertyTaskTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class PropertyTaskTableControlRecordControl
	Inherits ZaldaLin.UI.BaseApplicationRecordControl

	Public Sub New()
		Me.AddSpecialEventHookUps()
	End Sub

	Public Sub AddSpecialEventHookUps()
	End Sub

	#Region "Controls"

	Public ReadOnly Property PropertyTaskRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property PropertyTaskRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
		End Get
	End Property

	Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	#End Region

	#Region "Helper Functions"

	Public Function GetRecord(ByVal readWrite As Boolean) As PropertyTaskRecord
		Return CType(Me.GetRecordData(readWrite), PropertyTaskRecord)
	End Function

	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

	#End Region

End Class

End Namespace
