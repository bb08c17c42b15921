' Wraps one row of the property table and reads and writes each column through the inherited
' GetValue, SetValue and SetString calls. Each call is keyed by a column object taken from the
' shared PropertyTable instance. Every column has two getters, one returning the raw ColumnValue
' and one converting it to a .NET type, plus setters overloaded by input type; a second block
' repeats the same reads and writes as typed properties. The class declares no instance fields, so
' all row state lives in the base record, and a value written through any overload or property is
' what every getter for that column later reads. Instances come only from the protected
' constructors, which hand the base the same TableUtils object that the accessors use for their
' column lookups.
Namespace Business
''' <summary>
''' Both constructors pass TableUtils to the base. Every accessor below therefore resolves its
''' column against the same table object the record was created with, and a new column only needs a
''' matching column property on PropertyTable plus accessors here.
''' </summary>
Public Class BasePropertyRecord
	Inherits BaseClasses.Data.PrimaryKeyRecord
#Region "Shared Structure and Utility Methods"

	''' <summary>
	''' Being Shared and ReadOnly, it is assigned once when the class is first used, and the one
	''' PropertyTable.Instance serves every record. Each accessor reads its column property, such as
	''' Id0Column, from it on every call instead of keeping a copy of the column.
	''' </summary>
	Public Shared ReadOnly TableUtils As PropertyTable = PropertyTable.Instance

#End Region


#Region "Constructors"

	''' <summary>
	''' Takes no source record, so the base starts from the table alone; as the existing note says,
	''' only table or query classes can reach it.
	''' </summary>
	Protected Sub New()
		' The table is the only argument the base receives here, and the GetValue and SetValue
		' calls below rely on it to resolve their column objects.
		MyBase.New(TableUtils)
	End Sub

	' Note: This constructor has "protected" access; records can be created only by the table or query classes.
	Protected Sub New(ByVal record As BaseClasses.Data.PrimaryKeyRecord)
		' Passes both the existing record and the table to the base, so the new wrapper is built
		' from that record's data. Which of its values and flags carry over is decided by the base
		' class, not here.
		MyBase.New(record, TableUtils)
	End Sub

#End Region


#Region "Field object Getters/Setters and Value Getters/Setters"


#Region "Id0Value"

	''' <summary>
	''' Returns the key column's ColumnValue as stored, without converting it. A caller can inspect
	''' the wrapper before choosing a conversion, while GetId0FieldValue does the same read and then
	''' converts.
	''' </summary>
	Public Function GetId0Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Id0Column)
	End Function

	''' <summary>
	''' Converts through ToInt32. Neither this region nor the Id0 property offers a setter, so this
	''' class can read the key column but has no way to write it.
	''' </summary>
	Public Function GetId0FieldValue() As System.Int32
		Return MyBase.GetValue(TableUtils.Id0Column).ToInt32()
	End Function

#End Region

#Region "DescriptionValue"

	''' <summary>
	''' Returns the description column unconverted. GetDescriptionFieldValue reads the same object
	''' and applies ToString to it.
	''' </summary>
	Public Function GetDescriptionValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DescriptionColumn)
	End Function

	''' <summary>
	''' Text columns are read through ToString. What an unset or null column yields is therefore
	''' whatever ColumnValue.ToString returns for that state; nothing here substitutes a default.
	''' </summary>
	Public Function GetDescriptionFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.DescriptionColumn).ToString()
	End Function

	''' <summary>
	''' Accepts a ColumnValue as is. A caller already holding one, for instance from
	''' GetDescriptionValue on another record, can copy it across without converting to text and
	''' back.
	''' </summary>
	Public Sub SetDescriptionFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.DescriptionColumn)
	End Sub

	''' <summary>
	''' Text for a text column is wrapped directly in a new ColumnValue instead of going through
	''' SetString, which the numeric, date, boolean and binary columns use for string input. No
	''' parsing step sits between the argument and the stored value.
	''' </summary>
	Public Sub SetDescriptionFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.DescriptionColumn)
	End Sub

#End Region

#Region "LongDescriptionValue"

	''' <summary>
	''' Follows the same pattern as the description column but targets LongDescriptionColumn, so
	''' reads and writes here never touch the short description.
	''' </summary>
	Public Function GetLongDescriptionValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.LongDescriptionColumn)
	End Function

	''' <summary>
	''' Like the other text getters, it ends in ToString. Callers that must tell an empty value from
	''' an unset one need GetLongDescriptionValue instead.
	''' </summary>
	Public Function GetLongDescriptionFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.LongDescriptionColumn).ToString()
	End Function

	Public Sub SetLongDescriptionFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.LongDescriptionColumn)
	End Sub

	''' <summary>
	''' Wraps the string directly, like the short description setter. Both text setters and the
	''' matching properties build an identical ColumnValue from the same input.
	''' </summary>
	Public Sub SetLongDescriptionFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.LongDescriptionColumn)
	End Sub

#End Region

#Region "Date0Value"

	''' <summary>
	''' This is the only date column in the record. The raw ColumnValue is the way to read it
	''' without the ToDateTime conversion that GetDate0FieldValue and the Date0 property apply.
	''' </summary>
	Public Function GetDate0Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Date0Column)
	End Function

	''' <summary>
	''' The result is a DateTime value, not a nullable one. Whatever ToDateTime returns for an empty
	''' column is what the caller gets.
	''' </summary>
	Public Function GetDate0FieldValue() As System.DateTime
		Return MyBase.GetValue(TableUtils.Date0Column).ToDateTime()
	End Function

	''' <summary>
	''' Copies a prepared ColumnValue straight into the date column. No type check happens in this
	''' class, so the value's contents are whatever the caller built.
	''' </summary>
	Public Sub SetDate0FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Date0Column)
	End Sub

	''' <summary>
	''' Text input is not wrapped in a ColumnValue here. It goes to SetString together with the
	''' column, so parsing the text into a date is left to the base class and its rules for that
	''' column.
	''' </summary>
	Public Sub SetDate0FieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.Date0Column)
	End Sub

	''' <summary>
	''' A DateTime is wrapped directly, so no text parsing is involved. The Date0 property setter
	''' does exactly the same two steps.
	''' </summary>
	Public Sub SetDate0FieldValue(ByVal val As System.DateTime)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Date0Column)
	End Sub

#End Region

#Region "PropertyTypeIdValue"

	''' <summary>
	''' Returns the property type column unconverted. Use this when the stored value must be checked
	''' before it is narrowed to Int32.
	''' </summary>
	Public Function GetPropertyTypeIdValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.PropertyTypeIdColumn)
	End Function

	''' <summary>
	''' Returns Int32, yet the typed setters below accept Double, Decimal and Int64 and none takes
	''' Int32 directly. Reads and writes of this column therefore use different .NET types.
	''' </summary>
	Public Function GetPropertyTypeIdFieldValue() As System.Int32
		Return MyBase.GetValue(TableUtils.PropertyTypeIdColumn).ToInt32()
	End Function

	''' <summary>
	''' Passes the ColumnValue through untouched; this is the only setter for this column that
	''' involves no conversion in either this class or a constructor call.
	''' </summary>
	Public Sub SetPropertyTypeIdFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.PropertyTypeIdColumn)
	End Sub

	''' <summary>
	''' String input goes through SetString like every other non-text column. Text such as "7" is
	''' handed to the base unchanged rather than converted to a number in this class.
	''' </summary>
	Public Sub SetPropertyTypeIdFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.PropertyTypeIdColumn)
	End Sub

	''' <summary>
	''' Wraps a Double without rounding it here, so 7.0 and 7.5 both reach SetValue as given. How a
	''' fractional value is stored, and what ToInt32 later returns for it, rests with ColumnValue
	''' and the base.
	''' </summary>
	Public Sub SetPropertyTypeIdFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.PropertyTypeIdColumn)
	End Sub
	''' <summary>
	''' The Decimal overload likewise performs no range or scale check here before handing the value
	''' to SetValue.
	''' </summary>
	Public Sub SetPropertyTypeIdFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.PropertyTypeIdColumn)
	End Sub
	''' <summary>
	''' With no Int32 overload present, Visual Basic resolves a call with an Integer argument, for
	''' example SetPropertyTypeIdFieldValue(7), to this Int64 version. Int64 is the most specific of
	''' the three widening targets Int64, Decimal and Double.
	''' </summary>
	Public Sub SetPropertyTypeIdFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.PropertyTypeIdColumn)
	End Sub
#End Region

