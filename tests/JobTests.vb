Imports Xunit

''' <summary>
''' Checks that GetSettings returns the same synchronized default settings object on every call, and
''' that the shared arrays have the expected upper bounds and keep written values.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub GetSettingsGivesTheOneSynchronizedDefault()
        Dim settings = GetSettings
        Assert.Same(My.MySettings.Default, settings)
        Assert.Same(settings, GetSettings)
        Assert.True(settings.IsSynchronized)
        ' Save and Reload only need to complete without throwing; nothing is asserted after them.
        settings.Save()
        settings.Reload()
    End Sub

    <Fact>
    Public Sub StateModulesHoldTheDocumentedSlots()
        Assert.Equal(12, UBound(SlotNames))
        Assert.Equal(8, UBound(StringSlots))
        Assert.Equal(80, UBound(Labels))
        Assert.Null(PrimaryText)
        Assert.Null(SecondaryText)
        SlotNames(12) = "last"
        StringSlots(0) = "first"
        Labels(80) = "label"
        PrimaryText = "primary"
        Assert.Equal("last", SlotNames(12))
        Assert.Equal("first", StringSlots(0))
        Assert.Equal("label", Labels(80))
        Assert.Equal("primary", PrimaryText)
    End Sub

End Class
