Namespace UI.Controls.ShowPropertyTaskTablePage

''' <summary>
''' This control lists PropertyTask rows. Each row is a PropertyTaskTableControlRecordControl.
''' </summary>
Public Class PropertyTaskTableControl
	Inherits ZaldaLin.UI.BaseApplicationTableControl
End Class

''' <summary>
''' One task row of the table.
''' </summary>
Public Class PropertyTaskTableControlRecordControl
	Inherits ZaldaLin.UI.BaseApplicationRecordControl
End Class

End Namespace