#Region "GarageTypeIdValue"

	''' <summary>
	''' The garage type column mirrors the property type column in shape: an Int32 getter and the
	''' same five setter overloads.
	''' </summary>
	Public Function GetGarageTypeIdValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.GarageTypeIdColumn)
	End Function

	''' <summary>
	''' Reads through ToInt32, whose range ends at 2,147,483,647. The Int64 setter below accepts
	''' larger numbers, such as 3,000,000,000, than this getter's return type can hold.
	''' </summary>
	Public Function GetGarageTypeIdFieldValue() As System.Int32
		Return MyBase.GetValue(TableUtils.GarageTypeIdColumn).ToInt32()
	End Function

	''' <summary>
	''' Hands the caller's ColumnValue to SetValue unchanged.
	''' </summary>
	Public Sub SetGarageTypeIdFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.GarageTypeIdColumn)
	End Sub

	''' <summary>
	''' Text reaches the base through SetString, so any parsing of digits happens there, not in this
	''' class.
	''' </summary>
	Public Sub SetGarageTypeIdFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.GarageTypeIdColumn)
	End Sub

	''' <summary>
	''' A Double argument is stored as given, with no rounding toward the Int32 the getter returns.
	''' </summary>
	Public Sub SetGarageTypeIdFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.GarageTypeIdColumn)
	End Sub
	''' <summary>
	''' Decimal input is wrapped as is; nothing here checks that it has no fractional part.
	''' </summary>
	Public Sub SetGarageTypeIdFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.GarageTypeIdColumn)
	End Sub
	''' <summary>
	''' An Integer argument lands here through widening, as with the property type column. The
	''' GarageTypeId property, by contrast, takes Int32 directly.
	''' </summary>
	Public Sub SetGarageTypeIdFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.GarageTypeIdColumn)
	End Sub
#End Region

#Region "AddressLine1Value"

	''' <summary>
	''' Returns the first address line unconverted; each address line has its own column, and none
	''' of these accessors touches another line's column.
	''' </summary>
	Public Function GetAddressLine1Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AddressLine1Column)
	End Function

	''' <summary>
	''' Converted with ToString, so the text comes back exactly as the column holds it; nothing here
	''' trims or joins it with the second line.
	''' </summary>
	Public Function GetAddressLine1FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AddressLine1Column).ToString()
	End Function

	''' <summary>
	''' Copies the given ColumnValue into the first address line without examining it.
	''' </summary>
	Public Sub SetAddressLine1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AddressLine1Column)
	End Sub

	''' <summary>
	''' Wraps the text directly, so spacing and casing are stored as passed.
	''' </summary>
	Public Sub SetAddressLine1FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AddressLine1Column)
	End Sub

#End Region

#Region "AddressLine2Value"

	''' <summary>
	''' The second address line is independent of the first; setting one leaves the other as it was.
	''' </summary>
	Public Function GetAddressLine2Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AddressLine2Column)
	End Function

	Public Function GetAddressLine2FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AddressLine2Column).ToString()
	End Function

	''' <summary>
	''' Stores the caller's ColumnValue for the second line untouched.
	''' </summary>
	Public Sub SetAddressLine2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AddressLine2Column)
	End Sub

	''' <summary>
	''' No length limit is enforced in this class; any limit would come from the column definition
	''' or the base.
	''' </summary>
	Public Sub SetAddressLine2FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AddressLine2Column)
	End Sub

#End Region

#Region "CityValue"

	''' <summary>
	''' Returns the city column unconverted.
	''' </summary>
	Public Function GetCityValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.CityColumn)
	End Function

	''' <summary>
	''' Yields the city as text through ToString on the stored value.
	''' </summary>
	Public Function GetCityFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.CityColumn).ToString()
	End Function

	Public Sub SetCityFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.CityColumn)
	End Sub

	''' <summary>
	''' Wraps the city text directly in a ColumnValue.
	''' </summary>
	Public Sub SetCityFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.CityColumn)
	End Sub

#End Region

#Region "StateValue"

	''' <summary>
	''' The state column is plain text here; nothing in this class restricts it to a fixed set of
	''' codes.
	''' </summary>
	Public Function GetStateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.StateColumn)
	End Function

	''' <summary>
	''' Reads the state as text with no normalisation of case.
	''' </summary>
	Public Function GetStateFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.StateColumn).ToString()
	End Function

	Public Sub SetStateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.StateColumn)
	End Sub

	''' <summary>
	''' Stores whatever text is passed, whether an abbreviation or a full name.
	''' </summary>
	Public Sub SetStateFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.StateColumn)
	End Sub

#End Region

#Region "ZipValue"

	''' <summary>
	''' The zip column is text, not a number. A code that begins with 0 keeps its leading zero
	''' because no numeric conversion takes place on either path.
	''' </summary>
	Public Function GetZipValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ZipColumn)
	End Function

	''' <summary>
	''' Returns the zip as stored text; digits and separators come back exactly as written.
	''' </summary>
	Public Function GetZipFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.ZipColumn).ToString()
	End Function

	Public Sub SetZipFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.ZipColumn)
	End Sub

	''' <summary>
	''' Wraps the text as given, so a code with or without a trailing extension is stored unchanged.
	''' </summary>
	Public Sub SetZipFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.ZipColumn)
	End Sub

#End Region

#Region "SellerIDValue"

	''' <summary>
	''' The seller ID column is read as Int16, a narrower type than the Int32 used for the two type
	''' columns.
	''' </summary>
	Public Function GetSellerIDValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerIDColumn)
	End Function

	''' <summary>
	''' ToInt16 limits the result to the range -32,768 to 32,767. A value above that, such as
	''' 40,000, can be passed to the Int64 or Double setters but cannot be represented in this
	''' getter's return type.
	''' </summary>
	Public Function GetSellerIDFieldValue() As System.Int16
		Return MyBase.GetValue(TableUtils.SellerIDColumn).ToInt16()
	End Function

	''' <summary>
	''' Takes a ColumnValue unchanged, which bypasses every typed overload.
	''' </summary>
	Public Sub SetSellerIDFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerIDColumn)
	End Sub

	''' <summary>
	''' Text such as "12" goes to SetString rather than being parsed here.
	''' </summary>
	Public Sub SetSellerIDFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.SellerIDColumn)
	End Sub

	''' <summary>
	''' Stores a Double as given, so 12.0 and 12.9 both reach SetValue unrounded.
	''' </summary>
	Public Sub SetSellerIDFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerIDColumn)
	End Sub
	''' <summary>
	''' The Decimal overload does no range check against Int16.
	''' </summary>
	Public Sub SetSellerIDFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerIDColumn)
	End Sub
	''' <summary>
	''' As there is no Int16 or Int32 overload, an Integer or Short argument widens to this Int64
	''' version. The SellerID property, in contrast, accepts only Int16.
	''' </summary>
	Public Sub SetSellerIDFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerIDColumn)
	End Sub
#End Region

#Region "SellerTitleValue"

	''' <summary>
	''' Returns the seller title column unconverted.
	''' </summary>
	Public Function GetSellerTitleValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerTitleColumn)
	End Function

	''' <summary>
	''' Reads the seller title as text.
	''' </summary>
	Public Function GetSellerTitleFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerTitleColumn).ToString()
	End Function

	Public Sub SetSellerTitleFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerTitleColumn)
	End Sub

	''' <summary>
	''' Wraps the seller title text directly.
	''' </summary>
	Public Sub SetSellerTitleFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerTitleColumn)
	End Sub

#End Region

#Region "SellerAddress1Value"

	''' <summary>
	''' The seller's address columns are separate from the property's own address columns; writing
	''' one set never changes the other.
	''' </summary>
	Public Function GetSellerAddress1Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerAddress1Column)
	End Function

	''' <summary>
	''' Returns the seller's first address line through ToString.
	''' </summary>
	Public Function GetSellerAddress1FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerAddress1Column).ToString()
	End Function

	Public Sub SetSellerAddress1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerAddress1Column)
	End Sub

	''' <summary>
	''' Stores the seller's first address line as passed.
	''' </summary>
	Public Sub SetSellerAddress1FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerAddress1Column)
	End Sub

#End Region

#Region "SellerAddress2Value"

	''' <summary>
	''' Returns the seller's second address line unconverted.
	''' </summary>
	Public Function GetSellerAddress2Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerAddress2Column)
	End Function

	Public Function GetSellerAddress2FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerAddress2Column).ToString()
	End Function

	Public Sub SetSellerAddress2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerAddress2Column)
	End Sub

	''' <summary>
	''' Stores the second line independently of the first.
	''' </summary>
	Public Sub SetSellerAddress2FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerAddress2Column)
	End Sub

#End Region

#Region "SellerCityValue"

	''' <summary>
	''' Returns the seller city column unconverted.
	''' </summary>
	Public Function GetSellerCityValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerCityColumn)
	End Function

	Public Function GetSellerCityFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerCityColumn).ToString()
	End Function

	Public Sub SetSellerCityFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerCityColumn)
	End Sub

	''' <summary>
	''' Wraps the seller city text directly.
	''' </summary>
	Public Sub SetSellerCityFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerCityColumn)
	End Sub

#End Region

