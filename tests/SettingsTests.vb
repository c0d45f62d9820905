Imports Stylish_of_Creator

''' <summary>Language, theme, folder choice and auto extension (J3-J6).</summary>
Public Class SettingsTests
    Inherits FormTest

    <Theory>
    <InlineData(1, "Utwórz", "Default: Lehçe")>
    <InlineData(2, "Create", "Default: Ingilizce")>
    Public Sub LanguageIsAppliedSavedAndRestored(item As Integer, create As String, saved As String)
        Dim frm = Open()
        Dim language = CType(frm.DillerToolStripMenuItem.DropDownItems(item), ToolStripMenuItem)

        language.PerformClick()

        Assert.Equal(create, frm.Button2.Text)
        Assert.Equal({language}, frm.DillerToolStripMenuItem.DropDownItems.Cast(Of ToolStripMenuItem)().Where(Function(x) x.Checked))
        Assert.Equal(saved, Setting("language.nlgc"))
        Assert.Equal(create, Open().Button2.Text)

        frm.TürkçeToolStripMenuItem.PerformClick()
        Assert.Equal("Oluştur", frm.Button2.Text)
        Assert.Equal("Default: Türkçe", Setting("language.nlgc"))
        Assert.Equal("Oluştur", Open().Button2.Text)
    End Sub

    <Fact>
    Public Sub BlackIsAppliedSavedAndRestored()
        Dim frm = Open()

        frm.BlackToolStripMenuItem.PerformClick()

        Assert.Equal(ColorTranslator.FromHtml("#3d3d3d"), frm.BackColor)
        Assert.True(frm.BlackToolStripMenuItem.Checked)
        Assert.Equal("Default: Black", Setting("theme.nlgc"))
        Assert.Equal(ColorTranslator.FromHtml("#3d3d3d"), Open().BackColor)
    End Sub

    <Fact>
    Public Sub SavedOtomatikIsDarkOnlyAtNight()
        WriteSetting("theme.nlgc", "Default: Otomatik")
        Dim hour = Date.Now.Hour

        Dim frm = Open()

        Assert.Equal(hour > 19 Or hour <= 7, frm.BackColor = ColorTranslator.FromHtml("#3d3d3d"))
    End Sub

    <Fact>
    Public Sub OtomatikIsDarkAfterNoon()
        Dim frm = Open()

        frm.otomatik()

        Assert.Equal(Date.Now.Hour > 12, frm.BlackToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub GosterWithoutAFolderShowsTheSystemError()
        Dim frm = Open()

        Dim shown = Captions(Sub() frm.Button1.PerformClick())

        Assert.Equal("System Error!", shown.Last())
        Assert.Equal("", frm.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub AutoExtensionFillsTheSecondExtension()
        Dim frm = Open()
        frm.CheckBox2.Checked = True

        For Each pair In {({"inc", "php"}), ({"nlgc", "ptr"}), ({"txt", ""})}
            frm.TextBox2.Text = pair(0)
            Assert.Equal(pair(1), frm.TextBox3.Text)
            Assert.True(frm.TextBox3.Enabled)
        Next

        frm.TextBox3.Text = "old"
        frm.TextBox2.Text = ""
        Assert.Equal("", frm.TextBox3.Text)
        Assert.False(frm.TextBox3.Enabled)
    End Sub

    <Fact>
    Public Sub MakroShowsTheBatchPanel()
        Dim frm = Open()

        frm.Makro.Checked = True
        Assert.True(frm.Panel1.Visible)

        frm.Makro.Checked = False
        Assert.False(frm.Panel1.Visible)
    End Sub
End Class
