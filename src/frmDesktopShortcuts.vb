Imports System.IO
''' <summary>
''' Each picture button's handler passes a fixed game title and address to CreateShortcut. The title
''' becomes the file name on the desktop.
''' </summary>
Public Class frmDesktopShortcuts

    ''' <summary>
    ''' Writes a .url internet shortcut named after Title into the current user's desktop folder.
    ''' Errors such as a desktop the user cannot write to are not caught here and reach the button
    ''' click handler.
    ''' </summary>
    Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        'creates a desktop shortcut to the appropriate website
        Dim scriptfile As IO.StreamWriter
        Dim DesktopPath As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        If Title IsNot Nothing Then
            ' Characters Windows does not allow in a file name are removed, which also drops "\"
            ' and "/", so the title cannot point the path outside the desktop folder. For example,
            ' "Close-up: Food" becomes "Close-up Food.url". Dots and trailing spaces are kept, so
            ' "Big Bird's Shapes " gives "Big Bird's Shapes .url".
            For Each badChar As Char In Path.GetInvalidFileNameChars()
                Title = Title.Replace(badChar.ToString(), "")
            Next
        End If
        ' File.CreateText replaces any file already there, so clicking the same button twice
        ' leaves one shortcut and rewrites its contents. A title that is Nothing or empty produces
        ' a file named only ".url".
        scriptfile = File.CreateText(DesktopPath & "\" & Title & ".url")
        ' The [InternetShortcut] section header must come before the URL= line. Windows reads the
        ' target from that key in that section.
        scriptfile.WriteLine("[InternetShortcut]")
        ' The URL is written as given, with no escaping, so it must be a single line.
        scriptfile.WriteLine("URL=" & URL)
        ' Close flushes the text to disk. Until then the shortcut file may be empty.
        scriptfile.Close()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' Opens the website with the program at this fixed path, not with the user's default
        ' browser.
        System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.shortcut-maker.example")
    End Sub

    Private Sub AboutKidsMivoBexNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNFLEditionToolStripMenuItem.Click
        ' Show opens the about box without blocking this form.
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' btnOK is the form's AcceptButton, so pressing Enter also runs this handler.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' btnCancel is the CancelButton and has DialogResult Cancel, so Escape also comes here. The
    ''' explicit Close also closes the form when it was opened with Show rather than ShowDialog.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each game handler below follows the same pattern. The title is the shortcut's file name, so
    ''' two handlers with the same title would write over each other's file.
    ''' </summary>
    Private Sub btnbabybear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbabybear.Click
        CreateShortcut("Sounds Around Town", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=125fc250-163b-11dd-90e6-6da7d3bcbb96")
    End Sub

    Private Sub btnbert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbert.Click
        CreateShortcut("Bert's Bottle Caps", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=9bb48196-14e4-11dd-83fd-1ff2199def8e")
    End Sub

    Private Sub btnbigbirdletter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbirdletter.Click
        CreateShortcut("Big Bird Gets A Letter", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=bf02fb88-163e-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnbigbirdshapes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbirdshapes.Click
        CreateShortcut("Big Bird's Shapes ", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=9b9d7c77-486c-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btnbigbirdhappy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbirdhappy.Click
        CreateShortcut("Happy And You Know It", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=26d5daee-486c-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btncookiemonster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncookiemonster.Click
        CreateShortcut("Check Out Cookie", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=7380c2a5-163c-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnelmofood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmofood.Click
        CreateShortcut("Close-up: Food", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=b1850f71-2356-11dd-9784-93aface31f69")
    End Sub

    Private Sub btnelmocoloring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmocoloring.Click
        CreateShortcut("Coloring Book", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=6a93eccb-486c-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btnelmocounting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmocounting.Click
        CreateShortcut("Egg Counting Elmo", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=f1e6d62f-14c6-11dd-908c-b1ad799cf6d2")
    End Sub

    Private Sub btnelmoclassroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmoclassroom.Click
        CreateShortcut("Elmo's Classroom", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=4ab931f6-14e5-11dd-83fd-1ff2199def8e")
    End Sub

    Private Sub btnelmoshoulders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmoshoulders.Click
        CreateShortcut("Head, Shoulder, Knees...", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=218b7bc6-486c-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btnelmobus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmobus.Click
        CreateShortcut("Wheels On The Bus", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=f897f921-486c-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btnerniemacdonald_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnerniemacdonald.Click
        CreateShortcut("Old Macdonald", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=f6ec61d8-486b-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btnerniecake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnerniecake.Click
        CreateShortcut("Pat-a-cake", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=088df8a6-486d-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btngroverdress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngroverdress.Click
        CreateShortcut("Dress Grover", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=62396388-1647-11dd-995c-3d52ab3e4656")
    End Sub

    Private Sub btngroverrhyme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngroverrhyme.Click
        CreateShortcut("In The Nick Of Rhyme", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=44e4e33a-163d-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnmrnoodle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmrnoodle.Click
        CreateShortcut("Walking The Dogs", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=ed720ef3-14c9-11dd-908c-b1ad799cf6d2")
    End Sub

    Private Sub btnoscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnoscar.Click
        CreateShortcut("Oscar's Trash Collection", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=6759e8da-163b-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnrosita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrosita.Click
        CreateShortcut("Cooking With Rosita", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=7ddacbae-163d-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnsnuffysafari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsnuffysafari.Click
        CreateShortcut("Snuffy's Safari", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=e9522791-1646-11dd-995c-3d52ab3e4656")
    End Sub

    Private Sub btnsnuffygarden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsnuffygarden.Click
        CreateShortcut("Snuffy's Magic Garden", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=5a3503e7-163e-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnzoeanimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnzoeanimal.Click
        CreateShortcut("Animal Sounds", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=ead52e01-486c-11dd-bf7b-df62be721a24")
    End Sub

    Private Sub btnzoepet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnzoepet.Click
        CreateShortcut("Zoe's Pet Shelter", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=f1d9ed8b-163d-11dd-98c7-b9f43dcf5330")
    End Sub

    Private Sub btnzoedance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnzoedance.Click
        CreateShortcut("Zoe's Dance Moves", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=6035a4ef-163c-11dd-98c7-b9f43dcf5330")
    End Sub


End Class