#Region "SellerStateValue"

	''' <summary>
	''' Returns the seller state column unconverted; like the property's state, it is unrestricted
	''' text.
	''' </summary>
	Public Function GetSellerStateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerStateColumn)
	End Function

	Public Function GetSellerStateFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerStateColumn).ToString()
	End Function

	Public Sub SetSellerStateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerStateColumn)
	End Sub

	''' <summary>
	''' Stores the seller state text as passed.
	''' </summary>
	Public Sub SetSellerStateFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerStateColumn)
	End Sub

#End Region

#Region "SellerZipValue"

	''' <summary>
	''' The seller zip is text, so leading zeros survive, as with the property zip.
	''' </summary>
	Public Function GetSellerZipValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerZipColumn)
	End Function

	Public Function GetSellerZipFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerZipColumn).ToString()
	End Function

	Public Sub SetSellerZipFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerZipColumn)
	End Sub

	''' <summary>
	''' Wraps the seller zip text without numeric conversion.
	''' </summary>
	Public Sub SetSellerZipFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerZipColumn)
	End Sub

#End Region

#Region "SellerCountryValue"

	''' <summary>
	''' The country appears only among the seller and agent columns; the property's own address has
	''' no country column in this record.
	''' </summary>
	Public Function GetSellerCountryValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerCountryColumn)
	End Function

	''' <summary>
	''' Returns the seller country as text.
	''' </summary>
	Public Function GetSellerCountryFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerCountryColumn).ToString()
	End Function

	Public Sub SetSellerCountryFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerCountryColumn)
	End Sub

	''' <summary>
	''' Stores the seller country text unchanged.
	''' </summary>
	Public Sub SetSellerCountryFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerCountryColumn)
	End Sub

#End Region

#Region "SellerTelephoneValue"

	''' <summary>
	''' Phone numbers are text columns, so formatting characters such as spaces, dashes and brackets
	''' are kept exactly as written.
	''' </summary>
	Public Function GetSellerTelephoneValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerTelephoneColumn)
	End Function

	''' <summary>
	''' Returns the first seller telephone as text.
	''' </summary>
	Public Function GetSellerTelephoneFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerTelephoneColumn).ToString()
	End Function

	Public Sub SetSellerTelephoneFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerTelephoneColumn)
	End Sub

	''' <summary>
	''' Wraps the first seller telephone text directly.
	''' </summary>
	Public Sub SetSellerTelephoneFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerTelephoneColumn)
	End Sub

#End Region

#Region "SellerTelephone2Value"

	''' <summary>
	''' The second telephone has its own column and is not checked against the first.
	''' </summary>
	Public Function GetSellerTelephone2Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerTelephone2Column)
	End Function

	Public Function GetSellerTelephone2FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerTelephone2Column).ToString()
	End Function

	Public Sub SetSellerTelephone2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerTelephone2Column)
	End Sub

	''' <summary>
	''' Stores the second seller telephone as passed.
	''' </summary>
	Public Sub SetSellerTelephone2FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerTelephone2Column)
	End Sub

#End Region

#Region "SellerFaxValue"

	''' <summary>
	''' Returns the seller fax column unconverted.
	''' </summary>
	Public Function GetSellerFaxValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerFaxColumn)
	End Function

	Public Function GetSellerFaxFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerFaxColumn).ToString()
	End Function

	Public Sub SetSellerFaxFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerFaxColumn)
	End Sub

	''' <summary>
	''' Wraps the seller fax text directly.
	''' </summary>
	Public Sub SetSellerFaxFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerFaxColumn)
	End Sub

#End Region

#Region "SellerEmailValue"

	''' <summary>
	''' The email column is plain text; nothing in this class checks its format.
	''' </summary>
	Public Function GetSellerEmailValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerEmailColumn)
	End Function

	Public Function GetSellerEmailFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerEmailColumn).ToString()
	End Function

	Public Sub SetSellerEmailFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerEmailColumn)
	End Sub

	''' <summary>
	''' Stores the seller email text exactly as given.
	''' </summary>
	Public Sub SetSellerEmailFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerEmailColumn)
	End Sub

#End Region

#Region "SellerWebPageValue"

	''' <summary>
	''' Returns the web page column unconverted; it is held as text, not as a parsed address.
	''' </summary>
	Public Function GetSellerWebPageValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SellerWebPageColumn)
	End Function

	Public Function GetSellerWebPageFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SellerWebPageColumn).ToString()
	End Function

	Public Sub SetSellerWebPageFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SellerWebPageColumn)
	End Sub

	''' <summary>
	''' Wraps the web page text without validating it.
	''' </summary>
	Public Sub SetSellerWebPageFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SellerWebPageColumn)
	End Sub

#End Region

#Region "AgentIDValue"

	''' <summary>
	''' The agent ID column mirrors the seller ID column: it is read as Int16 and set through
	''' String, Double, Decimal and Int64 overloads.
	''' </summary>
	Public Function GetAgentIDValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentIDColumn)
	End Function

	''' <summary>
	''' ToInt16 bounds the result to -32,768 through 32,767, the same limit as the seller ID.
	''' </summary>
	Public Function GetAgentIDFieldValue() As System.Int16
		Return MyBase.GetValue(TableUtils.AgentIDColumn).ToInt16()
	End Function

	''' <summary>
	''' Hands a prepared ColumnValue to SetValue untouched.
	''' </summary>
	Public Sub SetAgentIDFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentIDColumn)
	End Sub

	''' <summary>
	''' Text input for the agent ID goes to SetString, not through a parse in this class.
	''' </summary>
	Public Sub SetAgentIDFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.AgentIDColumn)
	End Sub

	''' <summary>
	''' Wraps a Double without rounding it toward Int16.
	''' </summary>
	Public Sub SetAgentIDFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentIDColumn)
	End Sub
	''' <summary>
	''' Wraps a Decimal without a range check.
	''' </summary>
	Public Sub SetAgentIDFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentIDColumn)
	End Sub
	''' <summary>
	''' An Integer argument widens to this overload, since no narrower integer overload exists.
	''' </summary>
	Public Sub SetAgentIDFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentIDColumn)
	End Sub
#End Region

#Region "AgentTitleValue"

	''' <summary>
	''' Agent contact columns run parallel to the seller ones, each with its own column, so seller
	''' and agent data never overwrite each other.
	''' </summary>
	Public Function GetAgentTitleValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentTitleColumn)
	End Function

	''' <summary>
	''' Returns the agent title as text.
	''' </summary>
	Public Function GetAgentTitleFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentTitleColumn).ToString()
	End Function

	Public Sub SetAgentTitleFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentTitleColumn)
	End Sub

	''' <summary>
	''' Wraps the agent title text directly.
	''' </summary>
	Public Sub SetAgentTitleFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentTitleColumn)
	End Sub

#End Region

#Region "AgentAddress1Value"

	''' <summary>
	''' Returns the agent's first address line unconverted.
	''' </summary>
	Public Function GetAgentAddress1Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentAddress1Column)
	End Function

	Public Function GetAgentAddress1FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentAddress1Column).ToString()
	End Function

	Public Sub SetAgentAddress1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentAddress1Column)
	End Sub

	''' <summary>
	''' Stores the agent's first address line as passed.
	''' </summary>
	Public Sub SetAgentAddress1FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentAddress1Column)
	End Sub

#End Region

#Region "AgentAddress2Value"

	''' <summary>
	''' Returns the agent's second address line unconverted.
	''' </summary>
	Public Function GetAgentAddress2Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentAddress2Column)
	End Function

	Public Function GetAgentAddress2FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentAddress2Column).ToString()
	End Function

	Public Sub SetAgentAddress2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentAddress2Column)
	End Sub

	''' <summary>
	''' Stores the agent's second address line independently of the first.
	''' </summary>
	Public Sub SetAgentAddress2FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentAddress2Column)
	End Sub

#End Region

#Region "AgentCityValue"

	''' <summary>
	''' Returns the agent city column unconverted.
	''' </summary>
	Public Function GetAgentCityValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentCityColumn)
	End Function

	Public Function GetAgentCityFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentCityColumn).ToString()
	End Function

	Public Sub SetAgentCityFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentCityColumn)
	End Sub

	''' <summary>
	''' Wraps the agent city text directly.
	''' </summary>
	Public Sub SetAgentCityFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentCityColumn)
	End Sub

#End Region

#Region "AgentStateValue"

	''' <summary>
	''' Returns the agent state column unconverted.
	''' </summary>
	Public Function GetAgentStateValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentStateColumn)
	End Function

	Public Function GetAgentStateFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentStateColumn).ToString()
	End Function

	Public Sub SetAgentStateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentStateColumn)
	End Sub

	''' <summary>
	''' Stores the agent state text as given.
	''' </summary>
	Public Sub SetAgentStateFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentStateColumn)
	End Sub

#End Region

#Region "AgentZipValue"

	''' <summary>
	''' The agent zip is text, so leading zeros are kept.
	''' </summary>
	Public Function GetAgentZipValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentZipColumn)
	End Function

	Public Function GetAgentZipFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentZipColumn).ToString()
	End Function

	Public Sub SetAgentZipFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentZipColumn)
	End Sub

	''' <summary>
	''' Wraps the agent zip text without numeric conversion.
	''' </summary>
	Public Sub SetAgentZipFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentZipColumn)
	End Sub

#End Region

#Region "AgentCountryValue"

	''' <summary>
	''' Returns the agent country column unconverted.
	''' </summary>
	Public Function GetAgentCountryValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentCountryColumn)
	End Function

	Public Function GetAgentCountryFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentCountryColumn).ToString()
	End Function

	Public Sub SetAgentCountryFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentCountryColumn)
	End Sub

	''' <summary>
	''' Stores the agent country text as passed.
	''' </summary>
	Public Sub SetAgentCountryFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentCountryColumn)
	End Sub

#End Region

#Region "AgentTelephoneValue"

	''' <summary>
	''' Returns the first agent telephone unconverted.
	''' </summary>
	Public Function GetAgentTelephoneValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentTelephoneColumn)
	End Function

	Public Function GetAgentTelephoneFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentTelephoneColumn).ToString()
	End Function

	Public Sub SetAgentTelephoneFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentTelephoneColumn)
	End Sub

	''' <summary>
	''' Wraps the first agent telephone text with its formatting intact.
	''' </summary>
	Public Sub SetAgentTelephoneFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentTelephoneColumn)
	End Sub

#End Region

#Region "AgentTelephone2Value"

	''' <summary>
	''' Returns the second agent telephone unconverted.
	''' </summary>
	Public Function GetAgentTelephone2Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentTelephone2Column)
	End Function

	Public Function GetAgentTelephone2FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentTelephone2Column).ToString()
	End Function

	Public Sub SetAgentTelephone2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentTelephone2Column)
	End Sub

	''' <summary>
	''' Stores the second agent telephone independently of the first.
	''' </summary>
	Public Sub SetAgentTelephone2FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentTelephone2Column)
	End Sub

#End Region

#Region "AgentFaxValue"

	''' <summary>
	''' Returns the agent fax column unconverted.
	''' </summary>
	Public Function GetAgentFaxValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentFaxColumn)
	End Function

	Public Function GetAgentFaxFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentFaxColumn).ToString()
	End Function

	Public Sub SetAgentFaxFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentFaxColumn)
	End Sub

	''' <summary>
	''' Wraps the agent fax text directly.
	''' </summary>
	Public Sub SetAgentFaxFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentFaxColumn)
	End Sub

#End Region

#Region "AgentEmailValue"

	''' <summary>
	''' Returns the agent email column unconverted; its format is not checked here.
	''' </summary>
	Public Function GetAgentEmailValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentEmailColumn)
	End Function

	Public Function GetAgentEmailFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentEmailColumn).ToString()
	End Function

	Public Sub SetAgentEmailFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentEmailColumn)
	End Sub

	''' <summary>
	''' Stores the agent email text as given.
	''' </summary>
	Public Sub SetAgentEmailFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentEmailColumn)
	End Sub

#End Region

#Region "AgentWebPageValue"

	''' <summary>
	''' Returns the agent web page column unconverted.
	''' </summary>
	Public Function GetAgentWebPageValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AgentWebPageColumn)
	End Function

	Public Function GetAgentWebPageFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.AgentWebPageColumn).ToString()
	End Function

	Public Sub SetAgentWebPageFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AgentWebPageColumn)
	End Sub

	''' <summary>
	''' Wraps the agent web page text without validation.
	''' </summary>
	Public Sub SetAgentWebPageFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AgentWebPageColumn)
	End Sub

#End Region

#Region "CurrencyValue"

	''' <summary>
	''' Currency is a text column, separate from the three price columns, which are Double. Nothing
	''' in this class links a currency value to how the prices are read or written.
	''' </summary>
	Public Function GetCurrencyValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.CurrencyColumn)
	End Function

	''' <summary>
	''' Returns the currency text as stored.
	''' </summary>
	Public Function GetCurrencyFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.CurrencyColumn).ToString()
	End Function

	Public Sub SetCurrencyFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.CurrencyColumn)
	End Sub

	''' <summary>
	''' Wraps the currency text directly.
	''' </summary>
	Public Sub SetCurrencyFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.CurrencyColumn)
	End Sub

#End Region

#Region "ListPriceValue"

	''' <summary>
	''' The list price is read as Double. The raw ColumnValue lets a caller look at the stored value
	''' before that conversion.
	''' </summary>
	Public Function GetListPriceValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ListPriceColumn)
	End Function

	Public Function GetListPriceFieldValue() As System.Double
		Return MyBase.GetValue(TableUtils.ListPriceColumn).ToDouble()
	End Function

	''' <summary>
	''' Passes a ColumnValue through unchanged, keeping whatever numeric type it already wraps.
	''' </summary>
	Public Sub SetListPriceFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.ListPriceColumn)
	End Sub

	''' <summary>
	''' Price text, such as "250000", goes to SetString for the base to interpret.
	''' </summary>
	Public Sub SetListPriceFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.ListPriceColumn)
	End Sub

	''' <summary>
	''' This is the overload whose type matches the getter and the ListPrice property.
	''' </summary>
	Public Sub SetListPriceFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.ListPriceColumn)
	End Sub
	''' <summary>
	''' Keeps the Decimal's exact digits in the ColumnValue; any loss happens only when the value is
	''' later read back as Double.
	''' </summary>
	Public Sub SetListPriceFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.ListPriceColumn)
	End Sub
	''' <summary>
	''' Takes whole amounts, so an Integer price widens to this overload when the Double one is not
	''' chosen. Visual Basic prefers Int64 for an Integer argument.
	''' </summary>
	Public Sub SetListPriceFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.ListPriceColumn)
	End Sub
