#Region " Imports "

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Web
Imports System.Web.UI.WebControls

Imports BaseClasses

Imports BaseClasses.Data

#End Region


Namespace Business

#Region " BasePropertyTaskRecord Class "

    ''' <summary>
    ''' The generated superclass for the <see cref="PropertyTaskRecord"></see> class.
    ''' </summary>
    ''' <remarks>
    ''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
    ''' use the methods of the <see cref="PropertyTaskTable"></see> class.
    ''' </remarks>
    ''' <seealso cref="PropertyTaskTable"></seealso>
    ''' <seealso cref="PropertyTaskRecord"></seealso>

    Public Class BasePropertyTaskRecord
        Inherits PrimaryKeyRecord

        ''' <summary>
        ''' This is one shared table object for every record of this type. Each getter, setter and
        ''' property below resolves its column through it, so all instances agree on the same column
        ''' definitions.
        ''' </summary>
        Public Shared ReadOnly TableUtils As PropertyTaskTable = PropertyTaskTable.Instance


#Region " Constructors "

        Protected Sub New()
            ' The base record is bound to the task table here. Without this, GetValue and SetValue
            ' would have no table to look up the columns against.
            MyBase.New(TableUtils)
        End Sub

        Protected Sub New(ByVal record As PrimaryKeyRecord)
            ' This builds over an existing PrimaryKeyRecord but still binds it to this table,
            ' whatever table the given record came from.
            MyBase.New(record, TableUtils)
        End Sub

#End Region

#Region " Convenience methods to get/set values of fields "

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of Id0Column.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        '''</remarks>
        ''' <returns>An object of type ColumnValue containing the value of Id0Column</returns>
        Public Function GetId0Value() As ColumnValue
            Return Me.GetValue(TableUtils.Id0Column)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of Id0Column.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        '''</remarks>
        ''' <returns>An Integer field</returns>
        Public Function GetId0FieldValue() As Integer
            Return Me.GetValue(TableUtils.Id0Column).ToInt32()
        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Id0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetId0FieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.Id0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Id0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetId0FieldValue(ByVal val As String)
            ' Unlike the description setter, which wraps the string in a ColumnValue, text for
            ' this Integer column goes through SetString. Keep the two paths distinct when adding
            ' setters, because Id0 is read back with ToInt32.
            Me.SetString(val, TableUtils.Id0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Id0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetId0FieldValue(ByVal val As Double)
            ' The Double, Decimal and Long overloads store the value in the Id0 column unchanged.
            ' Every getter reads Id0 back through ToInt32, so a value given here, for example 2.5
            ' or a Long above 2147483647, still has to pass that conversion when read.
            Dim c As ColumnValue = New ColumnValue(val)
            Me.SetValue(c, TableUtils.Id0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Id0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetId0FieldValue(ByVal val As Decimal)
            Dim c As ColumnValue = New ColumnValue(val)
            Me.SetValue(c, TableUtils.Id0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Id0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Id0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetId0FieldValue(ByVal val As Long)
            Dim c As ColumnValue = New ColumnValue(val)
            Me.SetValue(c, TableUtils.Id0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of TaskIdColumn.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Task_Id
        '''</remarks>
        ''' <returns>An object of type ColumnValue containing the value of TaskIdColumn</returns>
        Public Function GetTaskIdValue() As ColumnValue
            Return Me.GetValue(TableUtils.TaskIdColumn)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of TaskIdColumn.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Task_Id
        '''</remarks>
        ''' <returns>An Integer field</returns>
        Public Function GetTaskIdFieldValue() As Integer
            ' TaskId is read as an Integer through ToInt32, like Id0.
            Return Me.GetValue(TableUtils.TaskIdColumn).ToInt32()
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of TaskDescriptionColumn.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Task_Description
        '''</remarks>
        ''' <returns>An object of type ColumnValue containing the value of TaskDescriptionColumn</returns>
        Public Function GetTaskDescriptionValue() As ColumnValue
            Return Me.GetValue(TableUtils.TaskDescriptionColumn)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of TaskDescriptionColumn.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Task_Description
        '''</remarks>
        ''' <returns>A String field</returns>
        Public Function GetTaskDescriptionFieldValue() As String
            ' The description is always returned through ToString, even when the raw ColumnValue
            ' is needed elsewhere. Callers that must tell an empty value from a missing one should
            ' use GetTaskDescriptionValue.
            Return Me.GetValue(TableUtils.TaskDescriptionColumn).ToString()
        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of TaskDescriptionColumn to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Task_Description
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetTaskDescriptionFieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.TaskDescriptionColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of TaskDescriptionColumn to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Task_Description
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetTaskDescriptionFieldValue(ByVal val As String)
            Dim c As ColumnValue = New ColumnValue(val)
            ' Strings for the description are wrapped directly. The property setter does the same
            ' thing, so both write paths store identical values.
            Me.SetValue(c, TableUtils.TaskDescriptionColumn)
        End Sub

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of Date0Column.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Date0
        '''</remarks>
        ''' <returns>An object of type ColumnValue containing the value of Date0Column</returns>
        Public Function GetDate0Value() As ColumnValue
            Return Me.GetValue(TableUtils.Date0Column)
        End Function

        ''' <summary>
        ''' This is a convenience method that provides direct access to the value of the associated field.
        ''' It returns the value of Date0Column.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Date0
        '''</remarks>
        ''' <returns>A DateTime field</returns>
        Public Function GetDate0FieldValue() As Date
            ' This getter returns the same conversion as the Date0 property getter. Keep the two
            ' in step if the conversion changes.
            Return Me.GetValue(TableUtils.Date0Column).ToDateTime()
        End Function

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Date0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Date0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetDate0FieldValue(ByVal val As ColumnValue)
            Me.SetValue(val, TableUtils.Date0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Date0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Date0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetDate0FieldValue(ByVal val As String)
            ' Date0 text is passed to SetString, as with Id0, rather than wrapped in a
            ' ColumnValue. The value is read back with ToDateTime, so whatever SetString stores
            ' must convert to a date.
            Me.SetString(val, TableUtils.Date0Column)
        End Sub

        ''' <summary>
        ''' This is a convenience method that allows direct modification of the value of the associated field.
        ''' It sets the value of Date0Column to val.
        ''' </summary>
        ''' <remarks>
        ''' Escaped Name: Date0
        ''' </remarks>
        ''' <param name="val">The new value for the field</param>
        Public Sub SetDate0FieldValue(ByVal val As DateTime)
            Dim c As ColumnValue = New ColumnValue(val)
            Me.SetValue(c, TableUtils.Date0Column)
        End Sub

#End Region

#Region " Convenience methods to get field names "

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        ''' <remarks>
        ''' This property is the same as GetId0Value() except that it is read-write, so it can also be used
        ''' to modify the value of the associated field.
        ''' </remarks>
        Public Property Id0() As Integer
            Get
                ' The property setter only accepts Integer. The wider numeric overloads exist only
                ' as SetId0FieldValue methods.
                Return Me.GetValue(TableUtils.Id0Column).ToInt32()
            End Get
            Set(ByVal val As Integer)
                Dim c As ColumnValue = New ColumnValue(val)
                Me.SetValue(c, TableUtils.Id0Column)
            End Set
        End Property

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        ''' <remarks>
        ''' This property is the same as GetTaskIdValue() except that it is read-only.
        ''' </remarks>
        Public ReadOnly Property TaskId() As Integer
            Get
                ' TaskId has no setter here, and there are no SetTaskIdFieldValue overloads
                ' either. Code built on this class can only read TaskId. A writer added elsewhere
                ' would be the only way to change it.
                Return Me.GetValue(TableUtils.TaskIdColumn).ToInt32()
            End Get
        End Property

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        ''' <remarks>
        ''' This property is the same as GetTaskDescriptionValue() except that it is read-write, so it can also be used
        ''' to modify the value of the associated field.
        ''' </remarks>
        Public Property TaskDescription() As String
            Get
                Return Me.GetValue(TableUtils.TaskDescriptionColumn).ToString()
            End Get
            Set(ByVal val As String)
                Dim c As ColumnValue = New ColumnValue(val)
                Me.SetValue(c, TableUtils.TaskDescriptionColumn)
            End Set
        End Property

        ''' <summary>
        ''' This is a convenience property that provides direct access to the value of the associated field.
        ''' </summary>
        ''' <remarks>
        ''' This property is the same as GetDate0Value() except that it is read-write, so it can also be used
        ''' to modify the value of the associated field.
        ''' </remarks>
        Public Property Date0() As Date
            Get
                Return Me.GetValue(TableUtils.Date0Column).ToDateTime()
            End Get
            Set(ByVal val As DateTime)
                Dim c As ColumnValue = New ColumnValue(val)
                Me.SetValue(c, TableUtils.Date0Column)
            End Set
        End Property

#End Region

    End Class

#End Region

End Namespace
