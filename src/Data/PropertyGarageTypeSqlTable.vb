' Derives from BasePropertyGarageTypeSqlTable without new behavior and declares only a
' parameterless constructor, so a connection name cannot be chosen through this class.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports System
Imports System.Data.SqlTypes
Imports BaseClasses

#End Region

  
Namespace Data

#Region "PropertyGarageTypeSqlTable class"

Class PropertyGarageTypeSqlTable
        Inherits BasePropertyGarageTypeSqlTable
  
#Region "Constructors"
  
    Public Sub New()
        MyBase.New()
    End Sub

#End Region
  
End Class

#End Region

End Namespace