#End Region

#Region "RepairCostsValue"

	''' <summary>
	''' Repair costs follow the same Double pattern as the list price, in a separate column.
	''' </summary>
	Public Function GetRepairCostsValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.RepairCostsColumn)
	End Function

	Public Function GetRepairCostsFieldValue() As System.Double
		Return MyBase.GetValue(TableUtils.RepairCostsColumn).ToDouble()
	End Function

	Public Sub SetRepairCostsFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.RepairCostsColumn)
	End Sub

	''' <summary>
	''' Text goes through SetString, like the other numeric columns.
	''' </summary>
	Public Sub SetRepairCostsFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.RepairCostsColumn)
	End Sub

	''' <summary>
	''' Stores a Double as given.
	''' </summary>
	Public Sub SetRepairCostsFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RepairCostsColumn)
	End Sub
	''' <summary>
	''' Wraps a Decimal without converting it first.
	''' </summary>
	Public Sub SetRepairCostsFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RepairCostsColumn)
	End Sub
	''' <summary>
	''' An Integer amount widens to this Int64 overload.
	''' </summary>
	Public Sub SetRepairCostsFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RepairCostsColumn)
	End Sub
#End Region

#Region "SalesPriceValue"

	''' <summary>
	''' The sales price is a third, independent Double column; no accessor here derives it from the
	''' list price or repair costs.
	''' </summary>
	Public Function GetSalesPriceValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SalesPriceColumn)
	End Function

	Public Function GetSalesPriceFieldValue() As System.Double
		Return MyBase.GetValue(TableUtils.SalesPriceColumn).ToDouble()
	End Function

	Public Sub SetSalesPriceFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SalesPriceColumn)
	End Sub

	''' <summary>
	''' Sales price text is passed to SetString unchanged.
	''' </summary>
	Public Sub SetSalesPriceFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.SalesPriceColumn)
	End Sub

	''' <summary>
	''' Stores a Double sales price as given.
	''' </summary>
	Public Sub SetSalesPriceFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SalesPriceColumn)
	End Sub
	''' <summary>
	''' Wraps a Decimal sales price directly.
	''' </summary>
	Public Sub SetSalesPriceFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SalesPriceColumn)
	End Sub
	''' <summary>
	''' Receives Integer sales prices by widening.
	''' </summary>
	Public Sub SetSalesPriceFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SalesPriceColumn)
	End Sub
#End Region

#Region "Style0Value"

	''' <summary>
	''' Returns the style column unconverted; it is free text.
	''' </summary>
	Public Function GetStyle0Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Style0Column)
	End Function

	''' <summary>
	''' Reads the style as text.
	''' </summary>
	Public Function GetStyle0FieldValue() As System.String
		Return MyBase.GetValue(TableUtils.Style0Column).ToString()
	End Function

	Public Sub SetStyle0FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Style0Column)
	End Sub

	''' <summary>
	''' Wraps the style text directly.
	''' </summary>
	Public Sub SetStyle0FieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Style0Column)
	End Sub

#End Region

#Region "SiteViewValue"

	''' <summary>
	''' Returns the site view column unconverted.
	''' </summary>
	Public Function GetSiteViewValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SiteViewColumn)
	End Function

	Public Function GetSiteViewFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.SiteViewColumn).ToString()
	End Function

	Public Sub SetSiteViewFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SiteViewColumn)
	End Sub

	''' <summary>
	''' Stores site view text as passed.
	''' </summary>
	Public Sub SetSiteViewFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SiteViewColumn)
	End Sub

#End Region

#Region "SquareFeetValue"

	''' <summary>
	''' Square footage is read as Double, so fractional areas can be held if the column allows them.
	''' </summary>
	Public Function GetSquareFeetValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SquareFeetColumn)
	End Function

	Public Function GetSquareFeetFieldValue() As System.Double
		Return MyBase.GetValue(TableUtils.SquareFeetColumn).ToDouble()
	End Function

	Public Sub SetSquareFeetFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SquareFeetColumn)
	End Sub

	''' <summary>
	''' Area text goes to SetString for parsing by the base.
	''' </summary>
	Public Sub SetSquareFeetFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.SquareFeetColumn)
	End Sub

	''' <summary>
	''' Stores a Double area such as 1850.5 as given.
	''' </summary>
	Public Sub SetSquareFeetFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SquareFeetColumn)
	End Sub
	''' <summary>
	''' Wraps a Decimal area without conversion.
	''' </summary>
	Public Sub SetSquareFeetFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SquareFeetColumn)
	End Sub
	''' <summary>
	''' A whole-number area, such as an Integer 1850, resolves to this Int64 overload.
	''' </summary>
	Public Sub SetSquareFeetFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SquareFeetColumn)
	End Sub
#End Region

#Region "RoomsValue"

	''' <summary>
	''' Rooms are read as Int16, so the count must lie between -32,768 and 32,767 to be returned.
	''' </summary>
	Public Function GetRoomsValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.RoomsColumn)
	End Function

	''' <summary>
	''' Converts the room count through ToInt16.
	''' </summary>
	Public Function GetRoomsFieldValue() As System.Int16
		Return MyBase.GetValue(TableUtils.RoomsColumn).ToInt16()
	End Function

	Public Sub SetRoomsFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.RoomsColumn)
	End Sub

	''' <summary>
	''' Text counts go to SetString.
	''' </summary>
	Public Sub SetRoomsFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.RoomsColumn)
	End Sub

	''' <summary>
	''' A Double such as 4.5 reaches SetValue unrounded, while the getter reads Int16. What ToInt16
	''' makes of a fraction is up to ColumnValue.
	''' </summary>
	Public Sub SetRoomsFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RoomsColumn)
	End Sub
	''' <summary>
	''' Decimal counts are stored without a scale check.
	''' </summary>
	Public Sub SetRoomsFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RoomsColumn)
	End Sub
	''' <summary>
	''' Integer counts widen to this overload.
	''' </summary>
	Public Sub SetRoomsFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RoomsColumn)
	End Sub
