#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System

Imports ZaldaLin.UI
Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region


Namespace UI

#Region "Section 1: Do not modify this section."

''' <summary>
''' Each Protected field is assigned, by matching control ID, from the page class compiled from the
''' markup. Name and type must match the markup control, or the page fails to compile. A field whose
''' ID has no control in the markup stays Nothing. IRequiresSessionState gives the page read-write
''' session state.
''' </summary>
Public Class EditPropertyTypePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Head1 is the page's server-side head element. ASP.NET needs a head marked runat=server for
    ''' Page.Header to return it and for theme style sheets to be added to the page. Dropping the
    ''' server tag from the markup therefore breaks more than this field.
    ''' </summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink
    ''' <summary>
    ''' Header, Menu, ThemeButton, Pagination and Footer are written without a namespace. They are
    ''' found through the imported ZaldaLin namespaces or the enclosing UI namespace. If another
    ''' imported namespace gains a type with one of these names, the reference becomes ambiguous and
    ''' the page stops compiling.
    ''' </summary>
    Protected PageHeader As Header
    ''' <summary>
    ''' The field Menu shares its name with its type. In expressions inside this class, a bare Menu
    ''' therefore names this field and not the type.
    ''' </summary>
    Protected Menu As Menu
    Protected PropertyTypeDialogIcon As BaseClasses.Web.UI.WebControls.Image
    Protected PropertyTypeDialogTitle As BaseClasses.Web.UI.WebControls.Literal
    Protected IdLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Each of the five validators for Id1 has its own field. If one is removed from the markup,
    ''' its field stays Nothing and any code reading it fails.
    ''' </summary>
    Protected Id1 As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    Protected Id1RequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected Id1TextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected Id1FieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    ''' <summary>
    ''' Id1 carries two custom validators of different classes, RecordControlCustomValidator and
    ''' CustomValidator. Their fields are not interchangeable, so a markup tag switched from one
    ''' kind to the other needs its field retyped as well.
    ''' </summary>
    Protected Id1RecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected Id1CustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Type has the same five validator kinds as Id1, each with its own field and markup ID.
    ''' </summary>
    Protected Type As BaseClasses.Web.UI.WebControls.FieldValueTextBox
    ''' <summary>
    ''' Because the field above is named Type, a bare Type anywhere in this class means that text
    ''' box and not System.Type, even though System is imported. Code added here that needs the
    ''' reflection type must write System.Type in full.
    ''' </summary>
    Protected TypeRequiredFieldValidator As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
    Protected TypeTextBoxMaxLengthValidator As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
    Protected TypeFieldValueValidator As BaseClasses.Web.UI.WebControls.FieldValueValidator
    Protected TypeRecordControlCustomValidator As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
    Protected TypeCustomValidator As BaseClasses.Web.UI.WebControls.CustomValidator
    ''' <summary>
    ''' The record control and the table control are typed to classes in the
    ''' Controls.EditPropertyTypePage namespace. Renaming or moving those classes breaks these
    ''' declarations as well as the markup.
    ''' </summary>
    Protected PropertyTypeRecordControl As ZaldaLin.UI.Controls.EditPropertyTypePage.PropertyTypeRecordControl
    Protected PropertyTableIcon As BaseClasses.Web.UI.WebControls.Image
    Protected PropertyTableTitle As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' PropertyTotalItems is a library PagingControl, while PropertyTotalItemsLabel beside it is a
    ''' plain Label. They are two separate markup controls, each with its own ID.
    ''' </summary>
    Protected PropertyTotalItems As BaseClasses.Web.UI.WebControls.PagingControl
    Protected PropertyTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label
    ''' <summary>
    ''' The search area is a SearchTextControl declared together with a TextBox field of the same
    ''' name plus TextBox. Keep that pair and the PropertySearchButton ID matched to the markup when
    ''' renaming.
    ''' </summary>
    Protected PropertySearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected PropertySearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox
    Protected PropertySearchButton As ThemeButton
    ''' <summary>
    ''' DescriptionLabel and GarageTypeIdLabel caption the filters. The sortable headers for the
    ''' same columns take the suffix 1 because two fields cannot share a name, and each must still
    ''' match its own markup ID.
    ''' </summary>
    Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' Each filter is a FieldValueFilterControl declared with a DropDownList field of the same name
    ''' plus DropDownList. Adding a filter for another column takes both fields and both markup IDs.
    ''' </summary>
    Protected DescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected DescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    Protected GarageTypeIdLabel As BaseClasses.Web.UI.WebControls.Literal
    Protected GarageTypeIdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
    Protected GarageTypeIdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList
    ''' <summary>
    ''' PropertyAddButton, PropertyEditButton and PropertyDeleteButton use the unqualified
    ''' ThemeButton type, the same as the page-level SaveButton and CancelButton near the end. Only
    ''' their IDs tell them apart.
    ''' </summary>
    Protected PropertyAddButton As ThemeButton
    Protected PropertyEditButton As ThemeButton
    Protected PropertyDeleteButton As ThemeButton
    ''' <summary>
    ''' PropertySaveButton sits with the table's buttons and is a separate field from SaveButton
    ''' further down. Each needs its own markup ID.
    ''' </summary>
    Protected PropertySaveButton As ThemeButton
    Protected PropertyExportButton As ThemeButton
    ''' <summary>
    ''' PropertyPagination is of the unqualified Pagination type, a different class from the library
    ''' PagingControl used for PropertyTotalItems above.
    ''' </summary>
    Protected PropertyPagination As Pagination
    ''' <summary>
    ''' Each sortable column header is a FieldSortControl declared with a LinkButton of the same
    ''' name plus Button. Rename a pair only together with both markup IDs.
    ''' </summary>
    Protected DescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' LongDescriptionLabel is a plain Literal with no button field, unlike the headers around it.
    ''' </summary>
    Protected LongDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal
    ''' <summary>
    ''' DateLabel and the headers after it take no 1 suffix, since no filter caption uses their
    ''' names. Only DescriptionLabel1 and GarageTypeIdLabel1 needed one. Counting from
    ''' DescriptionLabel1 to ActiveLabel, 63 FieldSortControl and LinkButton pairs are declared,
    ''' with LongDescriptionLabel the one Literal among them.
    ''' </summary>
    Protected DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected GarageTypeIdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected GarageTypeIdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' AddressLine1Label through ZipLabel follow the same pairing. For digit-bearing names the
    ''' Button suffix goes after Label, as in AddressLine1LabelButton, not after the digit.
    ''' </summary>
    Protected AddressLine1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AddressLine1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AddressLine2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AddressLine2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' SellerIDLabel and AgentIDLabel write ID in capitals, while Id1 above uses mixed case. Visual
    ''' Basic ignores case in identifiers, so a new field differing from an existing one only by
    ''' case is a duplicate declaration and will not compile.
    ''' </summary>
    Protected SellerIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SellerWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SellerWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The Agent headers mirror the Seller headers one for one, thirteen pairs each, from ID
    ''' through WebPage. Adding a column to one block does not add it to the other.
    ''' </summary>
    Protected AgentIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AgentWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AgentWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' CurrencyLabel through SalesPriceLabel are four more pairs. Their Button fields follow the
    ''' same naming, so a rename in the markup must touch both IDs in each pair.
    ''' </summary>
    Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ListPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ListPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RepairCostsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RepairCostsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SalesPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SalesPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' StyleLabel through ActiveLabel are the last 25 pairs. With the 38 pairs above, they make up
    ''' the 63 sortable headers. Any header added later needs its FieldSortControl and LinkButton
    ''' fields placed with the rest.
    ''' </summary>
    Protected StyleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StyleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SiteViewLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SiteViewLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected SquareFeetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected SquareFeetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RoomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RoomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BathroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BathroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected BedroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected BedroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected YearBuiltLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected YearBuiltLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected HeatLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected HeatLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected PoolLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected PoolLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected AirConditioningLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected AirConditioningLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected CompactorTrashLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected CompactorTrashLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DishwasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DishwasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DisposalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DisposalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected DryerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected DryerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected FireplaceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected FireplaceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected FreezerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected FreezerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected IntercomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected IntercomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected MicrowaveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected MicrowaveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected OvenRangeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected OvenRangeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected RefrigeratorLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected RefrigeratorLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected StorageRoomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected StorageRoomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected TVCableDishLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected TVCableDishLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected WasherSoftenerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected WasherSoftenerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    Protected ActiveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl
    Protected ActiveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' The RecordRepeater field name ends in 0 because its markup ID does. The suffix must stay, or
    ''' the field is left unassigned.
    ''' </summary>
    Protected PropertyTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' PropertyTableControl and PropertyTypeRecordControl are the only fields typed to classes in
    ''' the page's own Controls namespace. The other fields use library or unqualified UI types.
    ''' </summary>
    Protected PropertyTableControl As ZaldaLin.UI.Controls.EditPropertyTypePage.PropertyTableControl
    ''' <summary>
    ''' SaveButton and CancelButton are page-level fields separate from the table's
    ''' PropertySaveButton. Renaming any of the three must keep all three IDs distinct.
    ''' </summary>
    Protected SaveButton As ThemeButton
    Protected CancelButton As ThemeButton
    Protected PageFooter As Footer
    ''' <summary>
    ''' ValidationSummary1 is a single field of the BaseClasses ValidationSummary class, separate
    ''' from the per-field validators declared above.
    ''' </summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary
    ''' <summary>
    ''' Form1 is the page's server-side form. ASP.NET allows only one such form per page, and the
    ''' buttons, text boxes and validators declared here must sit inside it to take part in
    ''' postback.
    ''' </summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    ''' <summary>
    ''' Body1 is typed HtmlGenericControl, the class ASP.NET gives a server tag such as body that
    ''' has no dedicated control class. Code that changes the body does so through its Attributes
    ''' collection and common control members.
    ''' </summary>
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' ASP.NET builds the page from a class compiled from the markup that inherits this one. Its
    ''' constructor runs this parameterless one first, so whatever AddSpecialEventHookUps does
    ''' happens once per page object.
    ''' </summary>
    Public Sub New()
        ' This runs in the constructor, before the control tree exists. Hook-ups added there must
        ' not touch the control fields, which are still Nothing at that point.
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Empty, so construction adds no handlers. Since the method is Public, a caller could run it
    ''' again after construction. Once it adds handlers, each extra call would attach them again and
    ''' make them fire more than once.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

    ''' <summary>
    ''' Context.Profile is read and cast on every access, with nothing cached. Profile values set
    ''' through it belong to the current request's user. Typed as DefaultProfile, custom profile
    ''' properties are reached by name through GetPropertyValue and SetPropertyValue.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            ' CType throws InvalidCastException when the profile object is not a DefaultProfile. A
            ' Nothing profile passes through as Nothing.
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Context.ApplicationInstance is typed as HttpApplication, so this cast is what exposes
    ''' members declared in Global.asax to page code. Like Profile, it is evaluated on each access
    ''' rather than stored.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            ' ASP.global_asax is the class compiled from the site's Global.asax. The cast throws
            ' InvalidCastException if the running application object is of another type.
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

End Class

#End Region

End Namespace
