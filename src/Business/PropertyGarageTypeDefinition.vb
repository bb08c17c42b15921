' Holds the table schema for PropertyGarageType as one XML string and hands it out unchanged
' through a shared accessor. The XML lists two columns. Id is an int identity primary key that is
' computed, read-only and required. Type is a varchar of length 80 that may be null. It also names
' the connection, allows creating, editing, deleting and viewing records, and picks a binary
' checksum as the concurrency method.
Option Strict On

Imports BaseClasses.Data

Namespace Business
Public Class PropertyGarageTypeDefinition

    ''' <summary>
    ''' Column entries number InternalName and ColumnNum from 0 upward, with Priority one higher,
    ''' and each keeps the %ISD_DEFAULT% width marker; a new column follows the same pattern.
    ''' </summary>
    Private Shared _DefinitionString As String =  "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDefinition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>Id</columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnDBType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><columnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat></columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><columnComputed>Y</columnComputed><columnIdentity>Y</columnIdentity><columnReadOnly>Y</columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalName=""1"" Priority=""2"" ColumnNum=""1""><columnName>Type</columnName><columnUIName>Type</columnUIName><columnType>String</columnType><columnDBType>varchar</columnDBType><columnLengthSet>80</columnLengthSet><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasName></Column></ColumnDefinition><TableName>PropertyGarageType</TableName><Version></Version><Owner></Owner><TableCodeName>PropertyGarageType</TableCodeName><TableAliasName>PropertyGarageType_</TableAliasName><ConnectionName>DatabaseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRecords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Source=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRecords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod><AppShortName>ZaldaLin</AppShortName></XMLDefinition>"

    ''' <summary>
    ''' Returns the shared string as is, with no parsing, so every call yields the same text.
    ''' </summary>
    Public Shared Function GetXMLString() As String
        Return _DefinitionString
    End Function
End Class
End Namespace
