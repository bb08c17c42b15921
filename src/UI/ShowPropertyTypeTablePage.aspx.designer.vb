Option Strict On
Option Explicit On


Namespace UI
Partial Public Class ShowPropertyTypeTablePage

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''ScrollCoordinates control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    '''<summary>
    '''PageSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    '''<summary>
    '''SkipNavigationLinks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink

    '''<summary>
    '''PageHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageHeader As ZaldaLin.UI.Header

    '''<summary>
    '''Menu control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Menu As ZaldaLin.UI.Menu

    '''<summary>
    '''PropertyTypeTableIcon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeTableIcon As BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''PropertyTypeTableTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeTableTitle As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''PropertyTypeTotalItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''PropertyTypeTotalItemsLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''PropertyTypeSearchArea control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeSearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''PropertyTypeSearchAreaTextBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeSearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''PropertyTypeSearchButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeSearchButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''IdLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents IdLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''IdFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents IdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''IdFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents IdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''TypeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TypeLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''TypeFilter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TypeFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''TypeFilterDropDownList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TypeFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''PropertyTypeNewButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeNewButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyTypeEditButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeEditButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyTypeDeleteButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeDeleteButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyTypeExportButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeExportButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyTypePagination control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypePagination As ZaldaLin.UI.Pagination

    '''<summary>
    '''IdLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents IdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''IdLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents IdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''TypeLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TypeLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''TypeLabel1Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TypeLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PropertyTypeTableControlRecordRepeater0 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''PropertyTypeTableControl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropertyTypeTableControl As ZaldaLin.UI.Controls.ShowPropertyTypeTablePage.PropertyTypeTableControl

    '''<summary>
    '''PageFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PageFooter As ZaldaLin.UI.Footer

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''Form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Form1 As System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Body1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
End Class
End Namespace
