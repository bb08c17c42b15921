' Supplies the XML column and table layout for the PropertyType table, which a table object parses
' when it initializes. The text lists two columns in order, Id then Type, and those positions
' become the indexes a table class uses to fetch each column. Changes here must keep that order in
' step. It also carries the table name, alias, connection name, create, edit, delete and view
' permissions, and a BinaryChecksum concurrency setting.
Imports System.ComponentModel
Imports BaseClasses.Data


Namespace Business

''' <summary>
''' The definition of the table PropertyType
''' </summary>
''' <remarks></remarks>
Public Class PropertyTypeDefinition

	''' <summary>
	''' The XML definition string of the table
	''' </summary>
	''' <remarks></remarks>
    Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>Id</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Type</columnName><columnUIName>Type</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>80</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>PropertyType</TableName><Version></Version><Owner></Owner><TableCodeName>PropertyType</TableCodeName><TableAliasName>PropertyType_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZaldaLin</AppShortName></XMLDefinition>"

	''' <summary>
	''' An XML Definition of the table
	''' </summary>
	''' <remarks></remarks>
	public shared Function GetXMLString() As String
		' Every call returns the same shared text. In it, Id is a required, non-null, unique int
		' primary key, and Type is an optional varchar of length 80 that may be null.
		return _DefinitionString
	End Function

End Class

End Namespace
