' Gives a property listing table, and each row inside it, typed access to child controls declared
' in their markup, plus helpers that turn the selected row into a property record. Every accessor
' finds its control by ID with a recursive search on each read and casts the result, so nothing is
' cached and each ID literal must match the markup exactly. The table class reaches its rows only
' through the base class's record-component lookups and casts them to
' PropertyTableControlRecordControl, whose GetRecord then casts its record data to PropertyRecord.
' Both classes also retype the hosting Page as BasePage.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports System.ComponentModel
Imports ZaldaLin.Business

Namespace UI.Controls.ShowPropertyTablePage

  ''' <summary>
  ''' PersistChildren(True) keeps nested markup as child controls of this table, ToolboxData is the
  ''' tag template the designer inserts with {0} replaced by the tag prefix, and the Designer
  ''' attribute picks the design-time designer used to edit it.
  ''' </summary>
  <System.Web.UI.PersistChildren(true), System.Web.UI.ToolboxData("<{0}:PropertyTableControl runat=server></{0}:PropertyTableControl>"), _
   Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  Public Class PropertyTableControl
    Inherits BaseApplicationTableControl

	  ''' <summary>
	  ''' Runs the hook during construction, before the control has been added to any parent or
	  ''' page, so anything wired there cannot rely on child controls or Page yet.
	  ''' </summary>
	  Public Sub New()
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Contains no statements, so construction attaches nothing; because it is public, calling it
    ''' again elsewhere would run any handler wiring added here a second time.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Helper Properties"
    ''' <summary>
    ''' Every accessor in this region repeats FindControlRecursively on each read instead of
    ''' caching, so keep the result in a local when it is used many times in one pass; if the search
    ''' returns Nothing the property returns Nothing, and a found control of another type makes
    ''' CType throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property PropertyTableIcon() As BaseClasses.Web.UI.WebControls.Image
      Get
        ' The string literal must equal the control's ID in the markup; renaming the control there
        ' without changing this literal breaks the lookup.
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableIcon"), BaseClasses.Web.UI.WebControls.Image)
      End Get
    End Property

    Public ReadOnly Property PropertyTableTitle() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    ''' <summary>
    ''' Typed as a PagingControl, not a literal, so the control carrying this ID must be a paging
    ''' control even though the name reads like a count.
    ''' </summary>
    Public ReadOnly Property PropertyTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
      End Get
    End Property

    Public ReadOnly Property PropertySearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
      End Get
    End Property

    ''' <summary>
    ''' Cast to the IThemeButton interface rather than a concrete class, so any control with this ID
    ''' that implements that interface satisfies the cast.
    ''' </summary>
    Public ReadOnly Property PropertySearchButton() As IThemeButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertySearchButton"), IThemeButton)
      End Get
    End Property

    ''' <summary>
    ''' This Literal is a separate control from PropertyTypeIdLabel1 further down, which is a sort
    ''' header; only the trailing 1 keeps the two IDs apart, so the suffixes must be preserved when
    ''' editing markup.
    ''' </summary>
    Public ReadOnly Property PropertyTypeIdLabel() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    ''' <summary>
    ''' Each filtered field is exposed as a FieldValueFilterControl and a DropDownList found under
    ''' its own ID; the two lookups are independent, so one can be present in the markup without the
    ''' other.
    ''' </summary>
    Public ReadOnly Property PropertyTypeIdFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property PropertyTypeIdFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    ''' <summary>
    ''' The Active1, City1 and State1 filter groups follow the same label, filter and drop-down
    ''' pattern as the property type group above.
    ''' </summary>
    Public ReadOnly Property Active1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active1Label"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property Active1Filter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active1Filter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property Active1FilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active1FilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property City1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City1Label"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property City1Filter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City1Filter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property City1FilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City1FilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property State1Label() As BaseClasses.Web.UI.WebControls.Literal
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State1Label"), BaseClasses.Web.UI.WebControls.Literal)
      End Get
    End Property

    Public ReadOnly Property State1Filter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State1Filter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property State1FilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State1FilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    ''' <summary>
    ''' Cast to the IPagination interface, so the control found under this ID only needs to
    ''' implement that interface.
    ''' </summary>
    Public ReadOnly Property PropertyPagination() As IPagination
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyPagination"), IPagination)
      End Get
    End Property

    ''' <summary>
    ''' From here the Label properties are FieldSortControl header controls for the listing's
    ''' columns, not literals, so a header in the markup must be of that type for the cast to
    ''' succeed.
    ''' </summary>
    Public ReadOnly Property IdLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IdLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PropertyTypeIdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeIdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property SquareFeetLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property YearBuiltLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuiltLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ListPriceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPriceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property AddressLine1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property SellerTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    ''' <summary>
    ''' Seller, agent, rooms, bathrooms, bedrooms and pool each come as a triplet of sort header,
    ''' filter control and drop-down, all looked up separately by ID.
    ''' </summary>
    Public ReadOnly Property SellerTitleFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property SellerTitleFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitleFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property AgentTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property AgentTitleFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property AgentTitleFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitleFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property RoomsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property RoomsFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property RoomsFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RoomsFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property BathroomsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property BathroomsFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property BathroomsFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BathroomsFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    Public ReadOnly Property BedroomsLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property BedroomsFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property BedroomsFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BedroomsFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    ''' <summary>
    ''' The garage type column has only a sort header here, with no filter pair.
    ''' </summary>
    Public ReadOnly Property GarageTypeIdLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeIdLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PoolLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

    Public ReadOnly Property PoolFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
      End Get
    End Property

    Public ReadOnly Property PoolFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PoolFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
      End Get
    End Property

    ''' <summary>
    ''' The Active column's header is this sort control; its filter is the separate Active1Filter
    ''' group above.
    ''' </summary>
    Public ReadOnly Property ActiveLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActiveLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
      End Get
    End Property

#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Returns the selected row's record, or Nothing when no row is selected; readWrite is passed
    ''' unchanged down to the row's GetRecord, which hands it to GetRecordData.
    ''' </summary>
    Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord

      ' Going through the typed row accessor keeps the cast to the row class in one place.
      Dim recControl As PropertyTableControlRecordControl = Me.GetSelectedRecordControl()
      ' No selection yields Nothing rather than an exception, so callers must check the result.
      If recControl Is Nothing Then
        Return Nothing
      End If

      Return recControl.GetRecord(readWrite)

    End Function

    ''' <summary>
    ''' Asks the base class for the selected record component and narrows it to this page's row
    ''' type.
    ''' </summary>
    Public Overloads Function GetSelectedRecordControl() As PropertyTableControlRecordControl

      Dim recControl As IRecordComponent = Me.GetSelectedRecordComponent()

      ' Returning early avoids casting Nothing and keeps the no-selection case explicit.
      If recControl Is Nothing Then
        Return Nothing
      End If

      ' Throws InvalidCastException if the selected component is some other IRecordComponent, so
      ' only rows of this class may be selectable inside the table.
      Return CType(recControl, PropertyTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Collects the table's child record components and returns them as a typed array in the order
    ''' GetChildRecordComponents gives them.
    ''' </summary>
    Public Overloads Function GetRecordControls() As PropertyTableControlRecordControl()

      Dim recControls() As IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
      ' rows(n - 1) allocates exactly n slots: three components give rows(2) with indices 0 to 2,
      ' and zero components give rows(-1), an empty array, so callers get a zero-length array
      ' rather than Nothing.
      Dim rows(recControls.Length - 1) As PropertyTableControlRecordControl

      Dim i As Integer
      For i = 0 To recControls.Length - 1
        ' Every component is cast with no filtering, so a single child record component of another
        ' type makes the whole call throw.
        rows(i) = CType(recControls(i), PropertyTableControlRecordControl)
      Next

      Return rows
    End Function
#End Region

#Region "Helper Properties"

    ''' <summary>
    ''' Shadows hides the base Page with a BasePage-typed version; code holding this control through
    ''' a base-class reference still gets the base member, not this one.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        ' Returns Nothing before the control is placed on a page, and throws InvalidCastException
        ' if the hosting page does not derive from BasePage.
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property

