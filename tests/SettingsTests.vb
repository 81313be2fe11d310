''' <summary>
''' Checks that the username setting starts out as an empty string.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub Username_EmptyBeforeAnyIsSaved()
        Assert.Equal("", Global.PeldeNo.My.Settings.username)
    End Sub

End Class
