' Holds shared module-level state: text values, a flag, and a thirteen-element string array
' indexed 0 through 12.
Partial Module AppState
    Public LabelText, StatusText As String, SlotNames(12) As String, IsEnabled As Boolean, LastValue As String
    Private StoredNumber As Short

End Module
