#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System
Imports System.Data.SqlClient


#End Region

  
Namespace Business
  
#Region "Class PropertyRecord"

'This class is a record definition of the Property table.
<Serializable()> _
Public Class PropertyRecord
	Inherits BasePropertyRecord			

#Region "Constructors..."

	''' <summary>
	''' Empty parameterless constructor; all column handling is inherited from BasePropertyRecord.
	''' </summary>
	Public Sub New()
	End Sub	
		
#End Region
  
End Class
#End Region
	
End Namespace
