' Exposes the record control for the property-type edit form. Its child controls are the dialog
' icon and title, and the Id1 and Type text boxes with their labels and validators. Each child is
' found by ID in the control tree every time its property is read. No fields hold them between
' reads. Record data comes from the base class through GetRecordData and is handed back typed as a
' PropertyTypeRecord, and the hosting page is handed back typed as BasePage.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Utils
Imports ZaldaLin.Business

Namespace UI.Controls.EditPropertyTypePage

''' <summary>
''' ToolboxData gives the markup a designer inserts for this control, and PersistChildren(True)
''' tells the designer to keep nested markup as child controls.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:PropertyTypeRecordControl runat=server></{0}:PropertyTypeRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class PropertyTypeRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' Any handler wiring placed in AddSpecialEventHookUps runs here, once per instance, inside the
  ''' constructor and so before the page lifecycle reaches this control.
  ''' </summary>
  Public Sub New()
    AddSpecialEventHookUps()
  End Sub ' New

  Public Sub AddSpecialEventHookUps()
  End Sub

#Region "Public Properties"

  Public ReadOnly Property PropertyTypeDialogIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' Every accessor repeats the recursive search on each read, so code that touches the same
      ' child many times can keep the result in a local. If the control found has another type,
      ' CType throws InvalidCastException; a Nothing result passes through as Nothing.
      Return CType(MiscUtils.FindControlRecursively(Me, "PropertyTypeDialogIcon"),  BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property ' PropertyTypeDialogIcon

  Public ReadOnly Property PropertyTypeDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "PropertyTypeDialogTitle"),  BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property ' PropertyTypeDialogTitle

  Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "IdLabel"),  BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property ' IdLabel

  Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "Id1"),  BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property ' Id1

  Public ReadOnly Property Id1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "Id1RequiredFieldValidator"),  BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property ' Id1RequiredFieldValidator

  Public ReadOnly Property Id1TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "Id1TextBoxMaxLengthValidator"),  BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property ' Id1TextBoxMaxLengthValidator

  Public ReadOnly Property Id1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "Id1FieldValueValidator"),  BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property ' Id1FieldValueValidator

  Public ReadOnly Property Id1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "Id1RecordControlCustomValidator"),  BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property ' Id1RecordControlCustomValidator

  Public ReadOnly Property Id1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "Id1CustomValidator"),  BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property ' Id1CustomValidator

  Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "TypeLabel"),  BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property ' TypeLabel

  Public ReadOnly Property [Type]() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Get
      ' The brackets let the property be named Type, which is a Visual Basic keyword; the ID
      ' string passed to the search needs no brackets.
      Return CType(MiscUtils.FindControlRecursively(Me, "Type"),  BaseClasses.Web.UI.WebControls.FieldValueTextBox)
    End Get
  End Property ' Type

  Public ReadOnly Property TypeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "TypeRequiredFieldValidator"),  BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
    End Get
  End Property ' TypeRequiredFieldValidator

  Public ReadOnly Property TypeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "TypeTextBoxMaxLengthValidator"),  BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
    End Get
  End Property ' TypeTextBoxMaxLengthValidator

  Public ReadOnly Property TypeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "TypeFieldValueValidator"),  BaseClasses.Web.UI.WebControls.FieldValueValidator)
    End Get
  End Property ' TypeFieldValueValidator

  Public ReadOnly Property TypeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "TypeRecordControlCustomValidator"),  BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
    End Get
  End Property ' TypeRecordControlCustomValidator

  Public ReadOnly Property TypeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
    Get
      Return CType(MiscUtils.FindControlRecursively(Me, "TypeCustomValidator"),  BaseClasses.Web.UI.WebControls.CustomValidator)
    End Get
  End Property ' TypeCustomValidator

#End Region

#Region "Helper Properties"

  ''' <summary>
  ''' Shadows hides the base member of the same name, so a caller holding this control through a
  ''' base-typed reference gets the base version, not this typed one; readWrite is passed straight
  ''' to GetRecordData.
  ''' </summary>
  Public Shadows Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyTypeRecord
    Dim record As IRecord = GetRecordData(readWrite)
  
    ' When the base has no record data, the caller gets Nothing instead of a cast result.
    If (record Is Nothing) Then
      Return Nothing
    End If
  
    ' Throws InvalidCastException if the base returned an IRecord of some other type.
    Return CType(record,  ZaldaLin.Business.PropertyTypeRecord)
  End Function

  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      ' Shadowing applies here too: the typed page is seen only through a reference of this
      ' class's type. CType throws if the hosting page is not a BasePage, and a control not yet on
      ' a page yields Nothing.
      Return CType(MyBase.Page,  BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class ' PropertyTypeRecordControl

End Namespace