#End Region

#Region "BathroomsValue"

	''' <summary>
	''' Bathrooms are also read as Int16, even though the setters accept fractional Double and
	''' Decimal values.
	''' </summary>
	Public Function GetBathroomsValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.BathroomsColumn)
	End Function

	''' <summary>
	''' A value stored as 2.5 through the Double overload is read back here through ToInt16, whose
	''' result type holds only whole numbers.
	''' </summary>
	Public Function GetBathroomsFieldValue() As System.Int16
		Return MyBase.GetValue(TableUtils.BathroomsColumn).ToInt16()
	End Function

	Public Sub SetBathroomsFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.BathroomsColumn)
	End Sub

	''' <summary>
	''' Bathroom text goes to SetString.
	''' </summary>
	Public Sub SetBathroomsFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.BathroomsColumn)
	End Sub

	''' <summary>
	''' Stores a Double bathroom count as given.
	''' </summary>
	Public Sub SetBathroomsFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.BathroomsColumn)
	End Sub
	''' <summary>
	''' Stores a Decimal bathroom count as given.
	''' </summary>
	Public Sub SetBathroomsFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.BathroomsColumn)
	End Sub
	''' <summary>
	''' Integer bathroom counts resolve to this Int64 overload.
	''' </summary>
	Public Sub SetBathroomsFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.BathroomsColumn)
	End Sub
#End Region

#Region "BedroomsValue"

	''' <summary>
	''' The bedroom count uses the same Int16 read and overload set as rooms and bathrooms.
	''' </summary>
	Public Function GetBedroomsValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.BedroomsColumn)
	End Function

	''' <summary>
	''' Converts the bedroom count through ToInt16.
	''' </summary>
	Public Function GetBedroomsFieldValue() As System.Int16
		Return MyBase.GetValue(TableUtils.BedroomsColumn).ToInt16()
	End Function

	Public Sub SetBedroomsFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.BedroomsColumn)
	End Sub

	''' <summary>
	''' Bedroom text goes to SetString.
	''' </summary>
	Public Sub SetBedroomsFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.BedroomsColumn)
	End Sub

	''' <summary>
	''' Stores a Double bedroom count without rounding.
	''' </summary>
	Public Sub SetBedroomsFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.BedroomsColumn)
	End Sub
	''' <summary>
	''' Stores a Decimal bedroom count without a range check.
	''' </summary>
	Public Sub SetBedroomsFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.BedroomsColumn)
	End Sub
	''' <summary>
	''' Integer bedroom counts widen to this overload.
	''' </summary>
	Public Sub SetBedroomsFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.BedroomsColumn)
	End Sub
#End Region

#Region "YearBuiltValue"

	''' <summary>
	''' The year built is an Int16; any four-digit year fits within its upper limit of 32,767.
	''' </summary>
	Public Function GetYearBuiltValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.YearBuiltColumn)
	End Function

	''' <summary>
	''' Converts the year through ToInt16.
	''' </summary>
	Public Function GetYearBuiltFieldValue() As System.Int16
		Return MyBase.GetValue(TableUtils.YearBuiltColumn).ToInt16()
	End Function

	Public Sub SetYearBuiltFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.YearBuiltColumn)
	End Sub

	''' <summary>
	''' Year text, such as "1975", goes to SetString.
	''' </summary>
	Public Sub SetYearBuiltFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.YearBuiltColumn)
	End Sub

	''' <summary>
	''' Stores a Double year as given.
	''' </summary>
	Public Sub SetYearBuiltFieldValue(ByVal val As System.Double)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.YearBuiltColumn)
	End Sub
	''' <summary>
	''' Stores a Decimal year as given.
	''' </summary>
	Public Sub SetYearBuiltFieldValue(ByVal val As System.Decimal)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.YearBuiltColumn)
	End Sub
	''' <summary>
	''' An Integer year widens to this Int64 overload, while the YearBuilt property requires Int16.
	''' </summary>
	Public Sub SetYearBuiltFieldValue(ByVal val As System.Int64)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.YearBuiltColumn)
	End Sub
#End Region

#Region "HeatValue"

	''' <summary>
	''' Heat is a text column, unlike the feature flags that follow, which are Boolean.
	''' </summary>
	Public Function GetHeatValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.HeatColumn)
	End Function

	''' <summary>
	''' Reads the heat description as text.
	''' </summary>
	Public Function GetHeatFieldValue() As System.String
		Return MyBase.GetValue(TableUtils.HeatColumn).ToString()
	End Function

	Public Sub SetHeatFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.HeatColumn)
	End Sub

	''' <summary>
	''' Wraps the heat text directly.
	''' </summary>
	Public Sub SetHeatFieldValue(ByVal val As System.String)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.HeatColumn)
	End Sub

#End Region

#Region "PoolValue"

	''' <summary>
	''' Pool is the first of the Boolean feature columns. All of them share this getter, String and
	''' Boolean setter shape.
	''' </summary>
	Public Function GetPoolValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.PoolColumn)
	End Function

	''' <summary>
	''' Converts through ToBoolean; the result is a plain Boolean, so an unset column yields
	''' whatever ToBoolean returns rather than a third state.
	''' </summary>
	Public Function GetPoolFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.PoolColumn).ToBoolean()
	End Function

	''' <summary>
	''' Passes a ColumnValue through, which is the only way to write a value other than a plain
	''' Boolean or text.
	''' </summary>
	Public Sub SetPoolFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.PoolColumn)
	End Sub

	''' <summary>
	''' Text such as "True" is sent to SetString, so which spellings count as true is decided by the
	''' base.
	''' </summary>
	Public Sub SetPoolFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.PoolColumn)
	End Sub

	''' <summary>
	''' A Boolean is wrapped directly with no text step.
	''' </summary>
	Public Sub SetPoolFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.PoolColumn)
	End Sub

#End Region

#Region "AirConditioningValue"

	''' <summary>
	''' Returns the air conditioning flag unconverted.
	''' </summary>
	Public Function GetAirConditioningValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.AirConditioningColumn)
	End Function

	''' <summary>
	''' Reads the air conditioning flag through ToBoolean.
	''' </summary>
	Public Function GetAirConditioningFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.AirConditioningColumn).ToBoolean()
	End Function

	Public Sub SetAirConditioningFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.AirConditioningColumn)
	End Sub

	''' <summary>
	''' Air conditioning text goes to SetString.
	''' </summary>
	Public Sub SetAirConditioningFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.AirConditioningColumn)
	End Sub

	''' <summary>
	''' Wraps a Boolean air conditioning flag directly.
	''' </summary>
	Public Sub SetAirConditioningFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.AirConditioningColumn)
	End Sub

#End Region

#Region "CompactorTrashValue"

	''' <summary>
	''' Returns the compactor flag unconverted.
	''' </summary>
	Public Function GetCompactorTrashValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.CompactorTrashColumn)
	End Function

	Public Function GetCompactorTrashFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.CompactorTrashColumn).ToBoolean()
	End Function

	Public Sub SetCompactorTrashFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.CompactorTrashColumn)
	End Sub

	''' <summary>
	''' Compactor text goes to SetString.
	''' </summary>
	Public Sub SetCompactorTrashFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.CompactorTrashColumn)
	End Sub

	Public Sub SetCompactorTrashFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.CompactorTrashColumn)
	End Sub

#End Region

#Region "DishwasherValue"

	''' <summary>
	''' Returns the dishwasher flag unconverted.
	''' </summary>
	Public Function GetDishwasherValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DishwasherColumn)
	End Function

	Public Function GetDishwasherFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.DishwasherColumn).ToBoolean()
	End Function

	Public Sub SetDishwasherFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.DishwasherColumn)
	End Sub

	''' <summary>
	''' Dishwasher text goes to SetString.
	''' </summary>
	Public Sub SetDishwasherFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.DishwasherColumn)
	End Sub

	Public Sub SetDishwasherFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.DishwasherColumn)
	End Sub

#End Region

#Region "DisposalValue"

	''' <summary>
	''' Returns the disposal flag unconverted.
	''' </summary>
	Public Function GetDisposalValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DisposalColumn)
	End Function

	Public Function GetDisposalFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.DisposalColumn).ToBoolean()
	End Function

	Public Sub SetDisposalFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.DisposalColumn)
	End Sub

	''' <summary>
	''' Disposal text goes to SetString.
	''' </summary>
	Public Sub SetDisposalFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.DisposalColumn)
	End Sub

	Public Sub SetDisposalFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.DisposalColumn)
	End Sub

