' Module-level state: two public text fields any code in the project can read or write, and three
' private fields visible only inside this module.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO
Imports System.Xml.Serialization
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.DateAndTime


Partial Module ModuleState
    Public PrimaryText As String
    Public SecondaryText As String
    Private stateValue As Short
    Private stateFlag As Boolean
    Private stateCount As Short




End Module
