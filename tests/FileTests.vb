Imports Stylish_of_Creator

''' <summary>Single file, numbered batch and lettered batch (J7-J9).</summary>
Public Class FileTests
    Inherits FormTest

    Private ReadOnly Out As String = Directory.CreateDirectory(Path.Combine(Folder, "out")).FullName

    ''' <summary>Opens Form1, picks the out folder with Göster and fills name and 1. Uz.</summary>
    Private Function Ready(name As String) As Form1
        Dim frm = Open()
        frm.FolderBrowserDialog1.SelectedPath = Out
        Captions(Sub() frm.Button1.PerformClick())
        frm.TextBox1.Text = name
        frm.TextBox2.Text = "txt"
        Return frm
    End Function

    ''' <summary>Opens the batch panel (Makroyu Aç) in the given mode with the given amount.</summary>
    Private Shared Sub Batch(frm As Form1, mode As RadioButton, amount As Decimal)
        frm.Makro.Checked = True
        mode.Checked = True
        frm.NumericUpDown1.Value = amount
    End Sub

    Private Function Created() As String()
        Return Directory.GetFiles(Out).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    <Fact>
    Public Sub SingleFileIsCreatedInsideTheChosenFolder()
        Dim frm = Ready("a")
        Assert.Equal(Out, frm.TextBox4.Text)

        Dim shown = Captions(Sub() frm.Button2.PerformClick())
        frm.TextBox3.Text = "bak"
        shown.AddRange(Captions(Sub() frm.Button2.PerformClick()))

        Assert.Equal({"a.txt", "a.txt.bak"}, Created())
        Assert.Equal({"StylishofCreator", "StylishofCreator"}, shown)
    End Sub

    <Fact>
    Public Sub EmptyNameShowsTheErrorAndCreatesNothing()
        Dim frm = Ready("")

        Assert.Equal({"ERROR!"}, Captions(Sub() frm.Button2.PerformClick()))
        Assert.Empty(Created())
    End Sub

    <Fact>
    Public Sub NumberedBatchCreatesTheFilesThenShowsTheSuccess()
        Dim frm = Ready("a")
        Batch(frm, frm.Sayili, 3)

        Dim shown = Captions(Sub()
                                 frm.Button2.PerformClick()
                                 WaitFor(Function() Not frm.MakroT.Enabled)
                             End Sub)

        Assert.Equal({"a2.txt", "a3.txt", "a4.txt"}, Created())
        Assert.Equal({"Başarılı"}, shown)
    End Sub

    <Fact>
    Public Sub NumberedBatchAboveTheLimitShowsTheError()
        Dim frm = Ready("a")
        Batch(frm, frm.Sayili, Integer.Parse(frm.Label8.Text.Split(" "c).Last()) + 1)

        Assert.Equal({"HATA!"}, Captions(Sub() frm.Button2.PerformClick()))
        Assert.False(frm.MakroT.Enabled)
        Assert.Empty(Created())
    End Sub

    <Fact>
    Public Sub LetteredBatchCreatesTheFilesThenClosesWhenTicked()
        Dim frm = Ready("a")
        Batch(frm, frm.Harfli, 3)
        frm.CheckBox1.Checked = True

        Dim shown = Captions(Sub()
                                 frm.Button2.PerformClick()
                                 WaitFor(Function() Not frm.MakroH.Enabled)
                             End Sub)

        Assert.Equal({"aa.txt", "ab.txt", "ac.txt"}, Created())
        Assert.Empty(shown)
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub LetteredBatchAbove26ShowsTheError()
        Dim frm = Ready("a")
        Batch(frm, frm.Harfli, 27)

        Assert.Equal({"HATA!"}, Captions(Sub() frm.Button2.PerformClick()))
        Assert.False(frm.MakroH.Enabled)
        Assert.Empty(Created())
    End Sub
End Class