#End Region

  End Class

  ''' <summary>
  ''' Represents one row of the property table; the table's selection and row helpers cast
  ''' components to this class, so rows must be declared with this type.
  ''' </summary>
  <System.Web.UI.PersistChildren(True), _
   Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
   System.Web.UI.ToolboxData("<{0}:PropertyTableControlRecordControl runat=server></{0}:PropertyTableControlRecordControl>")> _
   Public Class PropertyTableControlRecordControl
    Inherits BaseApplicationRecordControl
    ''' <summary>
    ''' As in the table, the hook runs at construction, before the row is attached to the table or
    ''' page.
    ''' </summary>
    Public Sub New()
      AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Contains no statements, so constructing a row attaches no handlers.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#Region "Helper Properties"

    ''' <summary>
    ''' The recursive search starts at this row, so each row finds its own button and field controls
    ''' rather than those of another row.
    ''' </summary>
    Public ReadOnly Property PropertyRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
      End Get
    End Property

    ''' <summary>
    ''' SmallImage is a FieldValueImage, while the other row fields are FieldValueLiteral displays;
    ''' swapping the markup control type breaks the cast.
    ''' </summary>
    Public ReadOnly Property SmallImage() As BaseClasses.Web.UI.WebControls.FieldValueImage
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SmallImage"), BaseClasses.Web.UI.WebControls.FieldValueImage)
      End Get
    End Property

    ''' <summary>
    ''' The row's Id and date displays use IDs Id1 and Date1; the literals here must match those
    ''' exact IDs.
    ''' </summary>
    Public ReadOnly Property Id1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Id1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property PropertyTypeId() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PropertyTypeId"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property SquareFeet() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SquareFeet"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property YearBuilt() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "YearBuilt"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    ''' <summary>
    ''' Currency and ListPrice are two separate literal controls, each found under its own ID.
    ''' </summary>
    Public ReadOnly Property Currency() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Currency"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property ListPrice() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ListPrice"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property AddressLine1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    ''' <summary>
    ''' AddressLine2 has a row control but no matching sort header in the table class.
    ''' </summary>
    Public ReadOnly Property AddressLine2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressLine2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property City() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "City"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Zip() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Zip"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property State() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "State"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property SellerTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SellerTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property AgentTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AgentTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Rooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Rooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Bathrooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bathrooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Bedrooms() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Bedrooms"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property GarageTypeId() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GarageTypeId"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Pool() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pool"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    ''' <summary>
    ''' Like every accessor here, a missing control gives Nothing and a mistyped one throws on the
    ''' cast.
    ''' </summary>
    Public ReadOnly Property Active() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Active"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Returns this row's data as a PropertyRecord, or Nothing when GetRecordData yields none;
    ''' readWrite is forwarded unchanged.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As ZaldaLin.Business.PropertyRecord

      Dim rec As IRecord = Me.GetRecordData(readWrite)
      ' Checking before the cast keeps the no-data case a plain Nothing result for
      ' GetSelectedRecord to pass on.
      If rec Is Nothing Then
        Return Nothing
      End If

      ' Throws InvalidCastException if the row's data is some other IRecord type, so the row must
      ' be bound to property records.
      Return CType(rec, ZaldaLin.Business.PropertyRecord)

    End Function

#End Region

#Region "Helper Properties"
    ''' <summary>
    ''' Same BasePage retyping as the table: Nothing before the row is on a page, and a cast failure
    ''' if the page is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property
#End Region

  End Class

End Namespace
