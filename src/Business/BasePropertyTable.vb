' Maps a property listing table onto typed column objects and offers record-level and where-string
' helpers over it. Construction runs Initialize, which does several things in order: it parses the
' XML definition held in TableDefinitionString, names the table and record types, takes the
' connection name from that XML, and hands the name to a new PropertySqlTable adapter whose
' metadata is then copied onto the definition. Column accessors read TableDefinition.ColumnList by
' fixed position, so they rely on Initialize having run and on the XML listing columns in that
' same order. The shared helpers turn a where string into a SqlFilter, or leave it Nothing when
' blank, and delegate to PropertyTable.Instance for reading, counting, deleting and exporting.
#Region "Imports statements"



Option Strict On
Option Explicit On


Imports System
Imports System.Data
Imports System.Collections

Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

#End Region

Namespace Business
    
    ''' <summary>
    ''' Serializable base for the property table. Instance members read this object's own
    ''' TableDefinition, while every shared member reaches PropertyTable.Instance, directly or
    ''' through another overload, so shared calls work without the caller holding a table object.
    ''' </summary>
    <Serializable()> _
    Public Class BasePropertyTable
        Inherits PrimaryKeyTable

        ''' <summary>
        ''' Filled by a field initializer, which VB runs before the constructor body, so the XML
        ''' text is already present when New calls Initialize. Each new instance calls
        ''' PropertyDefinition.GetXMLString once, and ReadOnly keeps the text fixed after
        ''' construction.
        ''' </summary>
        Private ReadOnly TableDefinitionString As String = PropertyDefinition.GetXMLString()

#Region "Constructor"

        ''' <summary>
        ''' Protected, so only derived classes can construct it; the shared members below reach a
        ''' working table through PropertyTable.Instance instead of creating one.
        ''' </summary>
        Protected Sub New()
            ' Initialize is Overridable, so this call dispatches to a derived override if one
            ' exists. Such an override runs before the derived class's own field initializers and
            ' constructor body, and one that skips the base version leaves the setup below undone.
            Initialize
        End Sub

#End Region

#Region "Initialize"

        ''' <summary>
        ''' The steps run in a fixed order. The XML is parsed first because both the column list and
        ''' the connection name come from it. The connection name is read before the adapter
        ''' receives it, and the adapter exists before its metadata is copied.
        ''' </summary>
        Protected Overridable Sub Initialize()

			' Parses TableDefinitionString once; this one parsed object supplies both the column
			' definitions and the connection name, so the two come from the same text.
			Dim xtd as XmlTableDefinition = New XmlTableDefinition(TableDefinitionString)

            ' A fresh TableDefinition is assigned, so calling Initialize again starts from a new
            ' definition object instead of adding to the one held before.
            TableDefinition = new TableDefinition ()
			' CreateQualifiedName joins the type name and assembly name, giving
			' "ZaldaLin.Business.PropertyTable, App_Code". The string matches only while
			' PropertyTable is compiled into an assembly named App_Code.
			TableDefinition.TableClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyTable")
			' Fills the definition, including ColumnList, from the parsed XML; the positions it
			' gives the columns are the ones the hard-coded indices in every column property below
			' depend on.
			xtd.InitializeTableDefinition(TableDefinition)

			' Read here, before the adapter is created, so the value copied onto the adapter two
			' steps later is the one from this XML.
			ConnectionName = xtd.GetConnectionName()

            ' Formed in the same way as TableClassName, pairing the record type name with
            ' App_Code; the retrieval methods below cast their results to PropertyRecord.
            RecordClassName = System.Reflection.Assembly.CreateQualifiedName("App_Code", "ZaldaLin.Business.PropertyRecord")
            ' Uses the same App_Code string as the two qualified names above; changing one without
            ' the others leaves the three values disagreeing.
            Me.ApplicationName = "App_Code" 
            
            ' Each table object gets its own PropertySqlTable adapter, created after the
            ' connection name is known.
            DataAdapter = new PropertySqlTable() 
            
            ' The cast reaches ConnectionName on the concrete PropertySqlTable and cannot fail,
            ' since the object was just created as one. This line must follow the ConnectionName
            ' assignment above, or the adapter would receive whatever ConnectionName held before.
            CType(Me.DataAdapter, PropertySqlTable).ConnectionName = Me.ConnectionName
            
            ' Runs last: it reads AdapterMetaData from the adapter assigned above, so moving it
            ' earlier would take metadata from DataAdapter's previous value instead.
            TableDefinition.AdapterMetaData = DataAdapter.AdapterMetaData
        End Sub

#End Region

