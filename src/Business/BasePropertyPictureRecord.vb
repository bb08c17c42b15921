' Typed access to one row of the property-picture table. Each column (Id0, Picture1 through
' Picture5, Address) gets a getter that returns the raw ColumnValue, a getter that converts it,
' several setter overloads and a property. Every accessor passes a column object from the shared
' TableUtils to the base PrimaryKeyRecord's GetValue, SetValue or SetString, so storage and
' conversion stay in the base class. TableUtils is also handed to both base constructors, which
' ties every record to the single PropertyPictureTable instance. Id0 is read as an Integer, and
' the other six columns, Address included, are read and written as Byte arrays.
#Region "Imports statements"

Imports System
Imports System.Data

Imports Microsoft.VisualBasic

Imports BaseClasses
Imports BaseClasses.Data

Imports ZaldaLin.Business
Imports ZaldaLin.Data
Imports ZaldaLin.UI
Imports ZaldaLin.Data.MySqlProvider

#End Region

Namespace Business

#Region "Section 1: Do not modify this section"

''' <summary>
''' Both constructors are Protected, so code outside this class and its subclasses cannot call New
''' on it; PropertyPictureRecord is the public subclass.
''' </summary>
Public Class BasePropertyPictureRecord
    Inherits PrimaryKeyRecord
        
#Region "Class Methods."

        ''' <summary>
        ''' Builds an empty record bound to the table metadata. TableUtils is a Shared field, so its
        ''' initializer has already run before this instance constructor passes it on.
        ''' </summary>
        Protected Sub New()
            MyBase.New(TableUtils)
        End Sub
        
        ''' <summary>
        ''' Wraps an existing PrimaryKeyRecord and hands both it and the table metadata to the base
        ''' constructor, which decides what is taken over from record.
        ''' </summary>
        Protected Sub New(ByVal record As PrimaryKeyRecord)
            MyBase.New(record, TableUtils)    
        End Sub     

#Region "Convenience methods to get/set values of fields"
        
    ' methods for field Id0
    Public Function GetId0Value() as ColumnValue     
          ' Returns the unconverted ColumnValue so callers can inspect it before choosing a
          ' conversion. GetId0FieldValue below is the converted form.
          Return MyBase.GetValue(TableUtils.Id0Column)                     
    End Function
       
    Public Function GetId0FieldValue() As Integer         
          ' The conversion goes through ColumnValue.ToInt32, so a missing or non-numeric value is
          ' handled however ColumnValue handles it.
          Return Me.GetValue(TableUtils.Id0Column).ToInt32()                     
    End Function
               
    Public Sub SetId0FieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.Id0Column)    
    End Sub
       
    ''' <summary>
    ''' Text is not wrapped here. SetString leaves parsing of the string to the base record.
    ''' </summary>
    Public Sub SetId0FieldValue(val As String)
        MyBase.SetString(val, TableUtils.Id0Column)
    End Sub
          
    ''' <summary>
    ''' The Double, Decimal and Long overloads each wrap the number in a ColumnValue unchanged.
    ''' Narrowing to Integer happens only on read, through ToInt32.
    ''' </summary>
    Public Sub SetId0FieldValue(val As Double)
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Id0Column)    
    End Sub    

    Public Sub SetId0FieldValue(val As Decimal)
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Id0Column)    
    End Sub    
    
    Public Sub SetId0FieldValue(val As Long)
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Id0Column)    
    End Sub      
    
    ' methods for field Picture1
    Public Function GetPicture1Value() as ColumnValue     
          Return MyBase.GetValue(TableUtils.Picture1Column)                     
    End Function
       
    Public Function GetPicture1FieldValue() As Byte()         
          ' Picture columns are binary. ToBinary returns the stored value as a Byte array.
          Return Me.GetValue(TableUtils.Picture1Column).ToBinary()                     
    End Function
               
    Public Sub SetPicture1FieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.Picture1Column)    
    End Sub
       
    ''' <summary>
    ''' Accepts text for a binary column. SetString in the base record does the conversion.
    ''' </summary>
    Public Sub SetPicture1FieldValue(val As String)
        MyBase.SetString(val, TableUtils.Picture1Column)
    End Sub
          
    ''' <summary>
    ''' This is the direct path for image data: the byte array is wrapped in a ColumnValue and
    ''' stored as given.
    ''' </summary>
    Public Sub SetPicture1FieldValue(val As Byte())
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Picture1Column)    
    End Sub      
    
    ' methods for field Picture2
    Public Function GetPicture2Value() as ColumnValue     
          ' Picture2 through Picture5 repeat the Picture1 pattern exactly; only the column object
          ' taken from TableUtils differs.
          Return MyBase.GetValue(TableUtils.Picture2Column)                     
    End Function
       
    Public Function GetPicture2FieldValue() As Byte()         
          Return Me.GetValue(TableUtils.Picture2Column).ToBinary()                     
    End Function
               
    Public Sub SetPicture2FieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.Picture2Column)    
    End Sub
       
    Public Sub SetPicture2FieldValue(val As String)
        MyBase.SetString(val, TableUtils.Picture2Column)
    End Sub
          
    Public Sub SetPicture2FieldValue(val As Byte())
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Picture2Column)    
    End Sub      
    
    ' methods for field Picture3
    Public Function GetPicture3Value() as ColumnValue     
          Return MyBase.GetValue(TableUtils.Picture3Column)                     
    End Function
       
    Public Function GetPicture3FieldValue() As Byte()         
          ' Same ToBinary conversion as Picture1, applied to the Picture3 column.
          Return Me.GetValue(TableUtils.Picture3Column).ToBinary()                     
    End Function
               
    Public Sub SetPicture3FieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.Picture3Column)    
    End Sub
       
    Public Sub SetPicture3FieldValue(val As String)
        MyBase.SetString(val, TableUtils.Picture3Column)
    End Sub
          
    Public Sub SetPicture3FieldValue(val As Byte())
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Picture3Column)    
    End Sub      
    
    ' methods for field Picture4
    Public Function GetPicture4Value() as ColumnValue     
          Return MyBase.GetValue(TableUtils.Picture4Column)                     
    End Function
       
    Public Function GetPicture4FieldValue() As Byte()         
          Return Me.GetValue(TableUtils.Picture4Column).ToBinary()                     
    End Function
               
    Public Sub SetPicture4FieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.Picture4Column)    
    End Sub
       
    Public Sub SetPicture4FieldValue(val As String)
        MyBase.SetString(val, TableUtils.Picture4Column)
    End Sub
          
    Public Sub SetPicture4FieldValue(val As Byte())
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Picture4Column)    
    End Sub      
    
    ' methods for field Picture5
    Public Function GetPicture5Value() as ColumnValue     
          Return MyBase.GetValue(TableUtils.Picture5Column)                     
    End Function
       
    Public Function GetPicture5FieldValue() As Byte()         
          ' Same ToBinary conversion as Picture1, applied to the Picture5 column.
          Return Me.GetValue(TableUtils.Picture5Column).ToBinary()                     
    End Function
               
    Public Sub SetPicture5FieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.Picture5Column)    
    End Sub
       
    Public Sub SetPicture5FieldValue(val As String)
        MyBase.SetString(val, TableUtils.Picture5Column)
    End Sub
          
    Public Sub SetPicture5FieldValue(val As Byte())
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.Picture5Column)    
    End Sub      
    
    ' methods for field Address
    Public Function GetAddressValue() as ColumnValue     
          ' Address follows the binary picture pattern, not a text one: its getters and typed
          ' setter work with Byte arrays.
          Return MyBase.GetValue(TableUtils.AddressColumn)                     
    End Function
       
    Public Function GetAddressFieldValue() As Byte()         
          ' Returns Address as bytes. A caller that wants text must decode them itself.
          Return Me.GetValue(TableUtils.AddressColumn).ToBinary()                     
    End Function
               
    Public Sub SetAddressFieldValue(val As ColumnValue)
        MyBase.SetValue(val, TableUtils.AddressColumn)    
    End Sub
       
    Public Sub SetAddressFieldValue(val As String)
        MyBase.SetString(val, TableUtils.AddressColumn)
    End Sub
          
    Public Sub SetAddressFieldValue(val As Byte())
        Dim col As New ColumnValue(val)
        MyBase.SetValue(col, TableUtils.AddressColumn)    
    End Sub      
    