#End Region

#Region "DryerValue"

	''' <summary>
	''' Returns the dryer flag unconverted.
	''' </summary>
	Public Function GetDryerValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.DryerColumn)
	End Function

	Public Function GetDryerFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.DryerColumn).ToBoolean()
	End Function

	Public Sub SetDryerFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.DryerColumn)
	End Sub

	''' <summary>
	''' Dryer text goes to SetString.
	''' </summary>
	Public Sub SetDryerFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.DryerColumn)
	End Sub

	Public Sub SetDryerFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.DryerColumn)
	End Sub

#End Region

#Region "FireplaceValue"

	''' <summary>
	''' Returns the fireplace flag unconverted.
	''' </summary>
	Public Function GetFireplaceValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.FireplaceColumn)
	End Function

	Public Function GetFireplaceFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.FireplaceColumn).ToBoolean()
	End Function

	Public Sub SetFireplaceFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.FireplaceColumn)
	End Sub

	''' <summary>
	''' Fireplace text goes to SetString.
	''' </summary>
	Public Sub SetFireplaceFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.FireplaceColumn)
	End Sub

	Public Sub SetFireplaceFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.FireplaceColumn)
	End Sub

#End Region

#Region "FreezerValue"

	''' <summary>
	''' Returns the freezer flag unconverted.
	''' </summary>
	Public Function GetFreezerValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.FreezerColumn)
	End Function

	Public Function GetFreezerFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.FreezerColumn).ToBoolean()
	End Function

	Public Sub SetFreezerFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.FreezerColumn)
	End Sub

	''' <summary>
	''' Freezer text goes to SetString.
	''' </summary>
	Public Sub SetFreezerFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.FreezerColumn)
	End Sub

	Public Sub SetFreezerFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.FreezerColumn)
	End Sub

#End Region

#Region "IntercomValue"

	''' <summary>
	''' Returns the intercom flag unconverted.
	''' </summary>
	Public Function GetIntercomValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.IntercomColumn)
	End Function

	Public Function GetIntercomFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.IntercomColumn).ToBoolean()
	End Function

	Public Sub SetIntercomFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.IntercomColumn)
	End Sub

	''' <summary>
	''' Intercom text goes to SetString.
	''' </summary>
	Public Sub SetIntercomFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.IntercomColumn)
	End Sub

	Public Sub SetIntercomFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.IntercomColumn)
	End Sub

#End Region

#Region "MicrowaveValue"

	''' <summary>
	''' Returns the microwave flag unconverted.
	''' </summary>
	Public Function GetMicrowaveValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.MicrowaveColumn)
	End Function

	Public Function GetMicrowaveFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.MicrowaveColumn).ToBoolean()
	End Function

	Public Sub SetMicrowaveFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.MicrowaveColumn)
	End Sub

	''' <summary>
	''' Microwave text goes to SetString.
	''' </summary>
	Public Sub SetMicrowaveFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.MicrowaveColumn)
	End Sub

	Public Sub SetMicrowaveFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.MicrowaveColumn)
	End Sub

#End Region

#Region "OvenRangeValue"

	''' <summary>
	''' Returns the oven range flag unconverted.
	''' </summary>
	Public Function GetOvenRangeValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.OvenRangeColumn)
	End Function

	Public Function GetOvenRangeFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.OvenRangeColumn).ToBoolean()
	End Function

	Public Sub SetOvenRangeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.OvenRangeColumn)
	End Sub

	''' <summary>
	''' Oven range text goes to SetString.
	''' </summary>
	Public Sub SetOvenRangeFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.OvenRangeColumn)
	End Sub

	Public Sub SetOvenRangeFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.OvenRangeColumn)
	End Sub

#End Region

#Region "RefrigeratorValue"

	''' <summary>
	''' Returns the refrigerator flag unconverted.
	''' </summary>
	Public Function GetRefrigeratorValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.RefrigeratorColumn)
	End Function

	Public Function GetRefrigeratorFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.RefrigeratorColumn).ToBoolean()
	End Function

	Public Sub SetRefrigeratorFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.RefrigeratorColumn)
	End Sub

	''' <summary>
	''' Refrigerator text goes to SetString.
	''' </summary>
	Public Sub SetRefrigeratorFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.RefrigeratorColumn)
	End Sub

	Public Sub SetRefrigeratorFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.RefrigeratorColumn)
	End Sub

#End Region

#Region "StorageRoomValue"

	''' <summary>
	''' Returns the storage room flag unconverted.
	''' </summary>
	Public Function GetStorageRoomValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.StorageRoomColumn)
	End Function

	Public Function GetStorageRoomFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.StorageRoomColumn).ToBoolean()
	End Function

	Public Sub SetStorageRoomFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.StorageRoomColumn)
	End Sub

	''' <summary>
	''' Storage room text goes to SetString.
	''' </summary>
	Public Sub SetStorageRoomFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.StorageRoomColumn)
	End Sub

	Public Sub SetStorageRoomFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.StorageRoomColumn)
	End Sub

#End Region

#Region "TVCableDishValue"

	''' <summary>
	''' Returns the television flag unconverted.
	''' </summary>
	Public Function GetTVCableDishValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.TVCableDishColumn)
	End Function

	Public Function GetTVCableDishFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.TVCableDishColumn).ToBoolean()
	End Function

	Public Sub SetTVCableDishFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.TVCableDishColumn)
	End Sub

	''' <summary>
	''' Television flag text goes to SetString.
	''' </summary>
	Public Sub SetTVCableDishFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.TVCableDishColumn)
	End Sub

	Public Sub SetTVCableDishFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.TVCableDishColumn)
	End Sub

#End Region

#Region "WasherValue"

	''' <summary>
	''' The washer flag and the washer softener flag below are separate columns; setting one never
	''' changes the other.
	''' </summary>
	Public Function GetWasherValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WasherColumn)
	End Function

	Public Function GetWasherFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.WasherColumn).ToBoolean()
	End Function

	Public Sub SetWasherFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.WasherColumn)
	End Sub

	''' <summary>
	''' Washer text goes to SetString.
	''' </summary>
	Public Sub SetWasherFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.WasherColumn)
	End Sub

	Public Sub SetWasherFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.WasherColumn)
	End Sub

#End Region

#Region "WasherSoftenerValue"

	''' <summary>
	''' Returns the softener flag unconverted.
	''' </summary>
	Public Function GetWasherSoftenerValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.WasherSoftenerColumn)
	End Function

	Public Function GetWasherSoftenerFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.WasherSoftenerColumn).ToBoolean()
	End Function

	Public Sub SetWasherSoftenerFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.WasherSoftenerColumn)
	End Sub

	''' <summary>
	''' Softener text goes to SetString.
	''' </summary>
	Public Sub SetWasherSoftenerFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.WasherSoftenerColumn)
	End Sub

	Public Sub SetWasherSoftenerFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.WasherSoftenerColumn)
	End Sub

#End Region

#Region "ActiveValue"

	''' <summary>
	''' Active is stored like the feature flags. Nothing in this class consults it before reading or
	''' writing other columns.
	''' </summary>
	Public Function GetActiveValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.ActiveColumn)
	End Function

	''' <summary>
	''' Reads the active flag through ToBoolean.
	''' </summary>
	Public Function GetActiveFieldValue() As System.Boolean
		Return MyBase.GetValue(TableUtils.ActiveColumn).ToBoolean()
	End Function

	Public Sub SetActiveFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.ActiveColumn)
	End Sub

	''' <summary>
	''' Active flag text goes to SetString.
	''' </summary>
	Public Sub SetActiveFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.ActiveColumn)
	End Sub

	''' <summary>
	''' Wraps a Boolean active flag directly.
	''' </summary>
	Public Sub SetActiveFieldValue(ByVal val As System.Boolean)
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.ActiveColumn)
	End Sub

#End Region

#Region "Image1Value"

	''' <summary>
	''' The image columns hold binary data. The raw ColumnValue lets a caller check for an empty
	''' column before asking for bytes.
	''' </summary>
	Public Function GetImage1Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Image1Column)
	End Function

	''' <summary>
	''' Converts through ToBinary to a Byte array; what it returns for an empty column comes from
	''' ColumnValue.
	''' </summary>
	Public Function GetImage1FieldValue() As System.Byte()
		Return MyBase.GetValue(TableUtils.Image1Column).ToBinary()
	End Function

	''' <summary>
	''' Stores a ColumnValue image as given.
	''' </summary>
	Public Sub SetImage1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Image1Column)
	End Sub

	''' <summary>
	''' Even for binary columns, string input goes to SetString, so turning the text into bytes is
	''' left to the base class.
	''' </summary>
	Public Sub SetImage1FieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.Image1Column)
	End Sub

	''' <summary>
	''' Wraps the Byte array directly; nothing here checks its size or content.
	''' </summary>
	Public Sub SetImage1FieldValue(ByVal val As System.Byte())
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Image1Column)
	End Sub

#End Region

