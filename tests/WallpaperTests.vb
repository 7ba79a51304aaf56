''' <summary>
''' Desktop Background through the user32 stand-in: USER32_DRIVE_ROOT names the folder that holds
''' share/, and USER32_PROFILE the file that records the wallpaper.
''' </summary>
Public Class WallpaperTests

    <Fact>
    Public Sub PictureButtonsSetTheirBitmapAsTheRecordedWallpaper()
        Dim profile As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("USER32_PROFILE", profile)
        Dim form = Open(Of frmDesktopBackground)()
        Try
            Click(form, "btnbigbird")
            Assert.EndsWith("/share/Kids MivoBex Sesame Street Edition/wallpaper/bigbird.bmp", File.ReadAllText(profile).Trim())
            ' This handler spells the drive and the wallpaper folder in other cases.
            Click(form, "btnSesameStreetMural")
            Assert.EndsWith("/wallpaper/SesameStreetMural.bmp", File.ReadAllText(profile).Trim())
        Finally
            form.Close()
            File.Delete(profile)
        End Try
    End Sub

    <Fact>
    Public Sub MissingBitmapLeavesTheRecordedWallpaper()
        Dim profile As String = Path.GetTempFileName()
        File.WriteAllText(profile, "/earlier.bmp" & vbLf)
        Environment.SetEnvironmentVariable("USER32_PROFILE", profile)
        Dim root As String = Environment.GetEnvironmentVariable("USER32_DRIVE_ROOT")
        Environment.SetEnvironmentVariable("USER32_DRIVE_ROOT", TempFolder())
        Dim form = Open(Of frmDesktopBackground)()
        Try
            Click(form, "btnbigbird")
            Assert.Equal("/earlier.bmp" & vbLf, File.ReadAllText(profile))
        Finally
            form.Close()
            Directory.Delete(Environment.GetEnvironmentVariable("USER32_DRIVE_ROOT"))
            Environment.SetEnvironmentVariable("USER32_DRIVE_ROOT", root)
            File.Delete(profile)
        End Try
    End Sub

End Class
