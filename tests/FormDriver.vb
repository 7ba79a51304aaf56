<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: shows a form and clicks its buttons and menu items,
''' found by their names.
''' </summary>
Module FormDriver

    Function Open(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' The four forms the start can run, each newly made and shown.
    ''' </summary>
    Function OpenAll() As Form()
        Return {Open(Of frmDesktopBackground)(), Open(Of frmDesktopShortcuts)(), Open(Of frmFavoritesShortcuts)(), Open(Of frmStartMenuShortcuts)()}
    End Function

    Sub Click(ByVal form As Form, ByVal name As String)
        Dim found() As Control = form.Controls.Find(name, True)
        If found.Length > 0 Then
            DirectCast(found(0), Button).PerformClick()
        Else
            Dim menus = form.Controls.OfType(Of MenuStrip)().Single().Items.OfType(Of ToolStripMenuItem)()
            menus.SelectMany(Function(menu) menu.DropDownItems.OfType(Of ToolStripItem)()).Single(Function(item) item.Name = name).PerformClick()
        End If
    End Sub

    Function TempFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

End Module