#Region " Column Properties "

        ''' <summary>
        ''' Position 0 is the key column; NewRecord sets no value for it and returns the key through
        ''' GetID after Create. Every column property casts ColumnList(n) to a concrete type. If the
        ''' XML swaps two columns of the same type, the wrong column comes back silently. A type
        ''' change at a position throws InvalidCastException at access time.
        ''' </summary>
        Public ReadOnly Property Id0Column() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(0), NumberColumn)
            End Get
        End Property

        ''' <summary>
        ''' Shared counterpart of Id0Column returning the column's UniqueName. It reads
        ''' PropertyTable.Instance's definition rather than Me's and casts only to BaseColumn, so it
        ''' works whatever concrete type sits at position 0. Every Name property below follows this
        ''' pattern with the same index as its column property.
        ''' </summary>
        Public Shared ReadOnly Property Id0Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(0), BaseColumn).UniqueName
            End Get
        End Property

        ' DescriptionColumn

        Public ReadOnly Property DescriptionColumn() As StringColumn
            Get
                ' StringColumn at position 1, the first column NewRecord fills; the
                ' DescriptionValue parameter lands here.
                Return CType(TableDefinition.ColumnList(1), StringColumn)
            End Get
        End Property

        ''' <summary>
        ''' Same index as DescriptionColumn; the two must change together if the XML order changes.
        ''' </summary>
        Public Shared ReadOnly Property DescriptionName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(1), BaseColumn).UniqueName
            End Get
        End Property

        ' LongDescriptionColumn

        Public ReadOnly Property LongDescriptionColumn() As ClobColumn
            Get
                ' Position 2 is a ClobColumn, not a StringColumn, so code that treats all text
                ' columns as StringColumn has to handle this one separately.
                Return CType(TableDefinition.ColumnList(2), ClobColumn)
            End Get
        End Property

        Public Shared ReadOnly Property LongDescriptionName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(2), BaseColumn).UniqueName
            End Get
        End Property

        ' Date0Column

        Public ReadOnly Property Date0Column() As DateColumn
            Get
                ' Position 3 is a DateColumn; NewRecord still hands it a String through SetString,
                ' so whatever conversion the date needs is left to SetString.
                Return CType(TableDefinition.ColumnList(3), DateColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Date0Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(3), BaseColumn).UniqueName
            End Get
        End Property

        ' PropertyTypeIdColumn

        Public ReadOnly Property PropertyTypeIdColumn() As NumberColumn
            Get
                ' Positions 4 and 5 are both NumberColumns, and NewRecord passes them strings like
                ' every other column.
                Return CType(TableDefinition.ColumnList(4), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property PropertyTypeIdName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(4), BaseColumn).UniqueName
            End Get
        End Property

        ' GarageTypeIdColumn

        Public ReadOnly Property GarageTypeIdColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(5), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property GarageTypeIdName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(5), BaseColumn).UniqueName
            End Get
        End Property

        ' AddressLine1Column

        Public ReadOnly Property AddressLine1Column() As StringColumn
            Get
                ' AddressLine1 through Zip occupy positions 6 to 10; of these, only State (9) and
                ' Zip (10) use specialised column types.
                Return CType(TableDefinition.ColumnList(6), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AddressLine1Name() As String
            Get
                ' Like every Name property, each access goes through PropertyTable.Instance rather
                ' than this object.
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(6), BaseColumn).UniqueName
            End Get
        End Property

        ' AddressLine2Column

        Public ReadOnly Property AddressLine2Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(7), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AddressLine2Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(7), BaseColumn).UniqueName
            End Get
        End Property

        ' CityColumn

        Public ReadOnly Property CityColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(8), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property CityName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(8), BaseColumn).UniqueName
            End Get
        End Property

        ' StateColumn

        Public ReadOnly Property StateColumn() As UsaStateColumn
            Get
                ' State at 9 is a UsaStateColumn, while SellerState (16) and AgentState (29) are
                ' plain StringColumns, so the three state properties cannot be handled through one
                ' column type.
                Return CType(TableDefinition.ColumnList(9), UsaStateColumn)
            End Get
        End Property

        Public Shared ReadOnly Property StateName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(9), BaseColumn).UniqueName
            End Get
        End Property

        ' ZipColumn

        Public ReadOnly Property ZipColumn() As UsaZipCodeColumn
            Get
                ' Zip at 10, SellerZip at 17 and AgentZip at 30 all use UsaZipCodeColumn, unlike
                ' the state columns, which differ in type.
                Return CType(TableDefinition.ColumnList(10), UsaZipCodeColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ZipName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(10), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerIDColumn

        Public ReadOnly Property SellerIDColumn() As NumberColumn
            Get
                ' Seller columns run from 11 (SellerID, a NumberColumn) to 23 (SellerWebPage). The
                ' Agent columns from 24 to 36 repeat the same type layout at an offset of 13:
                ' SellerEmail at 22 pairs with AgentEmail at 35, and SellerZip at 17 with AgentZip
                ' at 30.
                Return CType(TableDefinition.ColumnList(11), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerIDName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(11), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerTitleColumn

        Public ReadOnly Property SellerTitleColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(12), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerTitleName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(12), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerAddress1Column

        Public ReadOnly Property SellerAddress1Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(13), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerAddress1Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(13), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerAddress2Column

        Public ReadOnly Property SellerAddress2Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(14), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerAddress2Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(14), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerCityColumn

        Public ReadOnly Property SellerCityColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(15), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerCityName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(15), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerStateColumn

        Public ReadOnly Property SellerStateColumn() As StringColumn
            Get
                ' SellerState at 16 is a StringColumn, not a UsaStateColumn like StateColumn at 9.
                Return CType(TableDefinition.ColumnList(16), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerStateName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(16), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerZipColumn

        Public ReadOnly Property SellerZipColumn() As UsaZipCodeColumn
            Get
                Return CType(TableDefinition.ColumnList(17), UsaZipCodeColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerZipName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(17), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerCountryColumn

        Public ReadOnly Property SellerCountryColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(18), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerCountryName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(18), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerTelephoneColumn

        Public ReadOnly Property SellerTelephoneColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(19), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerTelephoneName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(19), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerTelephone2Column

        Public ReadOnly Property SellerTelephone2Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(20), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerTelephone2Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(20), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerFaxColumn

        Public ReadOnly Property SellerFaxColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(21), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerFaxName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(21), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerEmailColumn

        Public ReadOnly Property SellerEmailColumn() As EmailColumn
            Get
                ' EmailColumn at 22; its Agent counterpart of the same type is at 35.
                Return CType(TableDefinition.ColumnList(22), EmailColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerEmailName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(22), BaseColumn).UniqueName
            End Get
        End Property

        ' SellerWebPageColumn

        Public ReadOnly Property SellerWebPageColumn() As UrlColumn
            Get
                ' UrlColumn at 23, the last seller position; position 24 starts the agent block.
                Return CType(TableDefinition.ColumnList(23), UrlColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SellerWebPageName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(23), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentIDColumn

        Public ReadOnly Property AgentIDColumn() As NumberColumn
            Get
                ' AgentID at 24 is SellerID's 11 plus 13, and is likewise a NumberColumn.
                Return CType(TableDefinition.ColumnList(24), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentIDName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(24), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentTitleColumn

        Public ReadOnly Property AgentTitleColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(25), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentTitleName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(25), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentAddress1Column

        Public ReadOnly Property AgentAddress1Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(26), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentAddress1Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(26), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentAddress2Column

        Public ReadOnly Property AgentAddress2Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(27), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentAddress2Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(27), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentCityColumn

        Public ReadOnly Property AgentCityColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(28), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentCityName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(28), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentStateColumn

        Public ReadOnly Property AgentStateColumn() As StringColumn
            Get
                ' AgentState at 29 is a StringColumn, matching SellerState rather than State.
                Return CType(TableDefinition.ColumnList(29), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentStateName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(29), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentZipColumn

        Public ReadOnly Property AgentZipColumn() As UsaZipCodeColumn
            Get
                Return CType(TableDefinition.ColumnList(30), UsaZipCodeColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentZipName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(30), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentCountryColumn

        Public ReadOnly Property AgentCountryColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(31), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentCountryName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(31), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentTelephoneColumn

        Public ReadOnly Property AgentTelephoneColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(32), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentTelephoneName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(32), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentTelephone2Column

        Public ReadOnly Property AgentTelephone2Column() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(33), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentTelephone2Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(33), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentFaxColumn

        Public ReadOnly Property AgentFaxColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(34), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentFaxName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(34), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentEmailColumn

        Public ReadOnly Property AgentEmailColumn() As EmailColumn
            Get
                Return CType(TableDefinition.ColumnList(35), EmailColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentEmailName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(35), BaseColumn).UniqueName
            End Get
        End Property

        ' AgentWebPageColumn

        Public ReadOnly Property AgentWebPageColumn() As UrlColumn
            Get
                ' UrlColumn at 36, closing the agent block that mirrors positions 11 to 23.
                Return CType(TableDefinition.ColumnList(36), UrlColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AgentWebPageName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(36), BaseColumn).UniqueName
            End Get
        End Property

        ' CurrencyColumn

        Public ReadOnly Property CurrencyColumn() As StringColumn
            Get
                ' Currency at 37 is a StringColumn, while ListPrice, RepairCosts and SalesPrice at
                ' 38 to 40 are NumberColumns.
                Return CType(TableDefinition.ColumnList(37), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property CurrencyName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(37), BaseColumn).UniqueName
            End Get
        End Property

        ' ListPriceColumn

        Public ReadOnly Property ListPriceColumn() As NumberColumn
            Get
                ' ListPrice at 38 is a NumberColumn, but NewRecord passes ListPriceValue as text
                ' like every other value.
                Return CType(TableDefinition.ColumnList(38), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ListPriceName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(38), BaseColumn).UniqueName
            End Get
        End Property

        ' RepairCostsColumn

        Public ReadOnly Property RepairCostsColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(39), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property RepairCostsName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(39), BaseColumn).UniqueName
            End Get
        End Property

        ' SalesPriceColumn

        Public ReadOnly Property SalesPriceColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(40), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SalesPriceName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(40), BaseColumn).UniqueName
            End Get
        End Property

        ' Style0Column

        Public ReadOnly Property Style0Column() As StringColumn
            Get
                ' Style0 (41) and SiteView (42) are StringColumns between the price block and the
                ' numeric size block at 43 to 47.
                Return CType(TableDefinition.ColumnList(41), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Style0Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(41), BaseColumn).UniqueName
            End Get
        End Property

        ' SiteViewColumn

        Public ReadOnly Property SiteViewColumn() As StringColumn
            Get
                Return CType(TableDefinition.ColumnList(42), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SiteViewName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(42), BaseColumn).UniqueName
            End Get
        End Property

        ' SquareFeetColumn

        Public ReadOnly Property SquareFeetColumn() As NumberColumn
            Get
                ' SquareFeet, Rooms, Bathrooms, Bedrooms and YearBuilt fill positions 43 to 47,
                ' all NumberColumns.
                Return CType(TableDefinition.ColumnList(43), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SquareFeetName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(43), BaseColumn).UniqueName
            End Get
        End Property

        ' RoomsColumn

        Public ReadOnly Property RoomsColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(44), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property RoomsName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(44), BaseColumn).UniqueName
            End Get
        End Property

        ' BathroomsColumn

        Public ReadOnly Property BathroomsColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(45), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property BathroomsName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(45), BaseColumn).UniqueName
            End Get
        End Property

        ' BedroomsColumn

        Public ReadOnly Property BedroomsColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(46), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property BedroomsName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(46), BaseColumn).UniqueName
            End Get
        End Property

        ' YearBuiltColumn

        Public ReadOnly Property YearBuiltColumn() As NumberColumn
            Get
                Return CType(TableDefinition.ColumnList(47), NumberColumn)
            End Get
        End Property

        Public Shared ReadOnly Property YearBuiltName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(47), BaseColumn).UniqueName
            End Get
        End Property

        ' HeatColumn

        Public ReadOnly Property HeatColumn() As StringColumn
            Get
                ' Heat at 48 is the only StringColumn between the numeric block ending at 47 and
                ' the BooleanColumns starting at 49.
                Return CType(TableDefinition.ColumnList(48), StringColumn)
            End Get
        End Property

        Public Shared ReadOnly Property HeatName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(48), BaseColumn).UniqueName
            End Get
        End Property

        ' PoolColumn

        Public ReadOnly Property PoolColumn() As BooleanColumn
            Get
                ' BooleanColumns occupy 49 through 65, seventeen positions ending with Active;
                ' NewRecord passes each of them a String as well.
                Return CType(TableDefinition.ColumnList(49), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property PoolName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(49), BaseColumn).UniqueName
            End Get
        End Property

        ' AirConditioningColumn

        Public ReadOnly Property AirConditioningColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(50), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property AirConditioningName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(50), BaseColumn).UniqueName
            End Get
        End Property

        ' CompactorTrashColumn

        Public ReadOnly Property CompactorTrashColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(51), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property CompactorTrashName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(51), BaseColumn).UniqueName
            End Get
        End Property

        ' DishwasherColumn

        Public ReadOnly Property DishwasherColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(52), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property DishwasherName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(52), BaseColumn).UniqueName
            End Get
        End Property

        ' DisposalColumn

        Public ReadOnly Property DisposalColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(53), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property DisposalName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(53), BaseColumn).UniqueName
            End Get
        End Property

        ' DryerColumn

        Public ReadOnly Property DryerColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(54), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property DryerName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(54), BaseColumn).UniqueName
            End Get
        End Property

        ' FireplaceColumn

        Public ReadOnly Property FireplaceColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(55), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property FireplaceName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(55), BaseColumn).UniqueName
            End Get
        End Property

        ' FreezerColumn

        Public ReadOnly Property FreezerColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(56), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property FreezerName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(56), BaseColumn).UniqueName
            End Get
        End Property

        ' IntercomColumn

        Public ReadOnly Property IntercomColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(57), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property IntercomName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(57), BaseColumn).UniqueName
            End Get
        End Property

        ' MicrowaveColumn

        Public ReadOnly Property MicrowaveColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(58), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property MicrowaveName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(58), BaseColumn).UniqueName
            End Get
        End Property

        ' OvenRangeColumn

        Public ReadOnly Property OvenRangeColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(59), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property OvenRangeName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(59), BaseColumn).UniqueName
            End Get
        End Property

        ' RefrigeratorColumn

        Public ReadOnly Property RefrigeratorColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(60), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property RefrigeratorName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(60), BaseColumn).UniqueName
            End Get
        End Property

        ' StorageRoomColumn

        Public ReadOnly Property StorageRoomColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(61), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property StorageRoomName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(61), BaseColumn).UniqueName
            End Get
        End Property

        ' TVCableDishColumn

        Public ReadOnly Property TVCableDishColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(62), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property TVCableDishName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(62), BaseColumn).UniqueName
            End Get
        End Property

        ' WasherColumn

        Public ReadOnly Property WasherColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(63), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property WasherName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(63), BaseColumn).UniqueName
            End Get
        End Property

        ' WasherSoftenerColumn

        Public ReadOnly Property WasherSoftenerColumn() As BooleanColumn
            Get
                Return CType(TableDefinition.ColumnList(64), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property WasherSoftenerName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(64), BaseColumn).UniqueName
            End Get
        End Property

        ' ActiveColumn

        Public ReadOnly Property ActiveColumn() As BooleanColumn
            Get
                ' Active at 65 is the last BooleanColumn; 66 begins the image columns.
                Return CType(TableDefinition.ColumnList(65), BooleanColumn)
            End Get
        End Property

        Public Shared ReadOnly Property ActiveName() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(65), BaseColumn).UniqueName
            End Get
        End Property

        ' Image1Column

        Public ReadOnly Property Image1Column() As ImageColumn
            Get
                ' ImageColumns fill 66 through 71: five numbered images, then SmallImage. Since 71
                ' is the highest index read here, ColumnList must hold at least 72 entries for
                ' every accessor to work.
                Return CType(TableDefinition.ColumnList(66), ImageColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Image1Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(66), BaseColumn).UniqueName
            End Get
        End Property

        ' Image2Column

        Public ReadOnly Property Image2Column() As ImageColumn
            Get
                Return CType(TableDefinition.ColumnList(67), ImageColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Image2Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(67), BaseColumn).UniqueName
            End Get
        End Property

        ' Image3Column

        Public ReadOnly Property Image3Column() As ImageColumn
            Get
                Return CType(TableDefinition.ColumnList(68), ImageColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Image3Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(68), BaseColumn).UniqueName
            End Get
        End Property

        ' Image4Column

        Public ReadOnly Property Image4Column() As ImageColumn
            Get
                Return CType(TableDefinition.ColumnList(69), ImageColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Image4Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(69), BaseColumn).UniqueName
            End Get
        End Property

        ' Image5Column

        Public ReadOnly Property Image5Column() As ImageColumn
            Get
                Return CType(TableDefinition.ColumnList(70), ImageColumn)
            End Get
        End Property

        Public Shared ReadOnly Property Image5Name() As String
            Get
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(70), BaseColumn).UniqueName
            End Get
        End Property

        ' SmallImageColumn

        Public ReadOnly Property SmallImageColumn() As ImageColumn
            Get
                ' SmallImage at 71 is the last column NewRecord fills.
                Return CType(TableDefinition.ColumnList(71), ImageColumn)
            End Get
        End Property

        Public Shared ReadOnly Property SmallImageName() As String
            Get
                ' The final Name property; like the others, its index has to track
                ' SmallImageColumn's.
                Return CType(PropertyTable.Instance.TableDefinition.ColumnList(71), BaseColumn).UniqueName
            End Get
        End Property

#Region "Shared Column Properties"
#End Region

#End Region

#Region " Get Record Methods "

		''' <summary>
		''' Instance lookup by a key given as a string; bMutable is passed straight to
		''' GetRecordData. CType yields Nothing when GetRecordData returns Nothing, and throws
		''' InvalidCastException if it returns some other record type.
		''' </summary>
		Public Function GetRecord(ByVal id As String, ByVal bMutable as Boolean) As PropertyRecord

			Return CType(Me.GetRecordData(id, bMutable), PropertyRecord)

		End Function

		''' <summary>
		''' Same as the String overload but takes a KeyValue, such as the one NewRecord returns.
		''' </summary>
		Public Function GetRecord(ByVal id As KeyValue, ByVal bMutable as Boolean) As PropertyRecord

			Return CType(Me.GetRecordData(id, bMutable), PropertyRecord)

		End Function

#End Region

#Region " Find Methods "

#End Region


		
		''' <summary>
		''' Creates and saves one row from string values, with one parameter per column from
		''' position 1 (Description) to 71 (SmallImage), covering all columns except the key at 0.
		''' Each SetString names its target column, so this parameter list and the column properties
		''' must stay in step when the XML changes.
		''' </summary>
		Public Function NewRecord( _
					Byval DescriptionValue as String, _
					Byval LongDescriptionValue as String, _
					Byval Date0Value as String, _
					Byval PropertyTypeIdValue as String, _
					Byval GarageTypeIdValue as String, _
					Byval AddressLine1Value as String, _
					Byval AddressLine2Value as String, _
					Byval CityValue as String, _
					Byval StateValue as String, _
					Byval ZipValue as String, _
					Byval SellerIDValue as String, _
					Byval SellerTitleValue as String, _
					Byval SellerAddress1Value as String, _
					Byval SellerAddress2Value as String, _
					Byval SellerCityValue as String, _
					Byval SellerStateValue as String, _
					Byval SellerZipValue as String, _
					Byval SellerCountryValue as String, _
					Byval SellerTelephoneValue as String, _
					Byval SellerTelephone2Value as String, _
					Byval SellerFaxValue as String, _
					Byval SellerEmailValue as String, _
					Byval SellerWebPageValue as String, _
					Byval AgentIDValue as String, _
					Byval AgentTitleValue as String, _
					Byval AgentAddress1Value as String, _
					Byval AgentAddress2Value as String, _
					Byval AgentCityValue as String, _
					Byval AgentStateValue as String, _
					Byval AgentZipValue as String, _
					Byval AgentCountryValue as String, _
					Byval AgentTelephoneValue as String, _
					Byval AgentTelephone2Value as String, _
					Byval AgentFaxValue as String, _
					Byval AgentEmailValue as String, _
					Byval AgentWebPageValue as String, _
					Byval CurrencyValue as String, _
					Byval ListPriceValue as String, _
					Byval RepairCostsValue as String, _
					Byval SalesPriceValue as String, _
					Byval Style0Value as String, _
					Byval SiteViewValue as String, _
					Byval SquareFeetValue as String, _
					Byval RoomsValue as String, _
					Byval BathroomsValue as String, _
					Byval BedroomsValue as String, _
					Byval YearBuiltValue as String, _
					Byval HeatValue as String, _
					Byval PoolValue as String, _
					Byval AirConditioningValue as String, _
					Byval CompactorTrashValue as String, _
					Byval DishwasherValue as String, _
					Byval DisposalValue as String, _
					Byval DryerValue as String, _
					Byval FireplaceValue as String, _
					Byval FreezerValue as String, _
					Byval IntercomValue as String, _
					Byval MicrowaveValue as String, _
					Byval OvenRangeValue as String, _
					Byval RefrigeratorValue as String, _
					Byval StorageRoomValue as String, _
					Byval TVCableDishValue as String, _
					Byval WasherValue as String, _
					Byval WasherSoftenerValue as String, _
					Byval ActiveValue as String, _
					Byval Image1Value as String, _
					Byval Image2Value as String, _
					Byval Image3Value as String, _
					Byval Image4Value as String, _
					Byval Image5Value as String, _
					Byval SmallImageValue as String _
				) As KeyValue
		
			' CreateRecord's result is cast to IPrimaryKeyRecord so that SetString, Create and
			' GetID are available; a record type not implementing that interface throws
			' InvalidCastException here.
			Dim record As IPrimaryKeyRecord = CType(Me.CreateRecord, IPrimaryKeyRecord)
			' Values go in as strings whatever the column type: NumberColumn, DateColumn,
			' BooleanColumn and ImageColumn targets all receive text, and any conversion is up to
			' SetString.
			record.SetString( DescriptionValue, DescriptionColumn )
			record.SetString( LongDescriptionValue, LongDescriptionColumn )
			record.SetString( Date0Value, Date0Column )
			record.SetString( PropertyTypeIdValue, PropertyTypeIdColumn )
			record.SetString( GarageTypeIdValue, GarageTypeIdColumn )
			record.SetString( AddressLine1Value, AddressLine1Column )
			record.SetString( AddressLine2Value, AddressLine2Column )
			record.SetString( CityValue, CityColumn )
			' StateValue targets the UsaStateColumn at 9, whereas SellerStateValue and
			' AgentStateValue target StringColumns.
			record.SetString( StateValue, StateColumn )
			record.SetString( ZipValue, ZipColumn )
			record.SetString( SellerIDValue, SellerIDColumn )
			record.SetString( SellerTitleValue, SellerTitleColumn )
			record.SetString( SellerAddress1Value, SellerAddress1Column )
			record.SetString( SellerAddress2Value, SellerAddress2Column )
			record.SetString( SellerCityValue, SellerCityColumn )
			record.SetString( SellerStateValue, SellerStateColumn )
			record.SetString( SellerZipValue, SellerZipColumn )
			record.SetString( SellerCountryValue, SellerCountryColumn )
			record.SetString( SellerTelephoneValue, SellerTelephoneColumn )
			record.SetString( SellerTelephone2Value, SellerTelephone2Column )
			record.SetString( SellerFaxValue, SellerFaxColumn )
			record.SetString( SellerEmailValue, SellerEmailColumn )
			record.SetString( SellerWebPageValue, SellerWebPageColumn )
			' The agent values from here to AgentWebPageValue mirror the seller calls above, each
			' column 13 positions further on.
			record.SetString( AgentIDValue, AgentIDColumn )
			record.SetString( AgentTitleValue, AgentTitleColumn )
			record.SetString( AgentAddress1Value, AgentAddress1Column )
			record.SetString( AgentAddress2Value, AgentAddress2Column )
			record.SetString( AgentCityValue, AgentCityColumn )
			record.SetString( AgentStateValue, AgentStateColumn )
			record.SetString( AgentZipValue, AgentZipColumn )
			record.SetString( AgentCountryValue, AgentCountryColumn )
			record.SetString( AgentTelephoneValue, AgentTelephoneColumn )
			record.SetString( AgentTelephone2Value, AgentTelephone2Column )
			record.SetString( AgentFaxValue, AgentFaxColumn )
			record.SetString( AgentEmailValue, AgentEmailColumn )
			record.SetString( AgentWebPageValue, AgentWebPageColumn )
			record.SetString( CurrencyValue, CurrencyColumn )
			record.SetString( ListPriceValue, ListPriceColumn )
			record.SetString( RepairCostsValue, RepairCostsColumn )
			record.SetString( SalesPriceValue, SalesPriceColumn )
			record.SetString( Style0Value, Style0Column )
			record.SetString( SiteViewValue, SiteViewColumn )
			record.SetString( SquareFeetValue, SquareFeetColumn )
			record.SetString( RoomsValue, RoomsColumn )
			record.SetString( BathroomsValue, BathroomsColumn )
			record.SetString( BedroomsValue, BedroomsColumn )
			record.SetString( YearBuiltValue, YearBuiltColumn )
			record.SetString( HeatValue, HeatColumn )
			' PoolValue starts the BooleanColumn run, 49 to 65; these values are strings too.
			record.SetString( PoolValue, PoolColumn )
			record.SetString( AirConditioningValue, AirConditioningColumn )
			record.SetString( CompactorTrashValue, CompactorTrashColumn )
			record.SetString( DishwasherValue, DishwasherColumn )
			record.SetString( DisposalValue, DisposalColumn )
			record.SetString( DryerValue, DryerColumn )
			record.SetString( FireplaceValue, FireplaceColumn )
			record.SetString( FreezerValue, FreezerColumn )
			record.SetString( IntercomValue, IntercomColumn )
			record.SetString( MicrowaveValue, MicrowaveColumn )
			record.SetString( OvenRangeValue, OvenRangeColumn )
			record.SetString( RefrigeratorValue, RefrigeratorColumn )
			record.SetString( StorageRoomValue, StorageRoomColumn )
			record.SetString( TVCableDishValue, TVCableDishColumn )
			record.SetString( WasherValue, WasherColumn )
			record.SetString( WasherSoftenerValue, WasherSoftenerColumn )
			record.SetString( ActiveValue, ActiveColumn )
			' The image columns from 66 to 71 also receive strings through SetString.
			record.SetString( Image1Value, Image1Column )
			record.SetString( Image2Value, Image2Column )
			record.SetString( Image3Value, Image3Column )
			record.SetString( Image4Value, Image4Column )
			record.SetString( Image5Value, Image5Column )
			record.SetString( SmallImageValue, SmallImageColumn )
			' Create runs once, after every column except the key has been set.
			record.Create() 
			' The key is read after Create; no parameter writes Id0Column, so the caller never
			' supplies it here.
			Return record.GetID	

		End Function
			

		''' <summary>
		''' Shorthand for the four-argument overload, with no sort order, page MIN_PAGE_NUMBER and
		''' batch MAX_BATCH_SIZE.
		''' </summary>
		Public Shared Function GetRecords(byval where as String) As PropertyRecord()

			 Return GetRecords(where, Nothing, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)

		End Function

		''' <summary>
		''' Adds a sort order while the paging defaults stay MIN_PAGE_NUMBER and MAX_BATCH_SIZE.
		''' </summary>
		Public Shared Function GetRecords(byval where as String, byval orderBy as SqlBuilderSortOrder) As PropertyRecord()

			 Return GetRecords(where, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MAX_BATCH_SIZE)

		End Function


		''' <summary>
		''' Every GetRecords and GetDataTable overload ends up here.
		''' </summary>
		Public Shared Function GetRecords(byval where as String, byval orderBy as SqlBuilderSortOrder, byVal pageIndex as Integer, byVal pageSize as Integer) As PropertyRecord()


			Dim whereFilter As SqlFilter = Nothing
			' A where that is Nothing, empty or only whitespace leaves whereFilter Nothing; for
			' example, "   " trims to "". AndAlso stops before Trim when where is Nothing, so a
			' missing string raises no exception. The same check recurs in GetRecordCount,
			' GetRecord and Export.
			If Not where Is Nothing AndAlso where.Trim <> "" Then
				whereFilter = New SqlFilter(where)
			End If

			' pageIndex and pageSize go to GetRecordList unchanged; this method makes no range
			' check on them.
			Dim recList As ArrayList = PropertyTable.Instance.GetRecordList(whereFilter, orderBy, pageIndex, pageSize)
			' Type.GetType with a name lacking an assembly part searches the calling assembly and
			' mscorlib; if it returns Nothing, ToArray throws ArgumentNullException. An element
			' that is not a PropertyRecord makes ToArray throw InvalidCastException. An empty list
			' yields an empty array, not Nothing.
			Return CType(recList.ToArray(System.Type.GetType("ZaldaLin.Business.PropertyRecord")), PropertyRecord())

		End Function

		''' <summary>
		''' Counts matching rows; a blank where leaves the filter Nothing as in GetRecords, and
		''' Nothing is passed as the second argument to GetRecordListCount.
		''' </summary>
		Public Shared Function GetRecordCount(byval where as String) As Long
		
			Dim whereFilter As SqlFilter = Nothing
			If Not where Is Nothing AndAlso where.Trim <> "" Then
				whereFilter = New SqlFilter(where)
			End If
			
			Dim countArray As Long = PropertyTable.Instance.GetRecordListCount(whereFilter, Nothing)
			Return countArray
			
		End Function
		
		''' <summary>
		''' Declaring the local with its type makes the call match the (String, SqlBuilderSortOrder)
		''' overload, since under Option Strict it cannot convert to the Boolean taken by the
		''' instance GetRecord.
		''' </summary>
		Public Shared Function GetRecord(byval where as String) As PropertyRecord
		
			Dim orderBy As SqlBuilderSortOrder = Nothing			
			Return GetRecord(where, orderBy)
			
		End Function
		
		''' <summary>
		''' Returns the first matching record under orderBy, or Nothing when none match.
		''' </summary>
		Public Shared Function GetRecord(byval where as String, byval orderBy as SqlBuilderSortOrder) As PropertyRecord
		
			Dim whereFilter As SqlFilter = Nothing
			If Not where Is Nothing AndAlso where.Trim <> "" Then
				whereFilter = New SqlFilter(where)
			End If
			
			' Requests page MIN_PAGE_NUMBER with MIN_BATCH_SIZE instead of MAX_BATCH_SIZE, because
			' only the first element of the list is used.
			Dim recList As ArrayList = PropertyTable.Instance.GetRecordList(whereFilter, orderBy, BaseTable.MIN_PAGE_NUMBER, BaseTable.MIN_BATCH_SIZE)
			Dim recObject As PropertyRecord = Nothing
		
			' An empty result keeps recObject Nothing, so callers must test for Nothing rather
			' than expect an exception.
			If recList.Count > 0 Then
				recObject = CType(recList(0), PropertyRecord)
			End If
			Return recObject
			
		End Function
	
        ''' <summary>
        ''' Built from GetRecords(where), so it carries that overload's MIN_PAGE_NUMBER and
        ''' MAX_BATCH_SIZE limits; all three GetDataTable overloads pass Nothing as
        ''' CreateDataTable's second argument.
        ''' </summary>
        Public Shared Function GetDataTable(byval where as String) As DataTable
		
			Dim recList() As PropertyRecord = GetRecords(where)
			' recList is never Nothing, because GetRecords returns ToArray's result; no matches
			' give an empty array.
			Return PropertyTable.Instance.CreateDataTable(recList, Nothing)		
			
		End Function
		
		''' <summary>
		''' Same as the one-argument version but sorted by orderBy, still limited to MAX_BATCH_SIZE
		''' rows.
		''' </summary>
		Public Shared Function GetDataTable(byval where as String, byval orderBy as SqlBuilderSortOrder) As DataTable
		
			Dim recList() As PropertyRecord = GetRecords(where, orderBy)
			Return PropertyTable.Instance.CreateDataTable(recList, Nothing)
			
		End Function
	
		''' <summary>
		''' Passes caller-chosen paging straight through GetRecords to GetRecordList.
		''' </summary>
		Public Shared Function GetDataTable(byval where as String, byval orderBy as SqlBuilderSortOrder, byVal pageIndex as Integer, byVal pageSize as Integer) As DataTable

            Dim recList() As PropertyRecord = GetRecords(where, orderBy, pageIndex, pageSize)
			Return PropertyTable.Instance.CreateDataTable(recList, Nothing)

		End Function

        Public Shared Sub DeleteRecords(byval where as String)
		
			' Unlike the other helpers, a blank where returns at once instead of passing a Nothing
			' filter on, so "" or "  " never reaches DeleteRecordList.
			If where Is Nothing OrElse where.Trim = "" Then
				Return
			End If
			
			' where is known to be non-blank at this point, so a filter is always built before
			' deleting.
			Dim whereFilter As SqlFilter = New SqlFilter(where)
			PropertyTable.Instance.DeleteRecordList(whereFilter)
			
		End Sub
		
		''' <summary>
		''' Returns the string ExportRecordData produces for the filtered rows; a blank where passes
		''' a Nothing filter, as in GetRecords.
		''' </summary>
		Public Shared Function Export(byval where as String) As String
		
			Dim whereFilter As SqlFilter = Nothing
			If Not where Is Nothing AndAlso where.Trim <> "" Then
				whereFilter = New SqlFilter(where)
			End If
			
			return PropertyTable.Instance.ExportRecordData(whereFilter)			
			
		End Function

	

    End Class
    
    
    
End Namespace
