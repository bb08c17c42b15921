Imports System
Namespace Business
''' <summary>
''' Holds the PropertyPicture table definition as XML. ColumnNum fixes each column's ColumnList
''' index. Priority is always ColumnNum + 1, for example Picture1 has ColumnNum 1 and Priority 2.
''' </summary>
Public Class PropertyPictureDefinition
    
    ''' <summary>
    ''' There are six columns. Id is an int primary key: required, unique and not an identity. It is
    ''' also a foreign key to Id in PropertyTable, displayed by Description, so each property has at
    ''' most one picture row, and callers supply its Id. Picture1 to Picture5 and Address are image
    ''' columns with length 2147483647 (Int32.MaxValue); none is required. ConnectionName must name
    ''' a configured connection. Create, edit, delete and view permissions are all Y, sourced from
    ''' the database. Concurrency uses BinaryChecksum. The text is split across concatenated
    ''' fragments, some mid-tag, so edits must keep each tag whole across the joins.
    ''' </summary>
    Private Shared _DefinitionString As String = "<XMLDefinition Generator=""Iron Speed Designer"" Version=""3.2"" Type=""GENERIC""><ColumnDe" & _ 
        "finition><Column InternalName=""0"" Priority=""1"" ColumnNum=""0""><columnName>Id</" & _ 
        "columnName><columnUIName>ID</columnUIName><columnType>Number</columnType><columnD" & _ 
        "BType>int</columnDBType><columnLengthSet>10.0</columnLengthSet><columnDefault></c" & _ 
        "olumnDefault><columnDBDefault></columnDBDefault><columnIndex>Y</columnIndex><colu" & _ 
        "mnUnique>Y</columnUnique><columnFunction>notrim</columnFunction><columnDBFormat>" & _ 
        "</columnDBFormat><columnPK>Y</columnPK><columnPermanent>N</columnPermanent><colum" & _ 
        "nComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</" & _ 
        "columnReadOnly><columnRequired>Y</columnRequired><columnNotNull>Y</columnNotNull>" & _ 
        "<columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></col" & _ 
        "umnTableAliasName><foreignKey><columnFKName>FK_PropertyPicture_Property</columnFK" & _ 
        "Name><columnFKTable>ZaldaLin.Business.PropertyTable, App_Code</columnFKT" & _ 
        "able><columnFKOwner>dbo</columnFKOwner><columnFKColumn>Id</columnFKColumn><column" & _ 
        "FKColumnDisplay>Description</columnFKColumnDisplay><foreignKeyType>Explicit</for" & _ 
        "eignKeyType></foreignKey></Column><Column InternalName=""1"" Priority=""2"" ColumnNu" & _ 
        "m=""1""><columnName>Picture1</columnName><columnUIName>Picture 1</columnUIName><c" & _ 
        "olumnType>Image</columnType><columnDBType>image</columnDBType><columnLengthSet>21" & _ 
        "47483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></colum" & _ 
        "nDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFuncti" & _ 
        "on></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><column" & _ 
        "Permanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N<" & _ 
        "/columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequir" & _ 
        "ed><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisib" & _ 
        "leWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalNa" & _ 
        "me=""2"" Priority=""3"" ColumnNum=""2""><columnName>Picture2</columnName><columnUIN" & _ 
        "ame>Picture 2</columnUIName><columnType>Image</columnType><columnDBType>image</c" & _ 
        "olumnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnD" & _ 
        "efault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUniq" & _ 
        "ue>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFor" & _ 
        "mat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</" & _ 
        "columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnl" & _ 
        "y><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibl" & _ 
        "eWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasN" & _ 
        "ame></Column><Column InternalName=""3"" Priority=""4"" ColumnNum=""3""><columnName>Pict" & _ 
        "ure3</columnName><columnUIName>Picture 3</columnUIName><columnType>Image</columnT" & _ 
        "ype><columnDBType>image</columnDBType><columnLengthSet>2147483647</columnLengthSe" & _ 
        "t><columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>" & _ 
        "N</columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><co" & _ 
        "lumnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPerm" & _ 
        "anent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><column" & _ 
        "ReadOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</co" & _ 
        "lumnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAlia" & _ 
        "sName></columnTableAliasName></Column><Column InternalName=""4"" Priority=""5"" Column" & _ 
        "Num=""4""><columnName>Picture4</columnName><columnUIName>Picture 4</columnUIName><" & _ 
        "columnType>Image</columnType><columnDBType>image</columnDBType><columnLengthSet>21" & _ 
        "47483647</columnLengthSet><columnDefault></columnDefault><columnDBDefault></colum" & _ 
        "nDBDefault><columnIndex>N</columnIndex><columnUnique>N</columnUnique><columnFuncti" & _ 
        "on></columnFunction><columnDBFormat></columnDBFormat><columnPK>N</columnPK><column" & _ 
        "Permanent>N</columnPermanent><columnComputed>N</columnComputed><columnIdentity>N<" & _ 
        "/columnIdentity><columnReadOnly>N</columnReadOnly><columnRequired>N</columnRequir" & _ 
        "ed><columnNotNull>N</columnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisib" & _ 
        "leWidth><columnTableAliasName></columnTableAliasName></Column><Column InternalNa" & _ 
        "me=""5"" Priority=""6"" ColumnNum=""5""><columnName>Picture5</columnName><columnUIN" & _ 
        "ame>Picture 5</columnUIName><columnType>Image</columnType><columnDBType>image</c" & _ 
        "olumnDBType><columnLengthSet>2147483647</columnLengthSet><columnDefault></columnD" & _ 
        "efault><columnDBDefault></columnDBDefault><columnIndex>N</columnIndex><columnUniq" & _ 
        "ue>N</columnUnique><columnFunction></columnFunction><columnDBFormat></columnDBFor" & _ 
        "mat><columnPK>N</columnPK><columnPermanent>N</columnPermanent><columnComputed>N</" & _ 
        "columnComputed><columnIdentity>N</columnIdentity><columnReadOnly>N</columnReadOnl" & _ 
        "y><columnRequired>N</columnRequired><columnNotNull>N</columnNotNull><columnVisibl" & _ 
        "eWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasName></columnTableAliasN" & _ 
        "ame></Column><Column InternalName=""6"" Priority=""7"" ColumnNum=""6""><columnName>Add" & _ 
        "ress</columnName><columnUIName>Address</columnUIName><columnType>Image</columnTyp" & _ 
        "e><columnDBType>image</columnDBType><columnLengthSet>2147483647</columnLengthSet>" & _ 
        "<columnDefault></columnDefault><columnDBDefault></columnDBDefault><columnIndex>N<" & _ 
        "/columnIndex><columnUnique>N</columnUnique><columnFunction></columnFunction><colu" & _ 
        "mnDBFormat></columnDBFormat><columnPK>N</columnPK><columnPermanent>N</columnPerman" & _ 
        "ent><columnComputed>N</columnComputed><columnIdentity>N</columnIdentity><columnRe" & _ 
        "adOnly>N</columnReadOnly><columnRequired>N</columnRequired><columnNotNull>N</colu" & _ 
        "mnNotNull><columnVisibleWidth>%ISD_DEFAULT%</columnVisibleWidth><columnTableAliasN" & _ 
        "ame></columnTableAliasName></Column></ColumnDefinition><TableName>PropertyPicture" & _ 
        "</TableName><Version></Version><Owner></Owner><TableCodeName>PropertyPicture</Tab" & _ 
        "leCodeName><TableAliasName>PropertyPicture_</TableAliasName><ConnectionName>Datab" & _ 
        "aseDocument1</ConnectionName><canCreateRecords Source=""Database"">Y</canCreateRec" & _ 
        "ords><canEditRecords Source=""Database"">Y</canEditRecords><canDeleteRecords Sourc" & _ 
        "e=""Database"">Y</canDeleteRecords><canViewRecords Source=""Database"">Y</canViewRec" & _ 
        "ords><ConcurrencyMethod>BinaryChecksum</ConcurrencyMethod>" & _ 
        "<AppShortName>ZaldaLin</AppShortName></XMLDefinition>"
    
    ''' <summary>
    ''' Returns the same shared string on every call.
    ''' </summary>
    Public Shared Function GetXMLString() As String
        ' The XML comes back exactly as stored, with no parsing, validation or placeholder
        ' substitution, so a value such as %ISD_DEFAULT% in columnVisibleWidth reaches the caller
        ' unresolved, and any column lookup must parse the text itself. The concatenation is
        ' evaluated once, when the shared field is initialized before the first call, so a join
        ' such as "<ColumnDe" followed by "finition>" already reads "<ColumnDefinition>" here.
        ' Because .NET strings are immutable, a caller cannot change the shared text through the
        ' reference it receives.
        Return _DefinitionString
    End Function
End Class
End Namespace
