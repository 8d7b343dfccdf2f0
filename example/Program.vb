''' <summary>
''' Prints the settings' synchronization flag, then writes and reads back boundary entries of the
''' shared arrays and text.
''' </summary>
Module Program

    Sub Main()
        Dim settings = GetSettings
        Console.WriteLine("Settings synchronized: " & settings.IsSynchronized)
        SlotNames(0) = "first slot"
        ' Indices 12 and 80 are the highest valid ones; anything larger throws.
        SlotNames(12) = "last slot"
        Labels(80) = "last label"
        PrimaryText = "primary text"
        Console.WriteLine("SlotNames(0) = " & SlotNames(0))
        Console.WriteLine("SlotNames(12) = " & SlotNames(12))
        Console.WriteLine("Labels(80) = " & Labels(80))
        Console.WriteLine("PrimaryText = " & PrimaryText)
    End Sub

End Module
