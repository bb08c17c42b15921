#Region "Imports statements"

Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Web

Imports BaseClasses.Utils
Imports ZaldaLin.Business
Imports ZaldaLin.Data

#End Region

''' <summary>
''' Application class. Its only setup is the empty designer container built in the constructor.
''' </summary>
Public Class [Global]
        Inherits BaseClasses.[Global]
    
#Region " Component Designer Generated Code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

#End Region

    
End Class
