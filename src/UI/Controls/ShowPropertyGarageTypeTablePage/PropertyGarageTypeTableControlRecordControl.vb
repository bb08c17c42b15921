' Represents one row of the garage type table, bound to a PropertyGarageTypeRecord. Its helper
' properties find the row's edit and view buttons, its selection radio button and its Type literal
' by ID on every read. GetRecord narrows the base record to the garage type record. The table
' control casts its selected and child components to this class, so every row under that table
' must be of this type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region

  
Namespace UI.Controls.ShowPropertyGarageTypeTablePage

#Region "Class PropertyGarageTypeTableControlRecordControl "

<ToolboxData("<{0}:PropertyGarageTypeTableControlRecordControl runat=server></{0}:PropertyGarageTypeTableControlRecordControl>"), _
 Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class PropertyGarageTypeTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Constructors"

    ''' <summary>
    ''' No children exist at construction, so the hook-up routine cannot reach the helper properties
    ''' here.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#End Region
  
#Region "Event Handlers"

    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

  
#Region "Helper Properties"
  
    public ReadOnly Property PropertyGarageTypeRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    public ReadOnly Property PropertyGarageTypeRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Typed as TableControlRadioButton; a control with this ID of another type makes the getter
    ''' throw.
    ''' </summary>
    public ReadOnly Property PropertyGarageTypeRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' Brackets escape the keyword Type so it can serve as a property name; the lookup ID itself is
    ''' the plain string "Type".
    ''' </summary>
    public ReadOnly Property [Type]() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


#End Region

  
#Region "Helper Functions"
  
    ''' <summary>
    ''' readWrite is handed unchanged to GetRecordData; the table control's GetSelectedRecord
    ''' returns whatever this method produces.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As PropertyGarageTypeRecord
        Dim recordData As BaseClasses.IRecord = Me.GetRecordData(readWrite)
    
        If recordData Is Nothing Then
            Return Nothing
        Else
            ' CType throws an InvalidCastException if the bound record is not a
            ' PropertyGarageTypeRecord.
            Return CType(recordData, PropertyGarageTypeRecord)
        End If
    End Function

#End Region

  
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws if the hosting page is not a BasePage, and yields Nothing before the row is
            ' added to a page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property


End Class

#End Region

End Namespace
