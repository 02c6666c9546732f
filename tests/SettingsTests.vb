''' <summary>
''' Round-trips one registry value through Settings: saved, seen and read back, then deleted, after
''' which it reads as Nothing and a second delete returns False; Finally removes it even after a
''' failed assertion.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ValueIsWrittenReadDeletedThenMissing()
        Const Key As String = "HKEY_CURRENT_USER\Software\CPA\SettingsTest"
        Try
            Settings.RegKeySave(Key, "42")
            Assert.True(Settings.RegKeyExists(Key))
            Assert.Equal("42", Settings.RegKeyRead(Key))
            Assert.True(Settings.RegKeyDelete(Key))
            Assert.False(Settings.RegKeyExists(Key))
            Assert.Null(Settings.RegKeyRead(Key))
            Assert.False(Settings.RegKeyDelete(Key))
        Finally
            Settings.RegKeyDelete(Key)
        End Try
    End Sub

End Class
