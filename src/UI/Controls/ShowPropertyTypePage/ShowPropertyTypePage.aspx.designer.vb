Option Strict On
Option Explicit On


Namespace UI.Controls.ShowPropertyTypePage

    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>"), _
     System.Web.UI.PersistChildren(True)> _
    Public Class PropertyTableControl
            Inherits BaseApplicationTableControl

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property PropertyTableIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property PropertyTableTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PropertyTotalItems() As Global.BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), Global.BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property PropertySearchArea() As Global.BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), Global.BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        Public ReadOnly Property PropertySearchButton() As IThemeButton
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property DescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property DescriptionFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property DescriptionFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property GarageTypeIdLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property GarageTypeIdFilter() As Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFilter"), Global.BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property GarageTypeIdFilterDropDownList() As Global.BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdFilterDropDownList"), Global.BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property PropertyNewButton() As IThemeButton
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyNewButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyEditButton() As IThemeButton
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyEditButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyDeleteButton() As IThemeButton
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyDeleteButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyExportButton() As IThemeButton
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyExportButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property PropertyPagination() As IPagination
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPagination"), IPagination)
            End Get
        End Property

        Public ReadOnly Property DescriptionLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property LongDescriptionLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LongDescriptionLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property DateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GarageTypeIdLabel1() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel1"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AddressLine1Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AddressLine2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerIDLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerIDLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerAddress1Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress1Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerAddress2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerAddress2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerCityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerStateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerStateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerCountryLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerCountryLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerTelephoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerTelephone2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTelephone2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerFaxLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerFaxLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerEmailLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerEmailLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SellerWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentIDLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentIDLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentTitleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentAddress1Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress1Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentAddress2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentAddress2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentCityLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCityLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentStateLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentStateLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentZipLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentZipLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentCountryLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentCountryLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentTelephoneLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephoneLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentTelephone2Label() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTelephone2Label"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentFaxLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentFaxLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentEmailLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentEmailLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AgentWebPageLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentWebPageLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CurrencyLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CurrencyLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ListPriceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RepairCostsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RepairCostsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesPriceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesPriceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StyleLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StyleLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SiteViewLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SiteViewLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SquareFeetLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RoomsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BathroomsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BedroomsLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property YearBuiltLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property HeatLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HeatLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PoolLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property AirConditioningLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AirConditioningLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CompactorTrashLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompactorTrashLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DishwasherLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DishwasherLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DisposalLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DisposalLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DryerLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DryerLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FireplaceLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FireplaceLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FreezerLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FreezerLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property IntercomLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IntercomLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property MicrowaveLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MicrowaveLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OvenRangeLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OvenRangeLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RefrigeratorLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RefrigeratorLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StorageRoomLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StorageRoomLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TVCableDishLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TVCableDishLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WasherLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property WasherSoftenerLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WasherSoftenerLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ActiveLabel() As Global.BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), Global.BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property


        '''<summary>
        '''Returns a PropertyRecord object for the first record selected in the dataset.
        '''</summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As Global.ZaldaLin.Business.PropertyRecord

            Dim recCtl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCtl Is Nothing Then
                Return Nothing
            End If

            Return recCtl.GetRecord(readWrite)

        End Function


        '''<summary>
        '''Returns the PropertyTableControlRecordControl object for the first record selected in the dataset.
        '''</summary>
        Public Function GetSelectedRecordControl() As PropertyTableControlRecordControl

            Dim recComp As Global.BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recComp Is Nothing Then
                Return Nothing
            End If

            Return CType(recComp, PropertyTableControlRecordControl)

        End Function


        '''<summary>
        '''Returns an array of PropertyTableControlRecordControl objects for all the records in the table.
        '''</summary>
        Public Function GetRecordControls() As PropertyTableControlRecordControl()

            Dim recList As Global.BaseClasses.IRecordComponent() = Global.BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recCtlList As PropertyTableControlRecordControl() = New PropertyTableControlRecordControl(recList.Length - 1) {}
            Dim i As Integer
            For i = 0 To recList.Length - 1
                recCtlList(i) = CType(recList(i), PropertyTableControlRecordControl)
            Next
            Return recCtlList

        End Function


        '''<summary>
        '''The Page property returns the page that contains this control.
        '''</summary>
        Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
            End Get
        End Property


    End Class

End Namespace

Namespace UI.Controls.ShowPropertyTypePage

    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
     System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:PropertyTypeRecordControl runat=server></{0}:PropertyTypeRecordControl>")> _
    Public Class PropertyTypeRecordControl
           Inherits BaseApplicationRecordControl

        Public Sub New()
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property PropertyTypeDialogIcon() As Global.BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeDialogIcon"), Global.BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property PropertyTypeDialogTitle() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeDialogTitle"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property IdLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Id1() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TypeLabel() As Global.BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), Global.BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property [Type]() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(Global.BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        '''<summary>
        '''Returns a PropertyTypeRecord object based on the current state of the record control.
        '''</summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As Global.ZaldaLin.Business.PropertyTypeRecord

            Dim rec As Global.BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If rec Is Nothing Then
                Return Nothing
            End If

            Return CType(rec, Global.ZaldaLin.Business.PropertyTypeRecord)

        End Function


        '''<summary>
        '''The Page property returns the page that contains this control.
        '''</summary>
        Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
            End Get
        End Property


    End Class

End Namespace
