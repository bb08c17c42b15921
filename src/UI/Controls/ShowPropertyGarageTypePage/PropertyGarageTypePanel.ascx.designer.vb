Option Strict On
Option Explicit On

Imports BaseClasses.Web.UI.WebControls


Namespace UI.Controls.ShowPropertyGarageTypePage 

  Partial Public Class PropertyGarageTypeRecordControl    

    '''<summary>
    '''PropertyGarageTypeDialogIcon control.
    '''</summary>
    Public ReadOnly Property PropertyGarageTypeDialogIcon() As Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDialogIcon"), Image)
        End Get
    End Property

    '''<summary>
    '''PropertyGarageTypeDialogTitle control.
    '''</summary>
    Public ReadOnly Property PropertyGarageTypeDialogTitle() As Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyGarageTypeDialogTitle"), Literal)
        End Get
    End Property

    '''<summary>
    '''TypeLabel control.
    '''</summary>
    Public ReadOnly Property TypeLabel() As Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), Literal)
        End Get
    End Property

    '''<summary>
    '''Type control.
    '''</summary>
    Public ReadOnly Property Type() As FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), FieldValueLiteral)
        End Get
    End Property


    '''<summary>
    '''GetRecord method.
    '''</summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As Business.PropertyGarageTypeRecord
        Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then Return Nothing
        Return CType(record, Business.PropertyGarageTypeRecord)
    End Function

    '''<summary>
    '''Page property.
    '''</summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

  End Class

End Namespace
