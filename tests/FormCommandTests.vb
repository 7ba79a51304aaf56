''' <summary>
''' The commands every form has: File > Close, OK, Cancel, Help > About and Help > Website.
''' </summary>
Public Class FormCommandTests

    <Fact>
    Public Sub CloseOkAndCancelCloseEachForm()
        For Each name As String In {"CloseToolStripMenuItem", "btnOK", "btnCancel"}
            For Each form As Form In OpenAll()
                Click(form, name)
                Assert.True(form.IsDisposed, form.Name & " " & name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub AboutOpensOneAboutBoxShowingTheProductName()
        For Each form As Form In OpenAll()
            Dim about As String = If(form.Name = "frmFavoritesShortcuts", "AboutKidsNetLinksNFLEditionToolStripMenuItem", "AboutKidsMivoBexNFLEditionToolStripMenuItem")
            Click(form, about)
            Click(form, about)
            Dim boxes = Application.OpenForms.OfType(Of AboutBox1)().ToList()
            Assert.Single(boxes)
            Assert.Equal("Kids MivoBex Sesame Street Edition", boxes(0).Controls.Find("LabelProductName", True)(0).Text)
            boxes(0).Close()
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub WebsiteOpensEachFormsAddressInInternetExplorer()
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        Try
            For Each form As Form In OpenAll()
                Click(form, If(form.Name = "frmFavoritesShortcuts", "KidsNetLinksWebsiteToolStripMenuItem", "KidsMivoBexWebsiteToolStripMenuItem"))
                form.Close()
            Next
            Dim expected = {"http://www.childrensportal.example", "http://www.shortcut-maker.example", "http://www.shortcutportal.example", "http://www.childrensweb.example"}
            Dim deadline As Date = Date.Now.AddSeconds(20)
            Do While File.ReadAllLines(log).Length < expected.Length AndAlso Date.Now < deadline
                Threading.Thread.Sleep(100)
            Loop
            Assert.Equal(expected.OrderBy(Function(a) a), File.ReadAllLines(log).OrderBy(Function(a) a))
        Finally
            File.Delete(log)
        End Try
    End Sub

End Class
