Public Class ShortcutTests

    Private Const BertUrl As String = "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=9bb48196-14e4-11dd-83fd-1ff2199def8e"

    <Fact>
    Public Sub DesktopButtonWritesOneShortcutAndDropsInvalidCharacters()
        Dim desktop As String = TempFolder()
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desktop)
        Dim form = Open(Of frmDesktopShortcuts)()
        Try
            Click(form, "btnbert")
            Click(form, "btnbert")
            Assert.Equal({"[InternetShortcut]", "URL=" & BertUrl}, File.ReadAllLines(Path.Combine(desktop, "Bert's Bottle Caps.url")))
            Assert.Single(Directory.GetFiles(desktop))
            form.CreateShortcut("AC/DC", "http://example.org")
            Assert.True(File.Exists(Path.Combine(desktop, "ACDC.url")))
        Finally
            form.Close()
            Directory.Delete(desktop, True)
        End Try
    End Sub

    ''' <summary>
    ''' Mono has no Favorites or Start Menu folder on Linux, so these forms write at the root of
    ''' the drive.
    ''' </summary>
    <Fact>
    Public Sub FavoritesAndStartMenuButtonsWriteShortcutsAndDashInvalidCharacters()
        For Each form As Form In New Form() {Open(Of frmFavoritesShortcuts)(), Open(Of frmStartMenuShortcuts)()}
            Dim written As String = "/Bert's Bottle Caps.url", dashed As String = "/AC-DC.url"
            Try
                Click(form, "btnbert")
                Assert.Equal({"[InternetShortcut]", "URL=" & BertUrl}, File.ReadAllLines(written))
                CallByName(form, "CreateShortcut", CallType.Method, "AC/DC", "http://example.org")
                Assert.True(File.Exists(dashed), form.Name)
            Finally
                form.Close()
                File.Delete(written)
                File.Delete(dashed)
            End Try
        Next
    End Sub

End Class
