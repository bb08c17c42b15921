' Exposes one garage-type record on an edit form. GetRecord returns the record held by the base
' class, cast to PropertyGarageTypeRecord. Page narrows the hosting page to BasePage. The
' remaining read-only properties find the dialog header, the Type text box and that field's
' validators by control ID each time they are read. The class keeps no state of its own, so every
' accessor depends on its quoted ID matching the markup.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports BaseClasses
Imports BaseClasses.Utils
#End Region

  
Namespace UI.Controls.EditPropertyGarageTypePage

#Region "Section 1: Do not modify this section."

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:PropertyGarageTypeRecordControl runat=server></{0}:PropertyGarageTypeRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class PropertyGarageTypeRecordControl
        Inherits BaseApplicationRecordControl
        
        ''' <summary>
        ''' Runs the hook once per instance during construction. At that point the control is not
        ''' yet in a page's control tree, so code added to the hook should not read Page or the
        ''' accessors below.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub
        
        Public Sub AddSpecialEventHookUps()
        End Sub

  
#Region "Section 2: Do not modify this section."

        ' Return the associated business object.
        Public Overloads Function GetRecord(readWrite As Boolean) As PropertyGarageTypeRecord
        
            ' DirectCast passes Nothing straight through and throws InvalidCastException if the
            ' base class holds a record of another type. readWrite is forwarded unchanged.
            Return DirectCast(Me.GetRecordData(readWrite), Global.ZaldaLin.Business.PropertyGarageTypeRecord)
            
        End Function
        
#End Region

#Region "Section 3: Do not modify this section."

        ' Return the page that contains this record control.
        Public ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        
            Get
                ' Declared without Overrides, so it hides Control.Page only for references typed
                ' as this class. It is Nothing before the control joins a page, and the cast
                ' throws if the host page is not a BasePage.
                Return DirectCast(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
            End Get
            
        End Property
    
#End Region

#Region "Section 4: Do not modify this section."

        Public ReadOnly Property PropertyGarageTypeDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
    
            Get
                ' Each accessor in this region searches for its quoted ID starting from Me on
                ' every read and caches nothing. The string must equal the control's ID in the
                ' markup.
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDialogIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property PropertyGarageTypeDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDialogTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property TypeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TypeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The brackets escape the keyword Type so it can name the property; the ID searched for is
        ''' the plain string Type.
        ''' </summary>
        Public ReadOnly Property [Type]() As Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "Type"), Global.BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The Type field has five validator accessors, each of a different type. Each cast throws
        ''' if the markup control with that ID is of another type.
        ''' </summary>
        Public ReadOnly Property TypeRequiredFieldValidator() As Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TypeRequiredFieldValidator"), Global.BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property TypeTextBoxMaxLengthValidator() As Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TypeTextBoxMaxLengthValidator"), Global.BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property TypeFieldValueValidator() As Global.BaseClasses.Web.UI.WebControls.FieldValueValidator
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TypeFieldValueValidator"), Global.BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property TypeRecordControlCustomValidator() As Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TypeRecordControlCustomValidator"), Global.BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property TypeCustomValidator() As Global.BaseClasses.Web.UI.WebControls.CustomValidator
    
            Get
                Return DirectCast(MiscUtils.FindControlRecursively(Me, "TypeCustomValidator"), Global.BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property


#End Region

  
End Class
  
#End Region

End Namespace
