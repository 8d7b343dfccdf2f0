' Declares module-wide shared storage with no logic: public strings and arrays, plus private
' column and flag arrays, whose upper bounds give 9, 101 and 81 elements.
Partial Module LookupTables

    Public FirstString As String
    Public SecondString As String
    Public ThirdString As String
    Public FourthString As String
    Public StringSlots(8) As String
    Private StateFlag As Boolean
    Dim FirstColumn(100) As String, SecondColumn(100) As String, ThirdColumn(100) As String, FourthColumn(100) As String, FifthColumn(100) As String, SixthColumn(100) As String
    Dim FirstMarks(80) As Boolean, SecondMarks(80) As Boolean
    Public Labels(80) As String

End Module
