' Gives code-behind typed access to the controls of one property type record on the add page. Each
' accessor property looks up a child control by its ID string with a recursive search under this
' control and casts it to the expected control type. Nothing is cached, so each read walks the
' control tree again. GetRecord turns the record data held by the base record control into a
' PropertyTypeRecord, and the shadowed Page property gives the host page as a BasePage.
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
Imports ZaldaLin.UI

#End Region

  
Namespace UI.Controls.AddPropertyTypePage

''' <summary>
''' PersistChildren(True) makes the designer keep child controls as nested markup, ToolboxData
''' supplies the tag written when the control is dropped from the toolbox, and the Designer
''' attribute picks the read-write designer so children can be edited in place.
''' </summary>
<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:PropertyTypeRecordControl runat=server></{0}:PropertyTypeRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class PropertyTypeRecordControl
        Inherits ZaldaLin.UI.BaseApplicationRecordControl

  #Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Calls the hook-up method during construction, before any markup children exist, so
        ''' anything added there must not depend on child controls being present.
        ''' </summary>
        Public Sub New() 
      Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Empty here, so building the control wires no extra event handlers.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

  
#Region "Section 2: You may safely modify the code in this section."

    Public ReadOnly Property PropertyTypeDialogIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' The ID strings in these lookups must match the control IDs in the markup; a control
        ' found under a matching ID but of another type makes CType throw InvalidCastException.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property
 
    Public ReadOnly Property PropertyTypeDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
 
    Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
 
    ''' <summary>
    ''' The five accessors below return the validators attached to this text box, each found by the
    ''' same ID-based lookup, so renaming the box in markup means renaming its validators to match.
    ''' </summary>
    Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
 
    Public ReadOnly Property Id1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
 
    Public ReadOnly Property Id1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1TextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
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
 
    Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property
 
    ''' <summary>
    ''' Brackets are needed because Type is a reserved word in Visual Basic; the lookup still uses
    ''' the plain ID "Type".
    ''' </summary>
    Public ReadOnly Property [Type]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
      End Get
    End Property
 
    Public ReadOnly Property TypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
      End Get
    End Property
 
    Public ReadOnly Property TypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
      End Get
    End Property
 
    Public ReadOnly Property TypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
      End Get
    End Property
 
    Public ReadOnly Property TypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
      End Get
    End Property
 
    Public ReadOnly Property TypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
      End Get
    End Property
 

    ''' <summary>
    ''' readWrite is passed unchanged to the base GetRecordData, which decides how the record is
    ''' fetched.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite as Boolean) As PropertyTypeRecord
    
        Dim r As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        
        ' A missing record gives Nothing to the caller rather than an exception, so callers must
        ' check for it before reading fields.
        If r Is Nothing Then
            Return Nothing
        Else
            ' CType on a reference throws InvalidCastException if the base returns a record of
            ' some other type.
            Return CType(r, PropertyTypeRecord)
        End If
    
    End Function
#End Region

  
#Region "Section 3: Do not modify this section."

    ''' <summary>
    ''' Shadows hides the base Page only when the control is used through this class; code holding a
    ''' base-typed reference still gets the plain page, and a host page that isn't a BasePage makes
    ''' the cast throw.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
      End Get
    End Property

#End Region

End Class

End Namespace
