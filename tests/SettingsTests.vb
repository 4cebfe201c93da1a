Imports GaltaVio.My

''' <summary>
''' xUnit builds a new instance for each fact, so the constructor gives every test its own empty
''' settings folder before any MySettings is created.
''' </summary>
Public Class SettingsTests

    Public Sub New()
        UseNewFolder()
    End Sub

    <Fact>
    Public Sub EachKindOfSettingReadsItsDeclaredDefault()
        ' A fresh instance over an empty folder returns the defaults declared for each kind of
        ' setting: boolean, string, integer, point, size and window state.
        Dim settings As New MySettings()
        Assert.True(settings.ShowGlobalStatus)
        Assert.False(settings.StatusPanel_Show)
        Assert.Equal("light", settings.StatusPanel_Colour)
        Assert.Equal(1433, settings.DBPort)
        Assert.Equal(New Point(0, 0), settings.StatusPanel_Location)
        Assert.Equal(New Size(0, 0), settings.StatusPanel_Size)
        Assert.Equal(FormWindowState.Normal, settings.LorvaFen_State)
    End Sub

    <Fact>
    Public Sub ASavedValueIsReadBackByAFreshInstance()
        Dim settings As New MySettings()
        settings.HideLogo = True
        settings.LastLogonUsername = "operator1"
        settings.DateFormat = 2
        settings.Maps_Location = New Point(12, 34)
        settings.Maps_Size = New Size(640, 480)
        settings.Maps_State = FormWindowState.Maximized
        ' Save writes to this test's folder; the second instance reads that store, so the asserts
        ' check values that were saved, not values held in memory.
        settings.Save()

        Dim reread As New MySettings()
        Assert.True(reread.HideLogo)
        Assert.Equal("operator1", reread.LastLogonUsername)
        Assert.Equal(2, reread.DateFormat)
        Assert.Equal(New Point(12, 34), reread.Maps_Location)
        Assert.Equal(New Size(640, 480), reread.Maps_Size)
        Assert.Equal(FormWindowState.Maximized, reread.Maps_State)
    End Sub

End Class