#Region "Image2Value"

	''' <summary>
	''' The second image column is independent of the first; each of the five numbered image columns
	''' and the small image column has its own accessors.
	''' </summary>
	Public Function GetImage2Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Image2Column)
	End Function

	''' <summary>
	''' Reads the second image as bytes through ToBinary.
	''' </summary>
	Public Function GetImage2FieldValue() As System.Byte()
		Return MyBase.GetValue(TableUtils.Image2Column).ToBinary()
	End Function

	Public Sub SetImage2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Image2Column)
	End Sub

	''' <summary>
	''' Second-image text goes to SetString.
	''' </summary>
	Public Sub SetImage2FieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.Image2Column)
	End Sub

	''' <summary>
	''' Wraps the second image's bytes directly.
	''' </summary>
	Public Sub SetImage2FieldValue(ByVal val As System.Byte())
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Image2Column)
	End Sub

#End Region

#Region "Image3Value"

	''' <summary>
	''' Returns the third image unconverted.
	''' </summary>
	Public Function GetImage3Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Image3Column)
	End Function

	Public Function GetImage3FieldValue() As System.Byte()
		Return MyBase.GetValue(TableUtils.Image3Column).ToBinary()
	End Function

	Public Sub SetImage3FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Image3Column)
	End Sub

	''' <summary>
	''' Third-image text goes to SetString.
	''' </summary>
	Public Sub SetImage3FieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.Image3Column)
	End Sub

	''' <summary>
	''' Wraps the third image's bytes directly.
	''' </summary>
	Public Sub SetImage3FieldValue(ByVal val As System.Byte())
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Image3Column)
	End Sub

#End Region

#Region "Image4Value"

	''' <summary>
	''' Returns the fourth image unconverted.
	''' </summary>
	Public Function GetImage4Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Image4Column)
	End Function

	Public Function GetImage4FieldValue() As System.Byte()
		Return MyBase.GetValue(TableUtils.Image4Column).ToBinary()
	End Function

	Public Sub SetImage4FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Image4Column)
	End Sub

	''' <summary>
	''' Fourth-image text goes to SetString.
	''' </summary>
	Public Sub SetImage4FieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.Image4Column)
	End Sub

	''' <summary>
	''' Wraps the fourth image's bytes directly.
	''' </summary>
	Public Sub SetImage4FieldValue(ByVal val As System.Byte())
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Image4Column)
	End Sub

#End Region

#Region "Image5Value"

	''' <summary>
	''' Returns the fifth image unconverted.
	''' </summary>
	Public Function GetImage5Value() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.Image5Column)
	End Function

	Public Function GetImage5FieldValue() As System.Byte()
		Return MyBase.GetValue(TableUtils.Image5Column).ToBinary()
	End Function

	Public Sub SetImage5FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.Image5Column)
	End Sub

	''' <summary>
	''' Fifth-image text goes to SetString.
	''' </summary>
	Public Sub SetImage5FieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.Image5Column)
	End Sub

	''' <summary>
	''' Wraps the fifth image's bytes directly.
	''' </summary>
	Public Sub SetImage5FieldValue(ByVal val As System.Byte())
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.Image5Column)
	End Sub

#End Region

