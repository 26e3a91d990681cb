''' <summary>
''' Bundles a click action code, first and last row and column indices, and selected text.
''' </summary>
Public Structure CodeFragment

    Public ClickAction As Integer
    Public FirstRowIndex As Integer
    Public FirstColumnIndex As Integer
    Public LastRowIndex As Integer
    Public LastColumnIndex As Integer
    Public SelectedText As String

End Structure
