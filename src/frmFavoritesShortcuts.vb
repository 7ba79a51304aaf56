' Gives the user a form of buttons, each of which saves one fixed web link as an Internet shortcut
' in the current user's Favorites folder. Every game button's handler passes its own hard-coded
' title and address to CreateShortcut, which builds a file name from the title and writes a small
' .url file. Nothing is gathered and committed later: each click writes to disk at once, so OK,
' Cancel and the Close menu item only dismiss the form. The remaining menu items open a web page
' in a browser or show the about box.
Imports System.IO

Public Class frmFavoritesShortcuts

  ''' <summary>
  ''' Writes "&lt;Favorites&gt;\&lt;Title&gt;.url" containing an [InternetShortcut] section whose
  ''' URL entry is the given address. Because the file is opened with File.CreateText, an existing
  ''' shortcut with the same cleaned title is silently replaced, so clicking the same button twice
  ''' leaves one file, not two.
  ''' </summary>
  Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
    Dim sw As StreamWriter
    Dim FavoritesPath As String
    Dim FileName As String

    ' Resolved on every call rather than cached, so it follows whatever folder the system reports
    ' for the current user at click time.
    FavoritesPath = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
    FileName = Title
    ' A Nothing title skips the cleanup loop entirely; any other title, including one with no bad
    ' characters, goes through it.
    If FileName IsNot Nothing Then
      ' Replaces every character the file system forbids in a name with a dash, one character type
      ' at a time. For example "Close-up: Food" becomes "Close-up- Food" because the colon is
      ' invalid, while apostrophes, commas and periods are allowed and pass through unchanged.
      For Each badChar As Char In Path.GetInvalidFileNameChars()
        FileName = FileName.Replace(badChar, "-"c)
      Next
    End If
    ' The path is joined by hand with a backslash rather than Path.Combine, and ".url" is appended
    ' to the cleaned title. For "Head, Shoulder, Knees..." the three trailing dots survive
    ' cleanup, giving a file named "Head, Shoulder, Knees....url".
    sw = File.CreateText(FavoritesPath + "\" + FileName + ".url")
    ' This section header must come first; the shell looks for the URL key under it when the
    ' shortcut is opened.
    sw.WriteLine("[InternetShortcut]")
    ' The address is written exactly as passed, with no encoding, so query strings containing
    ' ampersands and equals signs are stored verbatim.
    sw.WriteLine("URL=" + URL)
    ' Closing flushes the buffered text to disk; until this runs the file may exist but be empty.
    sw.Close()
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

  Private Sub KidsNetLinksWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsNetLinksWebsiteToolStripMenuItem.Click
    ' Starts the browser by its full executable path with the site address as its command-line
    ' argument, so it opens in that browser regardless of the user's default.
    System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.shortcutportal.example")
  End Sub

  Private Sub AboutKidsNetLinksNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsNetLinksNFLEditionToolStripMenuItem.Click
    ' Uses the project's default form instance and shows it modelessly, so this form stays usable
    ' while the about box is open.
    My.Forms.AboutBox1.Show()
  End Sub

  ''' <summary>
  ''' Only closes the form; every shortcut the user asked for was already written when its button
  ''' was clicked, so there is nothing left to save here.
  ''' </summary>
  Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' Behaves exactly like OK: shortcuts already created are not removed, since closing does not
  ''' undo earlier clicks.
  ''' </summary>
  Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.Close()
  End Sub

  Private Sub btnbabybear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbabybear.Click
    ' Each game handler follows this pattern: one call with a display title that becomes the file
    ' name and a fixed address. The title is what the user sees in Favorites, so changing it
    ' creates a new file instead of renaming the old one.
    CreateShortcut("Sounds Around Town", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=125fc250-163b-11dd-90e6-6da7d3bcbb96")
  End Sub

  Private Sub btnbert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbert.Click
    CreateShortcut("Bert's Bottle Caps", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=9bb48196-14e4-11dd-83fd-1ff2199def8e")
  End Sub

  Private Sub btnbigbirdletter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbirdletter.Click
    CreateShortcut("Big Bird Gets A Letter", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=bf02fb88-163e-11dd-98c7-b9f43dcf5330")
  End Sub

  Private Sub btnbigbirdshapes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbirdshapes.Click
    ' This title ends with a space, which is kept, so the file is saved as "Big Bird's Shapes
    ' .url" and differs from a title without the space.
    CreateShortcut("Big Bird's Shapes ", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=9b9d7c77-486c-11dd-bf7b-df62be721a24")
  End Sub

  Private Sub btnbigbirdhappy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbigbirdhappy.Click
    CreateShortcut("Happy And You Know It", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=26d5daee-486c-11dd-bf7b-df62be721a24")
  End Sub

  Private Sub btncookiemonster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncookiemonster.Click
    CreateShortcut("Check Out Cookie", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=7380c2a5-163c-11dd-98c7-b9f43dcf5330")
  End Sub

  Private Sub btnelmofood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelmofood.Click
    ' The colon here is an invalid file-name character, so this shortcut appears in Favorites as
    ' "Close-up- Food".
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
    ' The trailing ellipsis survives the cleanup loop, so the name on disk ends in four dots
    ' before "url".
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
    ' Like every handler above, a failure to create the file, such as a missing Favorites folder,
    ' is not caught here and reaches the form's caller as an exception.
    CreateShortcut("Zoe's Dance Moves", "http://www.sesamestreet.org/game_player?p_p_lifecycle=0&p_p_id=gamePlayer_WAR_sesameportlets4369&p_p_uid=6035a4ef-163c-11dd-98c7-b9f43dcf5330")
  End Sub

End Class
