Option Strict On
Option Explicit On

Imports ZaldaLin.Business

Namespace UI.Controls.AddPropertyGarageTypePage

<System.Web.UI.ToolboxData("<{0}:PropertyGarageTypeRecordControl runat=server></{0}:PropertyGarageTypeRecordControl>"), _
  System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
  System.Web.UI.PersistChildren(True)> _
  Public Class PropertyGarageTypeRecordControl
    Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

    Public Sub New()
      MyBase.New()
      Me.AddSpecialEventHookUps()
    End Sub

  Public Sub AddSpecialEventHookUps()
    End Sub

#End Region


#Region "Section 2: Do not modify this section."

    Public ReadOnly Property PropertyGarageTypeDialogIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property

    Public ReadOnly Property PropertyGarageTypeDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property Type() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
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

#End Region

#Region "Section 3: You can modify this section."

    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As PropertyGarageTypeRecord
      Return CType(MyBase.GetRecordData(readWrite), PropertyGarageTypeRecord)
    End Function

    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property
#End Region

#Region "Section 4: Do not modify this section."

#End Region

  End Class

End Namespace
