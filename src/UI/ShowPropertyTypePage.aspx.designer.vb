Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports ZaldaLin.UI.Controls.ShowPropertyTypePage
Imports System

Namespace UI
Partial Public Class ShowPropertyTypePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''ScrollCoordinates control.
    '''</summary>
    Protected ScrollCoordinates As BaseClasses.Web.UI.WebControls.ScrollCoordinates

    '''<summary>
    '''PageSettings control.
    '''</summary>
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings

    '''<summary>
    '''SkipNavigationLinks control.
    '''</summary>
    Protected SkipNavigationLinks As BaseClasses.Web.UI.WebControls.HyperLink

    '''<summary>
    '''PageHeader control.
    '''</summary>
    Protected PageHeader As ZaldaLin.UI.Header

    '''<summary>
    '''Menu control.
    '''</summary>
    Protected Menu As ZaldaLin.UI.Menu

    '''<summary>
    '''PropertyTypeDialogIcon control.
    '''</summary>
    Protected PropertyTypeDialogIcon As BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''PropertyTypeDialogTitle control.
    '''</summary>
    Protected PropertyTypeDialogTitle As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''IdLabel control.
    '''</summary>
    Protected IdLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Id1 control.
    '''</summary>
    Protected Id1 As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''TypeLabel control.
    '''</summary>
    Protected TypeLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''Type control.
    '''</summary>
    Protected [Type] As BaseClasses.Web.UI.WebControls.FieldValueLiteral

    '''<summary>
    '''PropertyTypeRecordControl control.
    '''</summary>
    Protected PropertyTypeRecordControl As ZaldaLin.UI.Controls.ShowPropertyTypePage.PropertyTypeRecordControl

    '''<summary>
    '''PropertyTableIcon control.
    '''</summary>
    Protected PropertyTableIcon As BaseClasses.Web.UI.WebControls.Image

    '''<summary>
    '''PropertyTableTitle control.
    '''</summary>
    Protected PropertyTableTitle As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''PropertyTotalItems control.
    '''</summary>
    Protected PropertyTotalItems As BaseClasses.Web.UI.WebControls.PagingControl

    '''<summary>
    '''PropertyTotalItemsLabel control.
    '''</summary>
    Protected PropertyTotalItemsLabel As BaseClasses.Web.UI.WebControls.Label

    '''<summary>
    '''PropertySearchArea control.
    '''</summary>
    Protected PropertySearchArea As BaseClasses.Web.UI.WebControls.SearchTextControl

    '''<summary>
    '''PropertySearchAreaTextBox control.
    '''</summary>
    Protected PropertySearchAreaTextBox As BaseClasses.Web.UI.WebControls.TextBox

    '''<summary>
    '''PropertySearchButton control.
    '''</summary>
    Protected PropertySearchButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''DescriptionLabel control.
    '''</summary>
    Protected DescriptionLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''DescriptionFilter control.
    '''</summary>
    Protected DescriptionFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''DescriptionFilterDropDownList control.
    '''</summary>
    Protected DescriptionFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''GarageTypeIdLabel control.
    '''</summary>
    Protected GarageTypeIdLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''GarageTypeIdFilter control.
    '''</summary>
    Protected GarageTypeIdFilter As BaseClasses.Web.UI.WebControls.FieldValueFilterControl

    '''<summary>
    '''GarageTypeIdFilterDropDownList control.
    '''</summary>
    Protected GarageTypeIdFilterDropDownList As BaseClasses.Web.UI.WebControls.DropDownList

    '''<summary>
    '''PropertyNewButton control.
    '''</summary>
    Protected PropertyNewButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyEditButton control.
    '''</summary>
    Protected PropertyEditButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyDeleteButton control.
    '''</summary>
    Protected PropertyDeleteButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyExportButton control.
    '''</summary>
    Protected PropertyExportButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PropertyPagination control.
    '''</summary>
    Protected PropertyPagination As ZaldaLin.UI.Pagination

    '''<summary>
    '''DescriptionLabel1 control.
    '''</summary>
    Protected DescriptionLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DescriptionLabel1Button control.
    '''</summary>
    Protected DescriptionLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''LongDescriptionLabel control.
    '''</summary>
    Protected LongDescriptionLabel As BaseClasses.Web.UI.WebControls.Literal

    '''<summary>
    '''DateLabel control.
    '''</summary>
    Protected DateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DateLabelButton control.
    '''</summary>
    Protected DateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''GarageTypeIdLabel1 control.
    '''</summary>
    Protected GarageTypeIdLabel1 As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''GarageTypeIdLabel1Button control.
    '''</summary>
    Protected GarageTypeIdLabel1Button As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AddressLine1Label control.
    '''</summary>
    Protected AddressLine1Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AddressLine1LabelButton control.
    '''</summary>
    Protected AddressLine1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AddressLine2Label control.
    '''</summary>
    Protected AddressLine2Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AddressLine2LabelButton control.
    '''</summary>
    Protected AddressLine2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CityLabel control.
    '''</summary>
    Protected CityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CityLabelButton control.
    '''</summary>
    Protected CityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StateLabel control.
    '''</summary>
    Protected StateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''StateLabelButton control.
    '''</summary>
    Protected StateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ZipLabel control.
    '''</summary>
    Protected ZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ZipLabelButton control.
    '''</summary>
    Protected ZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerIDLabel control.
    '''</summary>
    Protected SellerIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerIDLabelButton control.
    '''</summary>
    Protected SellerIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerTitleLabel control.
    '''</summary>
    Protected SellerTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerTitleLabelButton control.
    '''</summary>
    Protected SellerTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerAddress1Label control.
    '''</summary>
    Protected SellerAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerAddress1LabelButton control.
    '''</summary>
    Protected SellerAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerAddress2Label control.
    '''</summary>
    Protected SellerAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerAddress2LabelButton control.
    '''</summary>
    Protected SellerAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerCityLabel control.
    '''</summary>
    Protected SellerCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerCityLabelButton control.
    '''</summary>
    Protected SellerCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerStateLabel control.
    '''</summary>
    Protected SellerStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerStateLabelButton control.
    '''</summary>
    Protected SellerStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerZipLabel control.
    '''</summary>
    Protected SellerZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerZipLabelButton control.
    '''</summary>
    Protected SellerZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerCountryLabel control.
    '''</summary>
    Protected SellerCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerCountryLabelButton control.
    '''</summary>
    Protected SellerCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerTelephoneLabel control.
    '''</summary>
    Protected SellerTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerTelephoneLabelButton control.
    '''</summary>
    Protected SellerTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerTelephone2Label control.
    '''</summary>
    Protected SellerTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerTelephone2LabelButton control.
    '''</summary>
    Protected SellerTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerFaxLabel control.
    '''</summary>
    Protected SellerFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerFaxLabelButton control.
    '''</summary>
    Protected SellerFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerEmailLabel control.
    '''</summary>
    Protected SellerEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerEmailLabelButton control.
    '''</summary>
    Protected SellerEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SellerWebPageLabel control.
    '''</summary>
    Protected SellerWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SellerWebPageLabelButton control.
    '''</summary>
    Protected SellerWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentIDLabel control.
    '''</summary>
    Protected AgentIDLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentIDLabelButton control.
    '''</summary>
    Protected AgentIDLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentTitleLabel control.
    '''</summary>
    Protected AgentTitleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentTitleLabelButton control.
    '''</summary>
    Protected AgentTitleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentAddress1Label control.
    '''</summary>
    Protected AgentAddress1Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentAddress1LabelButton control.
    '''</summary>
    Protected AgentAddress1LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentAddress2Label control.
    '''</summary>
    Protected AgentAddress2Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentAddress2LabelButton control.
    '''</summary>
    Protected AgentAddress2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentCityLabel control.
    '''</summary>
    Protected AgentCityLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentCityLabelButton control.
    '''</summary>
    Protected AgentCityLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentStateLabel control.
    '''</summary>
    Protected AgentStateLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentStateLabelButton control.
    '''</summary>
    Protected AgentStateLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentZipLabel control.
    '''</summary>
    Protected AgentZipLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentZipLabelButton control.
    '''</summary>
    Protected AgentZipLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentCountryLabel control.
    '''</summary>
    Protected AgentCountryLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentCountryLabelButton control.
    '''</summary>
    Protected AgentCountryLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentTelephoneLabel control.
    '''</summary>
    Protected AgentTelephoneLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentTelephoneLabelButton control.
    '''</summary>
    Protected AgentTelephoneLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentTelephone2Label control.
    '''</summary>
    Protected AgentTelephone2Label As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentTelephone2LabelButton control.
    '''</summary>
    Protected AgentTelephone2LabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentFaxLabel control.
    '''</summary>
    Protected AgentFaxLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentFaxLabelButton control.
    '''</summary>
    Protected AgentFaxLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentEmailLabel control.
    '''</summary>
    Protected AgentEmailLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentEmailLabelButton control.
    '''</summary>
    Protected AgentEmailLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AgentWebPageLabel control.
    '''</summary>
    Protected AgentWebPageLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AgentWebPageLabelButton control.
    '''</summary>
    Protected AgentWebPageLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CurrencyLabel control.
    '''</summary>
    Protected CurrencyLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CurrencyLabelButton control.
    '''</summary>
    Protected CurrencyLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ListPriceLabel control.
    '''</summary>
    Protected ListPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ListPriceLabelButton control.
    '''</summary>
    Protected ListPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RepairCostsLabel control.
    '''</summary>
    Protected RepairCostsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RepairCostsLabelButton control.
    '''</summary>
    Protected RepairCostsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SalesPriceLabel control.
    '''</summary>
    Protected SalesPriceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SalesPriceLabelButton control.
    '''</summary>
    Protected SalesPriceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StyleLabel control.
    '''</summary>
    Protected StyleLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''StyleLabelButton control.
    '''</summary>
    Protected StyleLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SiteViewLabel control.
    '''</summary>
    Protected SiteViewLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SiteViewLabelButton control.
    '''</summary>
    Protected SiteViewLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''SquareFeetLabel control.
    '''</summary>
    Protected SquareFeetLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''SquareFeetLabelButton control.
    '''</summary>
    Protected SquareFeetLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RoomsLabel control.
    '''</summary>
    Protected RoomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RoomsLabelButton control.
    '''</summary>
    Protected RoomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''BathroomsLabel control.
    '''</summary>
    Protected BathroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''BathroomsLabelButton control.
    '''</summary>
    Protected BathroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''BedroomsLabel control.
    '''</summary>
    Protected BedroomsLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''BedroomsLabelButton control.
    '''</summary>
    Protected BedroomsLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''YearBuiltLabel control.
    '''</summary>
    Protected YearBuiltLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''YearBuiltLabelButton control.
    '''</summary>
    Protected YearBuiltLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''HeatLabel control.
    '''</summary>
    Protected HeatLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''HeatLabelButton control.
    '''</summary>
    Protected HeatLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PoolLabel control.
    '''</summary>
    Protected PoolLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''PoolLabelButton control.
    '''</summary>
    Protected PoolLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''AirConditioningLabel control.
    '''</summary>
    Protected AirConditioningLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''AirConditioningLabelButton control.
    '''</summary>
    Protected AirConditioningLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CompactorTrashLabel control.
    '''</summary>
    Protected CompactorTrashLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''CompactorTrashLabelButton control.
    '''</summary>
    Protected CompactorTrashLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DishwasherLabel control.
    '''</summary>
    Protected DishwasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DishwasherLabelButton control.
    '''</summary>
    Protected DishwasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DisposalLabel control.
    '''</summary>
    Protected DisposalLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DisposalLabelButton control.
    '''</summary>
    Protected DisposalLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''DryerLabel control.
    '''</summary>
    Protected DryerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''DryerLabelButton control.
    '''</summary>
    Protected DryerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''FireplaceLabel control.
    '''</summary>
    Protected FireplaceLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''FireplaceLabelButton control.
    '''</summary>
    Protected FireplaceLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''FreezerLabel control.
    '''</summary>
    Protected FreezerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''FreezerLabelButton control.
    '''</summary>
    Protected FreezerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''IntercomLabel control.
    '''</summary>
    Protected IntercomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''IntercomLabelButton control.
    '''</summary>
    Protected IntercomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''MicrowaveLabel control.
    '''</summary>
    Protected MicrowaveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''MicrowaveLabelButton control.
    '''</summary>
    Protected MicrowaveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''OvenRangeLabel control.
    '''</summary>
    Protected OvenRangeLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''OvenRangeLabelButton control.
    '''</summary>
    Protected OvenRangeLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''RefrigeratorLabel control.
    '''</summary>
    Protected RefrigeratorLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''RefrigeratorLabelButton control.
    '''</summary>
    Protected RefrigeratorLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''StorageRoomLabel control.
    '''</summary>
    Protected StorageRoomLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''StorageRoomLabelButton control.
    '''</summary>
    Protected StorageRoomLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''TVCableDishLabel control.
    '''</summary>
    Protected TVCableDishLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''TVCableDishLabelButton control.
    '''</summary>
    Protected TVCableDishLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WasherLabel control.
    '''</summary>
    Protected WasherLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''WasherLabelButton control.
    '''</summary>
    Protected WasherLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''WasherSoftenerLabel control.
    '''</summary>
    Protected WasherSoftenerLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''WasherSoftenerLabelButton control.
    '''</summary>
    Protected WasherSoftenerLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''ActiveLabel control.
    '''</summary>
    Protected ActiveLabel As BaseClasses.Web.UI.WebControls.FieldSortControl

    '''<summary>
    '''ActiveLabelButton control.
    '''</summary>
    Protected ActiveLabelButton As BaseClasses.Web.UI.WebControls.LinkButton

    '''<summary>
    '''PropertyTableControlRecordRepeater0 control.
    '''</summary>
    Protected PropertyTableControlRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater

    '''<summary>
    '''PropertyTableControl control.
    '''</summary>
    Protected PropertyTableControl As ZaldaLin.UI.Controls.ShowPropertyTypePage.PropertyTableControl

    '''<summary>
    '''OKButton control.
    '''</summary>
    Protected OKButton As ZaldaLin.UI.ThemeButton

    '''<summary>
    '''PageFooter control.
    '''</summary>
    Protected PageFooter As ZaldaLin.UI.Footer

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    Protected ValidationSummary1 As BaseClasses.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''Form1 control.
    '''</summary>
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''Body1 control.
    '''</summary>
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl
End Class
End Namespace
