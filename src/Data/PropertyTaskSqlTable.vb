' Declares an empty data-layer table class whose behaviour comes entirely from
' BasePropertyTaskSqlTable.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports System

Namespace Data

  Public Class PropertyTaskSqlTable
    Inherits BasePropertyTaskSqlTable
  End Class
End Namespace
