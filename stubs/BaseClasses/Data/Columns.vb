' Stand-in for the data-bound control framework that ZaldaLin is written on: column values, the
' typed columns of a table definition, and primary key values.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Data

    ''' <summary>One value of one column; Nothing stands for NULL.</summary>
    <Serializable()> _
    Public Class ColumnValue
        Private ReadOnly _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object)
            If Not TypeOf value Is DBNull Then _value = value
        End Sub

        Public ReadOnly Property Value() As Object
            Get
                Return _value
            End Get
        End Property

        Public ReadOnly Property IsNull() As Boolean
            Get
                Return _value Is Nothing
            End Get
        End Property

        Public Overrides Function ToString() As String
            If _value Is Nothing Then Return ""
            If TypeOf _value Is DateTime Then Return CDate(_value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf _value Is Byte() Then Return Convert.ToBase64String(CType(_value, Byte()))
            Return Convert.ToString(_value, CultureInfo.InvariantCulture)
        End Function

        Public Function ToInt32() As Integer
            Return CInt(ToDecimal())
        End Function

        Public Function ToInt16() As Short
            Return CShort(ToDecimal())
        End Function

        Public Function ToDecimal() As Decimal
            If _value Is Nothing Then Return 0D
            If TypeOf _value Is Boolean Then Return If(CBool(_value), 1D, 0D)
            Return Convert.ToDecimal(_value, CultureInfo.InvariantCulture)
        End Function

        Public Function ToDouble() As Double
            If _value Is Nothing Then Return 0.0
            If TypeOf _value Is Boolean Then Return If(CBool(_value), 1.0, 0.0)
            Return Convert.ToDouble(_value, CultureInfo.InvariantCulture)
        End Function

        Public Function ToBoolean() As Boolean
            If _value Is Nothing Then Return False
            If TypeOf _value Is String Then Return BooleanColumn.ParseFlag(CStr(_value))
            Return Convert.ToBoolean(_value, CultureInfo.InvariantCulture)
        End Function

        Public Function ToDateTime() As DateTime
            If _value Is Nothing Then Return DateTime.MinValue
            If TypeOf _value Is String Then Return DateColumn.ParseDate(CStr(_value))
            Return Convert.ToDateTime(_value, CultureInfo.InvariantCulture)
        End Function

        Public Function ToBinary() As Byte()
            Return TryCast(_value, Byte())
        End Function
    End Class

    ''' <summary>
    ''' One column of a table definition. Parse turns the text a user typed into the column's value
    ''' and throws a FormatException that names the column when the text does not fit the kind.
    ''' </summary>
    Public MustInherit Class BaseColumn
        Public Property Name As String
        Public Property UIName As String
        Public Property InternalName As String
        Public Property Index As Integer
        Public Property DBType As String
        Public Property Length As Integer
        Public Property IsPrimaryKey As Boolean
        Public Property IsIdentity As Boolean
        Public Property IsRequired As Boolean
        Public Property IsReadOnly As Boolean
        Public Property ForeignKeyTable As String
        Public Property ForeignKeyColumn As String
        Public Property ForeignKeyDisplayColumn As String

        ''' <summary>The name that identifies the column in its table and in a where clause.</summary>
        Public ReadOnly Property UniqueName() As String
            Get
                Return Name
            End Get
        End Property

        Public ReadOnly Property IsForeignKey() As Boolean
            Get
                Return Not String.IsNullOrEmpty(ForeignKeyTable)
            End Get
        End Property

        Public Function Parse(ByVal text As String) As ColumnValue
            If text Is Nothing OrElse text.Trim() = "" Then Return New ColumnValue()
            Try
                Return New ColumnValue(ParseText(text.Trim()))
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Throw New FormatException(String.Format("{0}: {1}", UIName, InvalidMessage()), ex)
            End Try
        End Function

        Protected Overridable Function ParseText(ByVal text As String) As Object
            Return text
        End Function

        Protected Overridable Function InvalidMessage() As String
            Return "invalid value."
        End Function

        Public Overridable Function ToDisplayString(ByVal value As ColumnValue) As String
            If value Is Nothing Then Return ""
            Return value.ToString()
        End Function
    End Class

    Public Class StringColumn
        Inherits BaseColumn

        Protected Function Check(ByVal text As String, ByVal pattern As String) As String
            If Not Regex.IsMatch(text, pattern, RegexOptions.IgnoreCase) Then Throw New FormatException()
            Return text
        End Function
    End Class

    Public Class ClobColumn
        Inherits StringColumn
    End Class

    Public Class EmailColumn
        Inherits StringColumn

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Return Check(text, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
        End Function

        Protected Overrides Function InvalidMessage() As String
            Return "invalid email address."
        End Function
    End Class

    Public Class UrlColumn
        Inherits StringColumn

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Dim u As Uri = Nothing
            If Not Uri.TryCreate(If(text.Contains("://"), text, "http://" & text), UriKind.Absolute, u) OrElse Not u.Host.Contains(".") Then
                Throw New FormatException()
            End If
            Return text
        End Function

        Protected Overrides Function InvalidMessage() As String
            Return "invalid URL."
        End Function
    End Class

    Public Class UsaZipCodeColumn
        Inherits StringColumn

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Return Check(text, "^\d{5}(-\d{4})?$")
        End Function

        Protected Overrides Function InvalidMessage() As String
            Return "invalid ZIP code."
        End Function
    End Class

    Public Class UsaStateColumn
        Inherits StringColumn

        Public Const States As String = "AL AK AZ AR CA CO CT DE DC FL GA HI ID IL IN IA KS KY LA ME MD MA MI MN MS MO MT NE NV NH NJ NM NY NC ND OH OK OR PA RI SC SD TN TX UT VT VA WA WV WI WY AS GU MP PR VI"

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Dim code As String = text.ToUpperInvariant()
            If code.Length <> 2 OrElse Not States.Split(" "c).Contains(code) Then Throw New FormatException()
            Return code
        End Function

        Protected Overrides Function InvalidMessage() As String
            Return "invalid state abbreviation."
        End Function
    End Class

    Public Class NumberColumn
        Inherits BaseColumn

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Dim d As Decimal = Decimal.Parse(text, NumberStyles.Number Or NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture)
            Select Case If(DBType, "").ToLowerInvariant()
                Case "int", "integer", "bigint", "smallint", "tinyint"
                    If d <> Decimal.Truncate(d) Then Throw New FormatException()
                    If DBType.ToLowerInvariant() = "smallint" Then Return CShort(d)
                    Return CInt(d)
            End Select
            Return CDbl(d)
        End Function

        Protected Overrides Function InvalidMessage() As String
            Return "invalid number."
        End Function
    End Class

    Public Class BooleanColumn
        Inherits BaseColumn

        Public Shared Function ParseFlag(ByVal text As String) As Boolean
            Select Case text.Trim().ToLowerInvariant()
                Case "1", "true", "yes", "y", "on"
                    Return True
                Case "0", "false", "no", "n", "off", ""
                    Return False
            End Select
            Throw New FormatException()
        End Function

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Return ParseFlag(text)
        End Function

        Public Overrides Function ToDisplayString(ByVal value As ColumnValue) As String
            If value Is Nothing OrElse value.IsNull Then Return ""
            Return If(value.ToBoolean(), "Yes", "No")
        End Function
    End Class

    Public Class DateColumn
        Inherits BaseColumn

        Public Shared Function ParseDate(ByVal text As String) As DateTime
            Dim d As DateTime
            If DateTime.TryParseExact(text, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return DateTime.Parse(text, CultureInfo.CurrentCulture)
        End Function

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Return ParseDate(text)
        End Function

        Protected Overrides Function InvalidMessage() As String
            Return "invalid date."
        End Function

        Public Overrides Function ToDisplayString(ByVal value As ColumnValue) As String
            If value Is Nothing OrElse value.IsNull Then Return ""
            Dim d As DateTime = value.ToDateTime()
            Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "d", "g"), CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class ImageColumn
        Inherits BaseColumn

        Protected Overrides Function ParseText(ByVal text As String) As Object
            Return Convert.FromBase64String(text)
        End Function
    End Class

    ''' <summary>The columns of a table, in the order of its definition.</summary>
    Public Class ColumnList
        Inherits System.Collections.ObjectModel.Collection(Of BaseColumn)

        ''' <summary>Finds a column by its name, UI name or internal name, ignoring case.</summary>
        Public Function GetByAnyName(ByVal name As String) As BaseColumn
            For Each c As BaseColumn In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) OrElse _
                   String.Equals(c.UIName, name, StringComparison.OrdinalIgnoreCase) OrElse _
                   String.Equals(c.InternalName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' The primary key of one record: its key columns' values in definition order. Its text form
    ''' (the values joined by commas) is what GetRecordData takes back.
    ''' </summary>
    <Serializable()> _
    Public Class KeyValue
        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _values As New List(Of Object)

        Public Sub AddElement(ByVal columnName As String, ByVal value As Object)
            _names.Add(columnName)
            _values.Add(value)
        End Sub

        Public Function GetColumnValue(ByVal columnName As String) As Object
            Dim i As Integer = _names.FindIndex(Function(n) String.Equals(n, columnName, StringComparison.OrdinalIgnoreCase))
            Return If(i < 0, Nothing, _values(i))
        End Function

        Public Overrides Function ToString() As String
            Return String.Join(",", _values.Select(Function(v) New ColumnValue(v).ToString()))
        End Function
    End Class

End Namespace
