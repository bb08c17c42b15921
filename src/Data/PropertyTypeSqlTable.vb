' Concrete property-type adapter; BasePropertyTypeTable creates it, then sets its ConnectionName.
Imports System
Imports BaseClasses.Data
Namespace Data
 _
Public Class PropertyTypeSqlTable
    Inherits BasePropertyTypeSqlTable
    
    Public Sub New()
        MyBase.New
    End Sub
End Class
End Namespace
