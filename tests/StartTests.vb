Imports Stylish_of_Creator

''' <summary>Start, first-run settings and version check, About, Terminal and closing (J1, J2, J11-J13).</summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub ProgramStartsThroughTheApplicationFramework()
        Using program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StylishofCreator.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Folder})
            Try
                WaitFor(Function() File.Exists("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc") AndAlso Setting("language.nlgc") = "Default: Türkçe")
                Assert.False(program.HasExited)
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FirstStartWritesTheSettingsInTurkish()
        Dim frm = Open()

        Assert.Equal("Oluştur", frm.Button2.Text)
        Assert.True(frm.TürkçeToolStripMenuItem.Checked)
        Assert.StartsWith("RLXS 1.7.2;", Setting("version.rlxs"))
        Assert.Equal("Default: Basic", Setting("theme.nlgc"))
        Assert.Equal("Default: Türkçe", Setting("language.nlgc"))
        Assert.Empty(Captions(Sub() frm = Open()))
        Assert.True(frm.Visible)
    End Sub

    <Fact>
    Public Sub OtherVersionFileShowsTheErrorAndCloses()
        WriteSetting("version.rlxs", "RLXS 1.4.7;")
        Dim frm As Form1 = Nothing

        Dim shown = Captions(Sub() frm = Open())

        Assert.Equal({"HATA!"}, shown)
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub HakkimizdaShowsTheAboutBox()
        Dim frm = Open()

        frm.Button4.PerformClick()

        Assert.True(Application.OpenForms.OfType(Of AboutBox1)().Single().Visible)
    End Sub

    <Fact>
    Public Sub TerminalOpensAndCloses()
        Dim frm = Open()

        frm.AçToolStripMenuItem.PerformClick()
        Dim terminal = Application.OpenForms.OfType(Of Terminal)().Single()
        Assert.True(terminal.Visible)

        frm.KapatToolStripMenuItem.PerformClick()
        Assert.False(terminal.Visible)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowClosesTheSplashScreen()
        Dim splash = Stylish_of_Creator.My.MyProject.Forms.SplashScreen1
        splash.Show()
        Dim frm = Open()

        frm.Close()

        Assert.True(splash.IsDisposed)
    End Sub
End Class