#Region "SmallImageValue"

	''' <summary>
	''' The small image has its own column; nothing here derives it from the numbered images or
	''' resizes anything.
	''' </summary>
	Public Function GetSmallImageValue() As BaseClasses.Data.ColumnValue
		Return MyBase.GetValue(TableUtils.SmallImageColumn)
	End Function

	''' <summary>
	''' Reads the small image as bytes.
	''' </summary>
	Public Function GetSmallImageFieldValue() As System.Byte()
		Return MyBase.GetValue(TableUtils.SmallImageColumn).ToBinary()
	End Function

	Public Sub SetSmallImageFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
		MyBase.SetValue(val, TableUtils.SmallImageColumn)
	End Sub

	''' <summary>
	''' Small-image text goes to SetString.
	''' </summary>
	Public Sub SetSmallImageFieldValue(ByVal val As System.String)
		MyBase.SetString(val, TableUtils.SmallImageColumn)
	End Sub

	''' <summary>
	''' Wraps the small image's bytes directly.
	''' </summary>
	Public Sub SetSmallImageFieldValue(ByVal val As System.Byte())
		Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(val)
		MyBase.SetValue(colValue, TableUtils.SmallImageColumn)
	End Sub

#End Region

#End Region

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' The properties below repeat the getters and setters above, each with a single type. Id0 is
	''' read-only here too, so no path in this class writes the key.
	''' </summary>
	Public ReadOnly Property Id0() As System.Int32
		Get
			Return MyBase.GetValue(TableUtils.Id0Column).ToInt32()
		End Get
	End Property

	''' <summary>
	''' Each property getter does the same read as the matching Get...FieldValue method, and each
	''' setter matches the overload of the same type. Reading Description therefore equals calling
	''' GetDescriptionFieldValue.
	''' </summary>
	Public Property [Description]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.DescriptionColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.DescriptionColumn)
		End Set
	End Property

	''' <summary>
	''' The setter wraps the text directly, exactly as SetLongDescriptionFieldValue(String) does.
	''' </summary>
	Public Property [LongDescription]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.LongDescriptionColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.LongDescriptionColumn)
		End Set
	End Property

	''' <summary>
	''' Only a DateTime is accepted; text dates must go through SetDate0FieldValue(String) to reach
	''' SetString.
	''' </summary>
	Public Property [Date0]() As System.DateTime
		Get
			Return MyBase.GetValue(TableUtils.Date0Column).ToDateTime()
		End Get
		Set(ByVal Value As System.DateTime)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Date0Column)
		End Set
	End Property

	''' <summary>
	''' The property setter takes Int32 and wraps it directly, a type that none of the
	''' SetPropertyTypeIdFieldValue overloads accepts.
	''' </summary>
	Public Property [PropertyTypeId]() As System.Int32
		Get
			Return MyBase.GetValue(TableUtils.PropertyTypeIdColumn).ToInt32()
		End Get
		Set(ByVal Value As System.Int32)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.PropertyTypeIdColumn)
		End Set
	End Property

	''' <summary>
	''' Like PropertyTypeId, its getter and setter both use Int32, so a value written here reads
	''' back in the same type.
	''' </summary>
	Public Property [GarageTypeId]() As System.Int32
		Get
			Return MyBase.GetValue(TableUtils.GarageTypeIdColumn).ToInt32()
		End Get
		Set(ByVal Value As System.Int32)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.GarageTypeIdColumn)
		End Set
	End Property

	''' <summary>
	''' Text properties wrap their value directly, as the matching String setters do.
	''' </summary>
	Public Property [AddressLine1]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AddressLine1Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AddressLine1Column)
		End Set
	End Property

	Public Property [AddressLine2]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AddressLine2Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AddressLine2Column)
		End Set
	End Property

	Public Property [City]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.CityColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.CityColumn)
		End Set
	End Property

	Public Property [State]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.StateColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.StateColumn)
		End Set
	End Property

	''' <summary>
	''' The zip property handles text, so leading zeros are kept through both get and set.
	''' </summary>
	Public Property [Zip]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.ZipColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.ZipColumn)
		End Set
	End Property

	''' <summary>
	''' Both getter and setter use Int16, so a value written here always fits what the getter
	''' returns; wider values must go through the Set...FieldValue overloads.
	''' </summary>
	Public Property [SellerID]() As System.Int16
		Get
			Return MyBase.GetValue(TableUtils.SellerIDColumn).ToInt16()
		End Get
		Set(ByVal Value As System.Int16)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerIDColumn)
		End Set
	End Property

	''' <summary>
	''' Seller text properties wrap their values directly.
	''' </summary>
	Public Property [SellerTitle]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerTitleColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerTitleColumn)
		End Set
	End Property

	Public Property [SellerAddress1]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerAddress1Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerAddress1Column)
		End Set
	End Property

	Public Property [SellerAddress2]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerAddress2Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerAddress2Column)
		End Set
	End Property

	Public Property [SellerCity]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerCityColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerCityColumn)
		End Set
	End Property

	Public Property [SellerState]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerStateColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerStateColumn)
		End Set
	End Property

	Public Property [SellerZip]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerZipColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerZipColumn)
		End Set
	End Property

	Public Property [SellerCountry]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerCountryColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerCountryColumn)
		End Set
	End Property

	Public Property [SellerTelephone]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerTelephoneColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerTelephoneColumn)
		End Set
	End Property

	Public Property [SellerTelephone2]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerTelephone2Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerTelephone2Column)
		End Set
	End Property

	Public Property [SellerFax]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerFaxColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerFaxColumn)
		End Set
	End Property

	Public Property [SellerEmail]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerEmailColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerEmailColumn)
		End Set
	End Property

	Public Property [SellerWebPage]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SellerWebPageColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SellerWebPageColumn)
		End Set
	End Property

	''' <summary>
	''' Like SellerID, this uses Int16 on both sides.
	''' </summary>
	Public Property [AgentID]() As System.Int16
		Get
			Return MyBase.GetValue(TableUtils.AgentIDColumn).ToInt16()
		End Get
		Set(ByVal Value As System.Int16)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentIDColumn)
		End Set
	End Property

	''' <summary>
	''' Agent text properties wrap their values directly.
	''' </summary>
	Public Property [AgentTitle]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentTitleColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentTitleColumn)
		End Set
	End Property

	Public Property [AgentAddress1]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentAddress1Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentAddress1Column)
		End Set
	End Property

	Public Property [AgentAddress2]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentAddress2Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentAddress2Column)
		End Set
	End Property

	Public Property [AgentCity]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentCityColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentCityColumn)
		End Set
	End Property

	Public Property [AgentState]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentStateColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentStateColumn)
		End Set
	End Property

	Public Property [AgentZip]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentZipColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentZipColumn)
		End Set
	End Property

	Public Property [AgentCountry]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentCountryColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentCountryColumn)
		End Set
	End Property

	Public Property [AgentTelephone]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentTelephoneColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentTelephoneColumn)
		End Set
	End Property

	Public Property [AgentTelephone2]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentTelephone2Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentTelephone2Column)
		End Set
	End Property

	Public Property [AgentFax]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentFaxColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentFaxColumn)
		End Set
	End Property

	Public Property [AgentEmail]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentEmailColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentEmailColumn)
		End Set
	End Property

	Public Property [AgentWebPage]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.AgentWebPageColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AgentWebPageColumn)
		End Set
	End Property

	''' <summary>
	''' Currency is text; it has no influence on the price properties below.
	''' </summary>
	Public Property [Currency]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.CurrencyColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.CurrencyColumn)
		End Set
	End Property

	''' <summary>
	''' The price properties accept only Double. A Decimal or Int64 must use the
	''' SetListPriceFieldValue overloads.
	''' </summary>
	Public Property [ListPrice]() As System.Double
		Get
			Return MyBase.GetValue(TableUtils.ListPriceColumn).ToDouble()
		End Get
		Set(ByVal Value As System.Double)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.ListPriceColumn)
		End Set
	End Property

	''' <summary>
	''' Uses Double on both sides, matching the list price.
	''' </summary>
	Public Property [RepairCosts]() As System.Double
		Get
			Return MyBase.GetValue(TableUtils.RepairCostsColumn).ToDouble()
		End Get
		Set(ByVal Value As System.Double)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.RepairCostsColumn)
		End Set
	End Property

	''' <summary>
	''' Uses Double on both sides, with no link to the other prices.
	''' </summary>
	Public Property [SalesPrice]() As System.Double
		Get
			Return MyBase.GetValue(TableUtils.SalesPriceColumn).ToDouble()
		End Get
		Set(ByVal Value As System.Double)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SalesPriceColumn)
		End Set
	End Property

	Public Property [Style0]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.Style0Column).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Style0Column)
		End Set
	End Property

	Public Property [SiteView]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.SiteViewColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SiteViewColumn)
		End Set
	End Property

	''' <summary>
	''' A Double area is wrapped directly.
	''' </summary>
	Public Property [SquareFeet]() As System.Double
		Get
			Return MyBase.GetValue(TableUtils.SquareFeetColumn).ToDouble()
		End Get
		Set(ByVal Value As System.Double)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SquareFeetColumn)
		End Set
	End Property

	''' <summary>
	''' The count properties take Int16, so a fractional bathroom count cannot be written through
	''' them, only through the Double or Decimal methods.
	''' </summary>
	Public Property [Rooms]() As System.Int16
		Get
			Return MyBase.GetValue(TableUtils.RoomsColumn).ToInt16()
		End Get
		Set(ByVal Value As System.Int16)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.RoomsColumn)
		End Set
	End Property

	''' <summary>
	''' Bathrooms use Int16 on both sides.
	''' </summary>
	Public Property [Bathrooms]() As System.Int16
		Get
			Return MyBase.GetValue(TableUtils.BathroomsColumn).ToInt16()
		End Get
		Set(ByVal Value As System.Int16)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.BathroomsColumn)
		End Set
	End Property

	''' <summary>
	''' Bedrooms use Int16 on both sides.
	''' </summary>
	Public Property [Bedrooms]() As System.Int16
		Get
			Return MyBase.GetValue(TableUtils.BedroomsColumn).ToInt16()
		End Get
		Set(ByVal Value As System.Int16)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.BedroomsColumn)
		End Set
	End Property

	''' <summary>
	''' Any four-digit year fits the Int16 the setter accepts.
	''' </summary>
	Public Property [YearBuilt]() As System.Int16
		Get
			Return MyBase.GetValue(TableUtils.YearBuiltColumn).ToInt16()
		End Get
		Set(ByVal Value As System.Int16)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.YearBuiltColumn)
		End Set
	End Property

	''' <summary>
	''' Heat is wrapped as text.
	''' </summary>
	Public Property [Heat]() As System.String
		Get
			Return MyBase.GetValue(TableUtils.HeatColumn).ToString()
		End Get
		Set(ByVal Value As System.String)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.HeatColumn)
		End Set
	End Property

	''' <summary>
	''' The Boolean properties take only a Boolean; text flags must go through the String methods
	''' and SetString.
	''' </summary>
	Public Property [Pool]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.PoolColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.PoolColumn)
		End Set
	End Property

	''' <summary>
	''' The air conditioning flag is wrapped directly as a Boolean.
	''' </summary>
	Public Property [AirConditioning]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.AirConditioningColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.AirConditioningColumn)
		End Set
	End Property

	Public Property [CompactorTrash]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.CompactorTrashColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.CompactorTrashColumn)
		End Set
	End Property

	''' <summary>
	''' The dishwasher flag is wrapped directly.
	''' </summary>
	Public Property [Dishwasher]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.DishwasherColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.DishwasherColumn)
		End Set
	End Property

	Public Property [Disposal]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.DisposalColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.DisposalColumn)
		End Set
	End Property

	Public Property [Dryer]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.DryerColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.DryerColumn)
		End Set
	End Property

	Public Property [Fireplace]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.FireplaceColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.FireplaceColumn)
		End Set
	End Property

	Public Property [Freezer]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.FreezerColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.FreezerColumn)
		End Set
	End Property

	''' <summary>
	''' The intercom flag is wrapped directly.
	''' </summary>
	Public Property [Intercom]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.IntercomColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.IntercomColumn)
		End Set
	End Property

	Public Property [Microwave]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.MicrowaveColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.MicrowaveColumn)
		End Set
	End Property

	Public Property [OvenRange]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.OvenRangeColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.OvenRangeColumn)
		End Set
	End Property

	Public Property [Refrigerator]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.RefrigeratorColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.RefrigeratorColumn)
		End Set
	End Property

	Public Property [StorageRoom]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.StorageRoomColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.StorageRoomColumn)
		End Set
	End Property

	Public Property [TVCableDish]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.TVCableDishColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.TVCableDishColumn)
		End Set
	End Property

	''' <summary>
	''' The washer property writes only the washer column, not the softener.
	''' </summary>
	Public Property [Washer]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.WasherColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.WasherColumn)
		End Set
	End Property

	Public Property [WasherSoftener]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.WasherSoftenerColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.WasherSoftenerColumn)
		End Set
	End Property

	''' <summary>
	''' The active flag is wrapped directly; nothing here filters other reads by it.
	''' </summary>
	Public Property [Active]() As System.Boolean
		Get
			Return MyBase.GetValue(TableUtils.ActiveColumn).ToBoolean()
		End Get
		Set(ByVal Value As System.Boolean)
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.ActiveColumn)
		End Set
	End Property

	''' <summary>
	''' The image properties use a Byte array on both sides. The getter returns whatever ToBinary
	''' yields, and the setter wraps the array passed in.
	''' </summary>
	Public Property [Image1]() As System.Byte()
		Get
			Return MyBase.GetValue(TableUtils.Image1Column).ToBinary()
		End Get
		Set(ByVal Value As System.Byte())
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Image1Column)
		End Set
	End Property

	''' <summary>
	''' The second image is wrapped the same way.
	''' </summary>
	Public Property [Image2]() As System.Byte()
		Get
			Return MyBase.GetValue(TableUtils.Image2Column).ToBinary()
		End Get
		Set(ByVal Value As System.Byte())
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Image2Column)
		End Set
	End Property

	Public Property [Image3]() As System.Byte()
		Get
			Return MyBase.GetValue(TableUtils.Image3Column).ToBinary()
		End Get
		Set(ByVal Value As System.Byte())
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Image3Column)
		End Set
	End Property

	Public Property [Image4]() As System.Byte()
		Get
			Return MyBase.GetValue(TableUtils.Image4Column).ToBinary()
		End Get
		Set(ByVal Value As System.Byte())
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Image4Column)
		End Set
	End Property

	''' <summary>
	''' The fifth image is wrapped the same way.
	''' </summary>
	Public Property [Image5]() As System.Byte()
		Get
			Return MyBase.GetValue(TableUtils.Image5Column).ToBinary()
		End Get
		Set(ByVal Value As System.Byte())
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.Image5Column)
		End Set
	End Property

	''' <summary>
	''' The small image is wrapped directly; like the numbered images, it has no text path through
	''' this property.
	''' </summary>
	Public Property [SmallImage]() As System.Byte()
		Get
			Return MyBase.GetValue(TableUtils.SmallImageColumn).ToBinary()
		End Get
		Set(ByVal Value As System.Byte())
			Dim colValue As BaseClasses.Data.ColumnValue = New BaseClasses.Data.ColumnValue(Value)
			MyBase.SetValue(colValue, TableUtils.SmallImageColumn)
		End Set
	End Property


#End Region
End Class
End Namespace
