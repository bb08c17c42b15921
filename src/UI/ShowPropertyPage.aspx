<%@ Page Language="C#" Inherits="ZaldaLin.UI.ShowPropertyPage" %>
<%@ Register TagPrefix="Sel" Namespace="ZaldaLin.UI.Controls.ShowPropertyPage" Assembly="App_Code" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server"><title>Property</title><link rel="stylesheet" href="../Styles.css" /></head>
<body id="Body1" runat="server">
<form id="Form1" runat="server">
<BaseClasses:ScrollCoordinates ID="ScrollCoordinates" runat="server" />
<BaseClasses:BasePageSettings ID="PageSettings" runat="server" />
<BaseClasses:HyperLink ID="SkipNavigationLinks" runat="server" NavigateUrl="#StartOfPageContent" Text="Skip navigation links" CssClass="skip" />
<ZaldaLin:Header ID="PageHeader" runat="server" />
<ZaldaLin:Menu ID="Menu" runat="server" />
<div class="page"><a id="StartOfPageContent"></a>
<BaseClasses:ValidationSummary ID="ValidationSummary1" runat="server" />
<Sel:PropertyRecordControl ID="PropertyRecordControl" runat="server" TableName="ZaldaLin.Business.PropertyTable, App_Code">
<p class="dialog-title"><BaseClasses:Image ID="PropertyDialogIcon" runat="server" ImageUrl="~/Images/logo.svg" /> <BaseClasses:Literal ID="PropertyDialogTitle" runat="server" Text="Property" /></p>
<table class="record">
<tr><th><BaseClasses:Literal ID="DateLabel" runat="server" Text="Date" /></th><td><BaseClasses:FieldValueLiteral ID="Date1" runat="server" ColumnName="Date" /></td></tr>
<tr><th><BaseClasses:Literal ID="DescriptionLabel" runat="server" Text="Description" /></th><td><BaseClasses:FieldValueLiteral ID="Description" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="PropertyTypeIdLabel" runat="server" Text="Property Type" /></th><td><BaseClasses:FieldValueLiteral ID="PropertyTypeId" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AddressLine1Label" runat="server" Text="Address Line 1" /></th><td><BaseClasses:FieldValueLiteral ID="AddressLine1" runat="server" /> <BaseClasses:Label ID="Label1" runat="server" Text=", " /> <BaseClasses:FieldValueLiteral ID="AddressLine2" runat="server" /> <BaseClasses:Label ID="Label5" runat="server" Text=", " /> <BaseClasses:FieldValueLiteral ID="City" runat="server" /></td></tr>
<tr><th>Long Description</th><td><BaseClasses:FieldValueTextBox ID="LongDescription" runat="server" TextMode="MultiLine" Rows="3" Columns="40" ReadOnly="True" /></td></tr>
<tr><th><BaseClasses:Literal ID="ListPriceLabel" runat="server" Text="List Price" /></th><td><BaseClasses:FieldValueLiteral ID="Currency" runat="server" /> <BaseClasses:FieldValueLiteral ID="ListPrice" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="RepairCostsLabel" runat="server" Text="Repair Costs" /></th><td><BaseClasses:FieldValueLiteral ID="RepairCosts" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="StyleLabel" runat="server" Text="Style" /></th><td><BaseClasses:FieldValueLiteral ID="Style1" runat="server" ColumnName="Style" /></td></tr>
<tr><th><BaseClasses:Literal ID="SiteViewLabel" runat="server" Text="Site View" /></th><td><BaseClasses:FieldValueLiteral ID="SiteView" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="YearBuiltLabel" runat="server" Text="Year Built" /></th><td><BaseClasses:FieldValueLiteral ID="YearBuilt" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SquareFeetLabel" runat="server" Text="Square Feet" /></th><td><BaseClasses:FieldValueLiteral ID="SquareFeet" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="BathroomsLabel" runat="server" Text="Bathrooms" /></th><td><BaseClasses:FieldValueLiteral ID="Bathrooms" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="HeatLabel" runat="server" Text="Heat" /></th><td><BaseClasses:FieldValueLiteral ID="Heat" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="RoomsLabel" runat="server" Text="Rooms" /></th><td><BaseClasses:FieldValueLiteral ID="Rooms" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="BedroomsLabel" runat="server" Text="Bedrooms" /></th><td><BaseClasses:FieldValueLiteral ID="Bedrooms" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="GarageTypeIdLabel" runat="server" Text="Garage Type" /></th><td><BaseClasses:FieldValueLiteral ID="GarageTypeId" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="PoolLabel" runat="server" Text="Pool" /></th><td><BaseClasses:FieldValueCheckBox ID="Pool" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="CompactorTrashLabel" runat="server" Text="Compactor Trash" /></th><td><BaseClasses:FieldValueCheckBox ID="CompactorTrash" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="OvenRangeLabel" runat="server" Text="Oven Range" /></th><td><BaseClasses:FieldValueCheckBox ID="OvenRange" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="AirConditioningLabel" runat="server" Text="Air Conditioning" /></th><td><BaseClasses:FieldValueCheckBox ID="AirConditioning" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="DryerLabel" runat="server" Text="Dryer" /></th><td><BaseClasses:FieldValueCheckBox ID="Dryer" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="RefrigeratorLabel" runat="server" Text="Refrigerator" /></th><td><BaseClasses:FieldValueCheckBox ID="Refrigerator" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="DishwasherLabel" runat="server" Text="Dishwasher" /></th><td><BaseClasses:FieldValueCheckBox ID="Dishwasher" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="FireplaceLabel" runat="server" Text="Fireplace" /></th><td><BaseClasses:FieldValueCheckBox ID="Fireplace" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="StorageRoomLabel" runat="server" Text="Storage Room" /></th><td><BaseClasses:FieldValueCheckBox ID="StorageRoom" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="DisposalLabel" runat="server" Text="Disposal" /></th><td><BaseClasses:FieldValueCheckBox ID="Disposal" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="FreezerLabel" runat="server" Text="Freezer" /></th><td><BaseClasses:FieldValueCheckBox ID="Freezer" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="TVCableDishLabel" runat="server" Text="TV Cable Dish" /></th><td><BaseClasses:FieldValueCheckBox ID="TVCableDish" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="IntercomLabel" runat="server" Text="Intercom" /></th><td><BaseClasses:FieldValueCheckBox ID="Intercom" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="MicrowaveLabel" runat="server" Text="Microwave" /></th><td><BaseClasses:FieldValueCheckBox ID="Microwave" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="WasherLabel" runat="server" Text="Washer" /></th><td><BaseClasses:FieldValueCheckBox ID="Washer" runat="server" Enabled="False" /></td></tr>
<tr><th><BaseClasses:Literal ID="WasherSoftenerLabel" runat="server" Text="Washer Softener" /></th><td><BaseClasses:FieldValueCheckBox ID="WasherSoftener" runat="server" Enabled="False" /></td></tr>
<tr><th>Image 5</th><td><BaseClasses:FieldValueImage ID="Image" runat="server" ColumnName="Image5" CssClass="picture" /></td></tr>
<tr><th>Image 3</th><td><BaseClasses:FieldValueImage ID="Image3" runat="server" CssClass="picture" /></td></tr>
<tr><th>Image 1</th><td><BaseClasses:FieldValueImage ID="Image1" runat="server" CssClass="picture" /></td></tr>
<tr><th>Image 4</th><td><BaseClasses:FieldValueImage ID="Image4" runat="server" CssClass="picture" /></td></tr>
<tr><th>Image 2</th><td><BaseClasses:FieldValueImage ID="Image2" runat="server" CssClass="picture" /> <BaseClasses:Label ID="Label" runat="server" Text="" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerTitleLabel" runat="server" Text="Seller Title" /></th><td><BaseClasses:FieldValueLiteral ID="SellerTitle" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentTitleLabel" runat="server" Text="Agent Title" /></th><td><BaseClasses:FieldValueLiteral ID="AgentTitle" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerAddress1Label" runat="server" Text="Seller Address 1" /></th><td><BaseClasses:FieldValueLiteral ID="SellerAddress1" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentAddress1Label" runat="server" Text="Agent Address 1" /></th><td><BaseClasses:FieldValueLiteral ID="AgentAddress1" runat="server" /></td></tr>
<tr><th>Seller Address 2</th><td><BaseClasses:FieldValueLiteral ID="SellerAddress2" runat="server" /></td></tr>
<tr><th>Agent Address 2</th><td><BaseClasses:FieldValueLiteral ID="AgentAddress2" runat="server" /></td></tr>
<tr><th>Seller City</th><td><BaseClasses:FieldValueLiteral ID="SellerCity" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerStateLabel" runat="server" Text="Seller State" /></th><td><BaseClasses:FieldValueLiteral ID="SellerState" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerZipLabel" runat="server" Text="Seller ZIP" /></th><td><BaseClasses:FieldValueLiteral ID="SellerZip" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerCountryLabel" runat="server" Text="Seller Country" /></th><td><BaseClasses:FieldValueLiteral ID="SellerCountry" runat="server" /></td></tr>
<tr><th>Agent City</th><td><BaseClasses:FieldValueLiteral ID="AgentCity" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentStateLabel" runat="server" Text="Agent State" /></th><td><BaseClasses:FieldValueLiteral ID="AgentState" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentZipLabel" runat="server" Text="Agent ZIP" /></th><td><BaseClasses:FieldValueLiteral ID="AgentZip" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentCountryLabel" runat="server" Text="Agent Country" /></th><td><BaseClasses:FieldValueLiteral ID="AgentCountry" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerTelephoneLabel" runat="server" Text="Seller Telephone" /></th><td><BaseClasses:FieldValueLiteral ID="SellerTelephone" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentTelephoneLabel" runat="server" Text="Agent Telephone" /></th><td><BaseClasses:FieldValueLiteral ID="AgentTelephone" runat="server" /></td></tr>
<tr><th>Seller Telephone 2</th><td><BaseClasses:FieldValueLiteral ID="SellerTelephone2" runat="server" /></td></tr>
<tr><th>Agent Telephone 2</th><td><BaseClasses:FieldValueLiteral ID="AgentTelephone2" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerFaxLabel" runat="server" Text="Seller Fax" /></th><td><BaseClasses:FieldValueLiteral ID="SellerFax" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentFaxLabel" runat="server" Text="Agent Fax" /></th><td><BaseClasses:FieldValueLiteral ID="AgentFax" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="SellerEmailLabel" runat="server" Text="Seller Email" /></th><td><BaseClasses:FieldValueLiteral ID="SellerEmail" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentEmailLabel" runat="server" Text="Agent Email" /></th><td><BaseClasses:FieldValueLiteral ID="AgentEmail" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="AgentWebPageLabel" runat="server" Text="Agent Web Page" /></th><td><BaseClasses:FieldValueLiteral ID="AgentWebPage" runat="server" /></td></tr>
<tr><th><BaseClasses:Literal ID="ActiveLabel" runat="server" Text="Active" /></th><td><BaseClasses:FieldValueCheckBox ID="Active" runat="server" Enabled="False" /></td></tr>
</table>
</Sel:PropertyRecordControl>
<p><ZaldaLin:ThemeButton ID="OKButton" runat="server" Button-Text="OK" Button-CommandName="Back" /></p>
</div>
<ZaldaLin:Footer ID="PageFooter" runat="server" />
</form>
</body>
</html>
