' Declares the serializable business record type for property tasks, which adds nothing of its own
' to BasePropertyTaskRecord, and a definition class that hands out the table's XML column schema.
' The schema describes a PropertyTask table with four columns: Id and TaskId, both flagged as
' primary key so the pair forms the key, with Id also carrying an explicit foreign key to the
' property table's Id; TaskDescription, an optional varchar of up to 255; and Date, an optional
' datetime. Option Strict Off here permits implicit narrowing conversions and late binding
' anywhere in this file.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System

Namespace Business

  ''' <summary>
  ''' The PropertyTaskRecord type.
  ''' </summary>
  <Serializable()> _
  Public Class PropertyTaskRecord
    Inherits BasePropertyTaskRecord

  End Class

  ''' <summary>
  ''' Keeps the whole schema in one shared string. TaskId is marked computed, identity and
  ''' read-only, which flags it as database-generated, while Id is required and not null. The
  ''' definition allows create, edit, delete and view from the database side and names
  ''' BinaryChecksum as the concurrency method, so edits to the column XML change how those rules
  ''' are described to whatever reads it.
  ''' </summary>
  Public Class PropertyTaskDefinition

    ''' <summary>
    ''' Returns the same shared instance on every call; because .NET strings are immutable, no
    ''' caller can change the schema through the returned value.
    ''' </summary>
    Public Shared Function GetXMLString() As String
      ' The private field is assigned by its initializer when the type is first initialized and is
      ' never reassigned in this class, so this does not return Nothing.
      Return _DefinitionString
    End Function

	' "Id";"TaskId";"TaskDescription";"Date"
	Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>Id</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName><foreignKey><columnFKName>FK_PropertyTask_Property</columnFKName><columnFKTable>ZaldaLin.Business.PropertyTable, App_Code</columnFKTable><columnFKOwner>dbo</columnFKOwner><columnFKColumn>Id</columnFKColumn><columnFKColumnDisplay>Description</columnFKColumnDisplay><foreignKeyType>Explicit</foreignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>TaskId</columnName><columnUIName>Task</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>Y</columnComputed><columnIdentity>Y</columnIdentity><columnReadOnly>Y</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""2"" Priority=""3"" ColumnNum=""2""><columnName>TaskDescription</columnName><columnUIName>Task Description</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>255</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Date</columnName><columnUIName>Date</columnUIName><columnType>Date</columnType><columnDBType>datetime</columnDBType><columnLengthSet></columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>PropertyTask</TableName><Version></Version><Owner></Owner><TableCodeName>PropertyTask</TableCodeName><TableAliasName>PropertyTask_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZaldaLin</AppShortName></XMLDefinition>"
  End Class

End Namespace
