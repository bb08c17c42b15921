Namespace UI.Controls.EditPropertyTaskPage

''' <summary>
''' The edit page's task record control: the same fields, validators and links as the add page's.
''' </summary>
Public Class PropertyTaskRecordControl
    Inherits ZaldaLin.UI.Controls.AddPropertyTaskPage.PropertyTaskRecordControl
End Class

End Namespace
