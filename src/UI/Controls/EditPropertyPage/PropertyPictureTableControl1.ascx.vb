' Code-behind for a grid of property pictures on the edit-property page.
' PropertyPictureTableControl1 is the table, and PropertyPictureTableControl1RecordControl is one
' row. Each read-only property finds a child control by a fixed ID through FindControlRecursively
' on every call and casts it, so the IDs must match the markup. Selection flows through the table:
' GetSelectedRecord asks the base for the selected row component, casts it to the row control, and
' that row's GetRecord casts the base record data to PropertyPictureRecord. Both classes shadow
' Page so it comes back typed as BasePage.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System
Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region
  
Namespace UI.Controls.EditPropertyPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' One row of the table. The attributes let the designer edit its child markup and supply the tag
''' used in the toolbox.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:PropertyPictureTableControl1RecordControl runat=server></{0}:PropertyPictureTableControl1RecordControl>")> _
Public Class PropertyPictureTableControl1RecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Runs AddSpecialEventHookUps once per row instance, during construction, before the control
    ''' has been added to any page.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Left empty. Anything added here runs from the constructor, when the control has no Page or
    ''' markup children yet.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property PropertyPictureRecordRowEditButton1() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' No lookup is cached, so the search runs on every access. If the lookup returns
            ' Nothing, the property returns Nothing; a control of another type under this ID makes
            ' CType throw InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureRecordRowEditButton1"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureRecordRowViewButton1() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureRecordRowViewButton1"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Typed as TableControlRadioButton, so the cast fails if the markup places a different control
    ''' type under this ID.
    ''' </summary>
    Public ReadOnly Property PropertyPictureRecordRowSelection1() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureRecordRowSelection1"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' Id2 and Picture11 through Picture51 are the row's display controls. Their names are the
    ''' markup IDs and must stay in step with them.
    ''' </summary>
    Public ReadOnly Property Id2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Picture11() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture11"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    Public ReadOnly Property Picture21() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture21"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    Public ReadOnly Property Picture31() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture31"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    Public ReadOnly Property Picture41() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture41"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    Public ReadOnly Property Picture51() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture51"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    ''' <summary>
    ''' readWrite is passed to GetRecordData unchanged. A Nothing result is returned as Nothing
    ''' without being cast.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As PropertyPictureRecord
        Dim recordData As BaseClasses.IRecord = GetRecordData(readWrite)
        If recordData Is Nothing Then
            Return Nothing
        End If
        ' Throws InvalidCastException if the base holds a record of a type other than
        ' PropertyPictureRecord.
        Return CType(recordData, PropertyPictureRecord)
    End Function

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws InvalidCastException on a page not derived from BasePage. Because the member
            ' uses Shadows, code holding this control as its base type still sees the untyped
            ' Page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

''' <summary>
''' The table container. Its row controls are handled as PropertyPictureTableControl1RecordControl
''' instances by the methods below.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:PropertyPictureTableControl1 runat=server></{0}:PropertyPictureTableControl1>")> _
Public Class PropertyPictureTableControl1
    Inherits BaseApplicationTableControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property PropertyPictureTableIcon1() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureTableIcon1"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureTableTitle1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureTableTitle1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureTotalItems1() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureTotalItems1"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    ''' <summary>
    ''' The buttons are typed by the IThemeButton interface, so any control implementing it can sit
    ''' under these IDs.
    ''' </summary>
    Public ReadOnly Property PropertyPictureAddButton1() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureAddButton1"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureEditButton1() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureEditButton1"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureDeleteButton1() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureDeleteButton1"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureSaveButton1() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureSaveButton1"), IThemeButton)
        End Get
    End Property

    Public ReadOnly Property PropertyPictureExportButton1() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPictureExportButton1"), IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' Typed by the IPagination interface rather than a concrete control class.
    ''' </summary>
    Public ReadOnly Property PropertyPicturePagination1() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPicturePagination1"), IPagination)
        End Get
    End Property

    ''' <summary>
    ''' The Id column header is a sort control, while the picture headers below are plain literals.
    ''' </summary>
    Public ReadOnly Property IdLabel2() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel2"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property Picture1Label1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture1Label1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Picture2Label1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture2Label1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Picture3Label1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture3Label1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Picture4Label1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture4Label1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Picture5Label1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture5Label1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' A two-step lookup: first the selected row control, then its record. A Nothing at either step
    ''' returns Nothing.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As PropertyPictureRecord
        Dim recordControl As PropertyPictureTableControl1RecordControl = GetSelectedRecordControl()
        If recordControl Is Nothing Then
            Return Nothing
        End If
        Return recordControl.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As PropertyPictureTableControl1RecordControl
        Dim recordComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If recordComponent Is Nothing Then
            Return Nothing
        End If
        ' Throws InvalidCastException if the selected component is not this table's row control
        ' type.
        Return CType(recordComponent, PropertyPictureTableControl1RecordControl)
    End Function

    Public Function GetRecordControls() As PropertyPictureTableControl1RecordControl()
        Dim recordComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' The upper bound is Length - 1. With 3 components the array holds indexes 0 to 2; with
        ' none, the bound -1 gives an empty array and the loop below does not run.
        Dim recordControls(recordComponents.Length - 1) As PropertyPictureTableControl1RecordControl
        For index As Integer = 0 To recordComponents.Length - 1
            ' Each component is cast individually, so a child component of another type throws
            ' InvalidCastException here.
            recordControls(index) = CType(recordComponents(index), PropertyPictureTableControl1RecordControl)
        Next
        Return recordControls
    End Function

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Same typed Page cast as in the row control, with the same InvalidCastException on a
            ' page not derived from BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

#End Region

End Namespace
