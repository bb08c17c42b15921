' Two page-specific record controls for a property task record: one in the add page namespace and
' one in the show page namespace. Each exposes the child controls of its markup as typed
' properties and returns its bound record as a PropertyTaskRecord. The add variant pairs the Id1,
' TaskDescription and Date1 inputs with labels, validators and link controls. The show variant
' exposes the same IDs as read-only FieldValueLiteral controls. Every property finds its control
' by ID through FindControlRecursively on each call, so nothing is cached and markup IDs must
' match the strings used here.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports ZaldaLin.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI

#End Region

  
Namespace UI.Controls.AddPropertyTaskPage

#Region "Class PropertyTaskRecordControl"

'
' Add your own properties and methods to this class.
'
<System.Web.UI.ToolboxData("<{0}:PropertyTaskRecordControl runat=server></{0}:PropertyTaskRecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class PropertyTaskRecordControl
 Inherits BaseApplicationRecordControl
    
    ''' <summary>
    ''' The constructor runs before the control is added to a page, so any hookup placed in
    ''' AddSpecialEventHookUps cannot rely on Page or on child controls being present yet.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Empty hook that the constructor always calls, so code added here runs once per instance at
    ''' construction time.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Each property in this class uses the same pattern: it searches this control's subtree for
    ''' the given ID and casts the result. A lookup that yields Nothing passes through the cast as
    ''' Nothing. A control of another type raises InvalidCastException.
    ''' </summary>
    Public ReadOnly Property PropertyTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Option Strict On forbids implicit narrowing, which is why the search result is
            ' converted explicitly with CType.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property PropertyTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' On the add page, Id1 is an editable drop-down. Its five companion controls below share the
    ''' "Id1" prefix, so renaming the markup ID means renaming every one of these lookup strings
    ''' too.
    ''' </summary>
    Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
        End Get
    End Property

    ''' <summary>
    ''' The required, field value, record custom and plain custom validators are each found
    ''' separately. Code that enables or disables validation for a field must touch every one of
    ''' them.
    ''' </summary>
    Public ReadOnly Property Id1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property Id1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Id1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Id1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' This property returns a FvLlsHyperLink, a type resolved through the imported project
    ''' namespaces rather than BaseClasses, so the cast depends on the markup using that exact
    ''' control class.
    ''' </summary>
    Public ReadOnly Property Id1FvLlsHyperLink() As FvLlsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1FvLlsHyperLink"), FvLlsHyperLink)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' TaskDescription is a free-text box. Unlike Id1, it is guarded by a max-length validator in
    ''' addition to the required and value validators.
    ''' </summary>
    Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Date1 is a plain FieldValueTextBox, so any date checking comes from its validators rather
    ''' than from the control type. A max-length validator caps the typed text just as it does for
    ''' TaskDescription.
    ''' </summary>
    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property Date1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property Date1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property Date1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property Date1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property Date1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' A FvDsHyperLink attached to the Date1 field. As with the Id1 link, the cast ties this
    ''' property to that specific markup control class.
    ''' </summary>
    Public ReadOnly Property Date1FvDsHyperLink() As FvDsHyperLink
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1FvDsHyperLink"), FvDsHyperLink)
        End Get
    End Property

    ''' <summary>
    ''' Wraps the base GetRecordData, passing readWrite through unchanged, and narrows the generic
    ''' IRecord to this table's record type for callers on this page.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As PropertyTaskRecord
            Dim rec As IRecord = GetRecordData(readWrite)
            ' A missing record is returned as Nothing, so callers must check before reading
            ' fields.
            If rec Is Nothing Then
                return Nothing
            ELse
                ' If the base hands back an IRecord of another type, this cast throws instead of
                ' returning Nothing.
                Return CType(rec, PropertyTaskRecord)
            End If
    End Function
    
    ''' <summary>
    ''' Shadows hides the base Page with a BasePage-typed one. Code holding this control through a
    ''' base-class reference gets the base property, not this one. The cast throws if the hosting
    ''' page is not a BasePage and yields Nothing before the control is on a page.
    ''' </summary>
    Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
End Class

#End Region

End Namespace

Namespace UI.Controls.ShowPropertyTaskPage

#Region "Class PropertyTaskRecordControl"

'
' Add your own properties and methods to this class.
'
<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:PropertyTaskRecordControl runat=server></{0}:PropertyTaskRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class PropertyTaskRecordControl
 Inherits BaseApplicationRecordControl
    
    ''' <summary>
    ''' The show page variant is constructed the same way as the add page variant, so the same
    ''' constructor-time limits apply to its hookups.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Empty, like its add page counterpart. Anything placed here runs during construction.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Same recursive lookup and cast as the add page. Because the two classes share a name, edits
    ''' must go to the class in the intended namespace.
    ''' </summary>
    Public ReadOnly Property PropertyTaskDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property PropertyTaskDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTaskDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Here Id1 is a read-only FieldValueLiteral, while the add page uses a drop-down under the
    ''' same ID. Shared code cannot treat Id1 as one type across both pages. No validators are
    ''' exposed because nothing on this page is edited.
    ''' </summary>
    Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property TaskDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' TaskDescription and Date1 below are also literals here, unlike the text boxes on the add
    ''' page, so their values are displayed rather than entered.
    ''' </summary>
    Public ReadOnly Property TaskDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Behaves exactly like the add page GetRecord: Nothing passes through, and a record of another
    ''' type makes the cast throw.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As PropertyTaskRecord
            Dim rec As IRecord = GetRecordData(readWrite)
            If rec Is Nothing Then
                return Nothing
            ELse
                Return CType(rec, PropertyTaskRecord)
            End If
    End Function
    
    ''' <summary>
    ''' Same shadowing as on the add page. The typed Page is only visible through a reference of
    ''' this class's type.
    ''' </summary>
    Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
End Class

#End Region

End Namespace
