' Keeps module-wide state: a public label and private flag storage.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO

Imports System.Drawing.Printing

Partial Module ModuleFlags
    Public Label As String

    Private flagCount As Short
    ''' <summary>
    ''' Bound 10 gives eleven slots, indices 0 to 10, all starting False.
    ''' </summary>
    Private flags() As Boolean = New Boolean(10) {}

End Module
