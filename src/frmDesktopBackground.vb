''' <summary>
''' Picture gallery whose buttons each set one fixed bitmap from the shared wallpaper folder as the
''' desktop background. Enter triggers OK and Esc triggers Cancel, through AcceptButton and
''' CancelButton.
''' </summary>
Public Class frmDesktopBackground


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' btnCancel also carries DialogResult.Cancel, so if the form is opened with ShowDialog that
    ''' result is set before this Close runs.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub AboutKidsMivoBexNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNFLEditionToolStripMenuItem.Click
        ' My.Forms keeps one default AboutBox1. Show opens it modeless and only brings it forward
        ' if it is already open. Once it has been closed, the next access builds a new instance.
        My.Forms.AboutBox1.Show()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' This starts the browser by its fixed executable path rather than by the URL alone.
        ' Process.Start throws if the program is not found at that path.
        Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.childrensportal.example")
    End Sub

    ''' <summary>
    ''' SPI_SETDESKWALLPAPER is the SystemParametersInfo action that sets the wallpaper from the
    ''' file path in lpvParam. uParam is not used for it and is passed as 0.
    ''' </summary>
    Private Const SPI_SETDESKWALLPAPER As Int32 = 20
    ''' <summary>
    ''' SPIF_UPDATEINIFILE writes the new wallpaper to the user profile so it stays after logoff. It
    ''' is the only flag passed.
    ''' </summary>
    Private Const SPIF_UPDATEINIFILE As Int32 = 1
    ''' <summary>
    ''' The ANSI entry point is used, and the Declare marshals the path String as ANSI. Characters
    ''' outside the system code page cannot reach the call. The function returns nonzero on success
    ''' and zero on failure, for example when the file is missing.
    ''' </summary>
    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    ''' <summary>
    ''' Every picture handler follows this pattern. The file name in the path must match a bitmap
    ''' present in the shared folder when the button is clicked.
    ''' </summary>
    Private Sub btnbigbird_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbird.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\bigbird.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btncookiemonster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncookiemonster.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\cookiemonster.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnelmodice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmodice.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\elmodice.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnelmoandsupergrover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmoandsupergrover.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\elmoandsupergrover.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnelmoball_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmoball.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\elmoball.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnelmobed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmobed.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\elmobed.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnelmocowboy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmocowboy.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\elmocowboy.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnelmoparty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmoparty.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\elmoparty.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btngrouch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngrouch.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\grouch.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btngrover1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngrover1.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\grover1.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btngrover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngrover.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\grover.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btngroverducks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngroverducks.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\groverducks.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnsesamestreetbertandernie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsesamestreetbertandernie.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\sesamestreetbertandernie.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnsesamegroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsesamegroup.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\sesamegroup.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnsesamestreet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsesamestreet.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\sesamestreet.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnSesameStreetbeach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSesameStreetbeach.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\SesameStreetbeach.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnsesamestreetgang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsesamestreetgang.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\sesamestreetgang.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnSesameStreetGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSesameStreetGroup.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\SesameStreetGroup.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnSesameStreetMural_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSesameStreetMural.Click
        ' Windows paths are case-insensitive, so "C:" and "Wallpaper" here name the same folder as
        ' the lowercase spelling in the other handlers.
        Dim Wallpaper As String = "C:\share\Kids MivoBex Sesame Street Edition\Wallpaper\SesameStreetMural.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnSnuffy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnuffy2.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\Snuffy2.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnSnuffySafari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnuffySafari.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\SnuffySafari.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnworkshop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnworkshop.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\workshop.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnzoe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnzoe.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\zoe.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub

    Private Sub btnbert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbert.Click
        Dim Wallpaper As String = "c:\share\Kids MivoBex Sesame Street Edition\wallpaper\bert.bmp"
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Wallpaper, SPIF_UPDATEINIFILE)
    End Sub
End Class