#End Region
      
#Region "Convenience properties for field values"
        
    ''' <summary>
    ''' Property form of the Id0 methods. The getter matches GetId0FieldValue, and the setter stores
    ''' an Integer wrapped in a ColumnValue.
    ''' </summary>
    Public Property Id0 As Integer
        Get         
            Return MyBase.GetValue(TableUtils.Id0Column).ToInt32()                      
        End Get
        Set (ByVal val As Integer)   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.Id0Column)
        End Set                       
    End Property
                    
    ''' <summary>
    ''' Each Byte() property below reads through ToBinary and writes by wrapping the array. Each one
    ''' behaves like its matching GetXFieldValue and SetXFieldValue(Byte()) pair.
    ''' </summary>
    Public Property Picture1 As Byte()
        Get         
            Return MyBase.GetValue(TableUtils.Picture1Column).ToBinary()                      
        End Get
        Set (ByVal val As Byte())   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.Picture1Column)
        End Set                       
    End Property
                    
    Public Property Picture2 As Byte()
        Get         
            Return MyBase.GetValue(TableUtils.Picture2Column).ToBinary()                      
        End Get
        Set (ByVal val As Byte())   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.Picture2Column)
        End Set                       
    End Property
                    
    Public Property Picture3 As Byte()
        Get         
            Return MyBase.GetValue(TableUtils.Picture3Column).ToBinary()                      
        End Get
        Set (ByVal val As Byte())   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.Picture3Column)
        End Set                       
    End Property
                    
    Public Property Picture4 As Byte()
        Get         
            Return MyBase.GetValue(TableUtils.Picture4Column).ToBinary()                      
        End Get
        Set (ByVal val As Byte())   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.Picture4Column)
        End Set                       
    End Property
                    
    Public Property Picture5 As Byte()
        Get         
            Return MyBase.GetValue(TableUtils.Picture5Column).ToBinary()                      
        End Get
        Set (ByVal val As Byte())   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.Picture5Column)
        End Set                       
    End Property
                    
    ''' <summary>
    ''' Address is exposed as Byte() like the pictures, so storing a string needs
    ''' SetAddressFieldValue(String) instead of this property.
    ''' </summary>
    Public Property Address As Byte()
        Get         
            Return MyBase.GetValue(TableUtils.AddressColumn).ToBinary()                      
        End Get
        Set (ByVal val As Byte())   
             Dim col As New ColumnValue(val)
             MyBase.SetValue(col, TableUtils.AddressColumn)
        End Set                       
    End Property
                    
#End Region
                       
#End Region
        
    ''' <summary>
    ''' Shadows hides the base member of the same name, so this class works with the typed
    ''' PropertyPictureTable. All records share the one Instance, and every column object used above
    ''' comes from it.
    ''' </summary>
    Public Shared Shadows ReadOnly TableUtils As PropertyPictureTable = PropertyPictureTable.Instance 
    
End Class
         
#End Region

End Namespace
