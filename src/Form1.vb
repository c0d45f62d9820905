Imports System.IO
Imports System.Threading


''' <summary>
''' Main window. Language and theme choices are kept as plain text in .nlgc files in a fixed folder
''' and read back on load by exact string match.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Applies the Turkish texts and tick marks. The designer also starts with Türkçe checked, so
    ''' this matches the state before any language file is read.
    ''' </summary>
    Public Sub turkce()
        ' Batch limit L is one more than the whole GiB of installed RAM, times 25. For example,
        ' 7.9 GiB gives Int = 7, M = 8 and L = 200. The same three lines appear in lehce,
        ' ingilizce and Button2_Click and must stay identical, or the label and the check will
        ' disagree.
        Dim B As Double = My.Computer.Info.TotalPhysicalMemory / 1024 / 1024 / 1024
        Dim M As Integer = Int(B) + 1
        Dim L As Integer = M * 25

        TürkçeToolStripMenuItem.Checked = True
        LehçeToolStripMenuItem.Checked = False
        İngilizceToolStripMenuItem.Checked = False


        Harfli.Text = "Harfli"
        Label8.Text = "Dosya Oluşturma Sınırı: " & L
        Label6.Text = "Dosya Miktarı"
        CheckBox1.Text = "Başarılı Olursa Program Kapaıtlsınmı?"
        CheckBox2.Text = "Otomatik Uzantı"
        Sayili.Text = "Sayılı"
        Makro.Text = "Makroyu Aç"
        Label1.Text = "Dosya Adı:"
        Label2.Text = "Uzantı:"
        Label3.Text = "1. Uz"
        Label4.Text = "2. Uz"
        Label5.Text = "Konum:"
        Button1.Text = "Göster"
        Button2.Text = "Oluştur"
        Button3.Text = "Yeni Sürümlere Bak"
        Button4.Text = "Hakkımızda"

        AboutBox1.Text = "Hakkımızda"
        AyarlarToolStripMenuItem.Text = "Ayarlar"
        LehçeToolStripMenuItem.Text = "Lehçe"
        TürkçeToolStripMenuItem.Text = "Türkçe"
        İngilizceToolStripMenuItem.Text = "İngilizce"
        DillerToolStripMenuItem.Text = "Diller"

    End Sub
    ''' <summary>
    ''' Applies the Polish texts. The three language tick marks are kept mutually exclusive here,
    ''' and the message branches elsewhere rely on that.
    ''' </summary>
    Public Sub lehce()
        Dim B As Double = My.Computer.Info.TotalPhysicalMemory / 1024 / 1024 / 1024
        Dim M As Integer = Int(B) + 1
        Dim L As Integer = M * 25

        Sayili.Text = "numerowane"
        CheckBox1.Text = "Jeśli program się powiedzie, czy program zostanie zamknięty?"
        CheckBox2.Text = "Auto Rozszerzenie"
        Label8.Text = "Limit tworzenia pliku: " & L
        Label6.Text = "Kwota pliku"
        Harfli.Text = "beletrystyka"
        Makro.Text = "Otwórz makro"
        Label1.Text = "Nazwa pliku:"
        Label2.Text = "Rozszerzenie:"
        Label3.Text = "1st Rozs"
        Label4.Text = "2nd Rozs"
        Label5.Text = "Lokalizacja:"
        Button1.Text = "Pokaż"
        Button2.Text = "Utwórz"
        Button3.Text = "Zobacz nowe wersje"
        Button4.Text = "O nas"

        AboutBox1.Text = "O nas"
        DillerToolStripMenuItem.Text = "języki"
        AyarlarToolStripMenuItem.Text = "Ustawenia"
        LehçeToolStripMenuItem.Text = "Polski"
        TürkçeToolStripMenuItem.Text = "Turcji"
        İngilizceToolStripMenuItem.Text = "Angelski"


        LehçeToolStripMenuItem.Checked = True
        İngilizceToolStripMenuItem.Checked = False
        TürkçeToolStripMenuItem.Checked = False
    End Sub
    ''' <summary>
    ''' Applies the English texts. The language whose item is checked decides which message branch
    ''' runs elsewhere in the form.
    ''' </summary>
    Public Sub ingilizce()
        Dim B As Double = My.Computer.Info.TotalPhysicalMemory / 1024 / 1024 / 1024
        Dim M As Integer = Int(B) + 1
        Dim L As Integer = M * 25

        TürkçeToolStripMenuItem.Checked = False
        İngilizceToolStripMenuItem.Checked = True
        LehçeToolStripMenuItem.Checked = False


        Label8.Text = "File Creation Limit: " & L
        Label6.Text = "File Amount"
        CheckBox1.Text = "Closing the program if successful?"
        Harfli.Text = "letters"
        Sayili.Text = "Numbers"
        Makro.Text = "Open macro"
        Label1.Text = "File Name:"
        Label2.Text = "extention:"
        CheckBox2.Text = "Auto Extention"
        Label3.Text = "1. ext."
        Label4.Text = "2. ext."
        Label5.Text = "Location:"
        Button1.Text = "See Folder"
        Button2.Text = "Create"
        Button3.Text = "See new versions"
        Button4.Text = "About us"

        AboutBox1.Text = "Hakkımızda"
        AyarlarToolStripMenuItem.Text = "Settings"
        LehçeToolStripMenuItem.Text = "Polish"
        TürkçeToolStripMenuItem.Text = "Turkish"
        İngilizceToolStripMenuItem.Text = "English"
        DillerToolStripMenuItem.Text = "Languages"
    End Sub
    ''' <summary>
    ''' Dark theme. No routine in this form puts the designer colours back, so leaving this theme
    ''' takes a restart (see BasicToolStripMenuItem_Click).
    ''' </summary>
    Public Sub black()
        BasicToolStripMenuItem.Checked = False
        BasicToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        BlackToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        TemalarToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        AyarlarToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        DillerToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        TürkçeToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        LehçeToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        İngilizceToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")
        OtomatikToolStripMenuItem.BackColor = ColorTranslator.FromHtml("#1e272e")

        BasicToolStripMenuItem.ForeColor = ForeColor.Wheat
        BlackToolStripMenuItem.ForeColor = ForeColor.Wheat
        TemalarToolStripMenuItem.ForeColor = ForeColor.Wheat
        AyarlarToolStripMenuItem.ForeColor = ForeColor.Wheat
        DillerToolStripMenuItem.ForeColor = ForeColor.Wheat
        TürkçeToolStripMenuItem.ForeColor = ForeColor.Wheat
        LehçeToolStripMenuItem.ForeColor = ForeColor.Wheat
        İngilizceToolStripMenuItem.ForeColor = ForeColor.Wheat
        OtomatikToolStripMenuItem.ForeColor = ForeColor.Wheat
        NumericUpDown1.ForeColor = ForeColor.Wheat
        ' black() itself checks Black and clears Otomatik. Callers that ticked Otomatik first lose
        ' that tick whenever this runs.
        BlackToolStripMenuItem.Checked = True
        OtomatikToolStripMenuItem.Checked = False

        BackColor = ColorTranslator.FromHtml("#3d3d3d")
        MenuStrip1.BackColor = ColorTranslator.FromHtml("#1e272e")
        MenuStrip1.ForeColor = ForeColor.Wheat
        Button1.ForeColor = ForeColor.Black
        Button2.ForeColor = ForeColor.Black
        Button3.ForeColor = ForeColor.Black
        Button4.ForeColor = ForeColor.Black
        Button5.ForeColor = ForeColor.Black
        TextBox1.ForeColor = ForeColor.Wheat
        TextBox2.ForeColor = ForeColor.Wheat
        TextBox3.ForeColor = ForeColor.Wheat
        TextBox4.ForeColor = ForeColor.Wheat
        TextBox1.BackColor = ColorTranslator.FromHtml("#1e272e")
        TextBox2.BackColor = ColorTranslator.FromHtml("#1e272e")
        TextBox3.BackColor = ColorTranslator.FromHtml("#1e272e")
        TextBox4.BackColor = ColorTranslator.FromHtml("#1e272e")
        NumericUpDown1.BackColor = Color.Black
        ForeColor = ForeColor.Wheat
        Makro.ForeColor = ForeColor.Wheat
        Label1.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Label2.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Label3.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Label4.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Label5.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Label6.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Harfli.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Sayili.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Makro.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        CheckBox1.BackColor = ColorTranslator.FromHtml("#3d3d3d")
        Label8.BackColor = ColorTranslator.FromHtml("#3d3d3d")

    End Sub
    ''' <summary>
    ''' Uses a cutoff of hour &gt; 12, which is separate from the 20:00–07:59 window used in
    ''' Form1_Load and OtomatikToolStripMenuItem_Click.
    ''' </summary>
    Public Sub otomatik()
        Dim Hour As Double = My.Computer.Clock.LocalTime.Hour
        If Hour > 12 Then
            black()
        End If
    End Sub
    ''' <summary>
    ''' TextBox4 is disabled in the designer, so this dialog is the only way the target folder gets
    ''' set.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The dialog result is not checked. SelectedPath is empty only if no folder was ever
        ' picked; a cancel after an earlier pick keeps the old path.
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath = "" Then
            If TürkçeToolStripMenuItem.Checked = True Then
                MsgBox("Sistem hatası! Lütfen Gerçekten Klasör Yolu Seçin. Lütfen tekrar deneyin", MsgBoxStyle.Critical, "System Error!")
            ElseIf LehçeToolStripMenuItem.Checked = True Then
                MsgBox("Błąd systemu! Proszę naprawdę wybrać ścieżkę folderu. Proszę spróbuj ponownie", MsgBoxStyle.Critical, "System Error!")

            ElseIf İngilizceToolStripMenuItem.Checked = True Then
                MsgBox("System failure! Please Really Choose Folder Path. Please try again", MsgBoxStyle.Critical, "System Error!")
            End If
        Else
            TextBox4.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
    ''' <summary>
    ''' TextBox3 depends on TextBox2. When auto-extension is on, some first extensions fill in a
    ''' fixed second one, and every other value clears it.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

        If CheckBox2.Checked = True Then
            If TextBox2.Text = "inc" Then
                TextBox3.Text = "php"

            ElseIf TextBox2.Text = "rlxs" Then
                TextBox3.Text = "php"


            ElseIf TextBox2.Text = "php" Then
                TextBox3.Text = ""

            ElseIf TextBox2.Text = "nlgc" Then
                TextBox3.Text = "ptr"
            Else
                TextBox3.Text = ""
            End If
        End If

        ' This runs after the mapping so that an empty first extension always wins. TextBox3 is
        ' then cleared and disabled, and that disables the path building in Button2 and both
        ' timers.
        If TextBox2.Text = "" Then
            TextBox3.Text = ""
            TextBox3.Enabled = False
        Else
            TextBox3.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Single mode creates one file right away. Batch mode only validates the inputs and starts a
    ''' timer; the files are made later on its ticks.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not Makro.Checked Then
            Dim FileDoc
            ' FileDoc is set only while TextBox3 is enabled, which means TextBox2 is not empty.
            ' Otherwise it stays Nothing.
            If TextBox3.Enabled = True And TextBox3.Text = "" Then
                FileDoc = TextBox4.Text & Path.DirectorySeparatorChar & TextBox1.Text & "." & TextBox2.Text
            ElseIf TextBox3.Enabled = True Then
                FileDoc = TextBox4.Text & Path.DirectorySeparatorChar & TextBox1.Text & "." & TextBox2.Text & "." & TextBox3.Text
            End If

            ' Name, folder and first extension must all be non-empty before anything is created.
            ' Any empty field skips creation, and the failure message follows.
            If TextBox1.Text = "" Then
            ElseIf TextBox4.Text = "" Then
            ElseIf TextBox2.Text = "" Then
            Else
                ' File.Create opens a stream and overwrites any existing file with the same name.
                ' Disposing it at once leaves an empty file and releases the handle.
                File.Create(FileDoc).Dispose()
            End If

            ' Success is judged only by whether the file exists afterwards. File.Exists returns
            ' False for Nothing, so skipped creation shows the failure message.
            If File.Exists(FileDoc) Then
                If TürkçeToolStripMenuItem.Checked = True Then
                    If TextBox3.Enabled = True And TextBox3.Text = "" Then
                        MsgBox("Dosya Oluşturma Başarılı." & vbCrLf & " Yol: " & TextBox4.Text & vbCrLf & "Dosya Adı: " & TextBox1.Text & "." & TextBox2.Text)
                    ElseIf TextBox3.Enabled = True Then
                        MsgBox("Dosya Oluşturma Başarılı." & vbCrLf & " Yol: " & TextBox4.Text & vbCrLf & "Dosya Adı: " & TextBox1.Text & "." & TextBox2.Text & "." & TextBox3.Text)

                    End If
                ElseIf LehçeToolStripMenuItem.Checked = True Then
                    If TextBox3.Enabled = True And TextBox3.Text = "" Then
                        MsgBox("Tworzenie pliku powiodło się" & vbCrLf & " Lokalicja: " & TextBox4.Text & vbCrLf & "Nazwa pliku: " & TextBox1.Text & "." & TextBox2.Text)
                    ElseIf TextBox3.Enabled = True Then
                        MsgBox("Tworzenie pliku powiodło się" & vbCrLf & " Lokalicja: " & TextBox4.Text & vbCrLf & "Nazwa pliku: " & TextBox1.Text & "." & TextBox2.Text & "." & TextBox3.Text)

                    End If
                ElseIf İngilizceToolStripMenuItem.Checked = True Then
                    If TextBox3.Enabled = True And TextBox3.Text = "" Then
                        MsgBox("File creation succeeded" & vbCrLf & " Location: " & TextBox4.Text & vbCrLf & "File Name: " & TextBox1.Text & "." & TextBox2.Text)
                    ElseIf TextBox3.Enabled = True Then
                        MsgBox("File creation succeeded" & vbCrLf & " Location: " & TextBox4.Text & vbCrLf & "File Name: " & TextBox1.Text & "." & TextBox2.Text & "." & TextBox3.Text)

                    End If
                End If
            Else
                If TürkçeToolStripMenuItem.Checked = True Then
                    MsgBox("Dosya Oluşturma Başarısız. Lütfen Programı Tekrar Başlatıp Tekrar Deneyiniz.", MsgBoxStyle.Critical, "ERROR!")
                ElseIf LehçeToolStripMenuItem.Checked = True Then
                    MsgBox("Tworzenie pliku nie powiodło się. Uruchom ponownie program i spróbuj ponownie.", MsgBoxStyle.Critical, "ERROR!")

                ElseIf İngilizceToolStripMenuItem.Checked = True Then
                    MsgBox("File creation failed. Restart the program and try again.", MsgBoxStyle.Critical, "ERROR!")

                End If
            End If
        ElseIf Makro.Checked Then
            If Sayili.Checked Then
                Dim B As Double = My.Computer.Info.TotalPhysicalMemory / 1024 / 1024 / 1024
                Dim M As Integer = Int(B) + 1
                Dim L As Integer = M * 25


                ' The designer sets the Minimum to 2 and the Maximum to 6400, so the upper bound
                ' in practice is the smaller of L and 6400.
                If NumericUpDown1.Value < 2 Then
                    If TürkçeToolStripMenuItem.Checked = True Then
                        MsgBox("Seçilen Sayı 2 den küçük olamaz.", MsgBoxStyle.Critical, "HATA!")
                    ElseIf LehçeToolStripMenuItem.Checked = True Then
                        MsgBox("Wybrany numer nie może być mniejszy niż 2.", MsgBoxStyle.Critical, "ERROR!")
                    ElseIf İngilizceToolStripMenuItem.Checked = True Then
                        MsgBox("The selected Number cannot be less than 2.", MsgBoxStyle.Critical, "ERROR!")

                    End If
                Else
                    If NumericUpDown1.Value > L Then
                        If TürkçeToolStripMenuItem.Checked = True Then
                            MsgBox("Seçilen Sayı " & L & " den büyük olamaz.", MsgBoxStyle.Critical, "HATA!")
                        ElseIf LehçeToolStripMenuItem.Checked = True Then
                            MsgBox("Wybrany numer nie może być większy niż " & L & ".", MsgBoxStyle.Critical, "ERROR!")
                        ElseIf İngilizceToolStripMenuItem.Checked = True Then
                            MsgBox("The selected number cannot be greater than" & L, MsgBoxStyle.Critical, "ERROR!")

                        End If
                    Else


                        ' The timer starts only when all three fields are filled. With any field
                        ' empty, the click does nothing and shows no message.
                        If TextBox1.Text = "" Then
                        ElseIf TextBox4.Text = "" Then
                        ElseIf TextBox2.Text = "" Then
                        Else
                            MakroT.Enabled = True
                        End If


                    End If
                End If
            ElseIf Harfli.Checked Then

                If NumericUpDown1.Value < 2 Then
                    If TürkçeToolStripMenuItem.Checked = True Then
                        MsgBox("Seçilen Sayı 2 den küçük olamaz.", MsgBoxStyle.Critical, "HATA!")
                    ElseIf LehçeToolStripMenuItem.Checked Then
                        MsgBox("Wybrany numer nie może być mniejszy niż 2.", MsgBoxStyle.Critical, "ERROR!")
                        If İngilizceToolStripMenuItem.Checked Then
                            MsgBox("Selected Number cannot be less than 2", MsgBoxStyle.Critical, "ERROR!")
                        End If
                    End If
                Else
                    ' 26 is the number of letters MakroH_Tick can map (Interval 2 to 27). The
                    ' string is converted to a number for the comparison.
                    If NumericUpDown1.Value > "26" Then
                        If TürkçeToolStripMenuItem.Checked = True Then
                            MsgBox("Seçilen Sayı 26 den büyük olamaz.", MsgBoxStyle.Critical, "HATA!")
                        ElseIf LehçeToolStripMenuItem.Checked Then
                            MsgBox("Wybrany numer nie może być większy niż 26.", MsgBoxStyle.Critical, "ERROR!")

                        ElseIf İngilizceToolStripMenuItem.Checked Then
                            MsgBox("The selected number cannot be greater than 26", MsgBoxStyle.Critical, "ERROR!")

                        End If
                    Else


                        If TextBox1.Text = "" Then

                        ElseIf TextBox4.Text = "" Then

                        ElseIf TextBox2.Text = "" Then
                        Else
                            MakroH.Enabled = True

                        End If

                    End If
                End If

            End If
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Process.Start("https://releases.example/Stylish-Of-Creator/releases")

    End Sub
    ''' <summary>
    ''' Order matters here. The version check can close the form before the theme and language files
    ''' are read.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        If Not System.IO.Directory.Exists("C:\Program Files\DorviDex\StylishOfCreator") Then
            System.IO.Directory.CreateDirectory("C:\Program Files\DorviDex\StylishOfCreator")
        End If
        ' On first run the version file is created and filled with the text below. Later runs
        ' compare against that same text.
        If Not File.Exists("C:\Program Files\DorviDex\StylishOfCreator\version.rlxs") Then
            File.Create("C:\Program Files\DorviDex\StylishOfCreator\version.rlxs").Dispose()
            Thread.Sleep(100)
            File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\version.rlxs", "RLXS 1.7.2;
JJName = ('Stylish Of Creator');
detection user{
user async;
Objection! obuser = System.Windows.User;
if(obuser = 'Adminastrator'){
Start_All_Project(i.y);
}else{
print_box.cancel.error('Kullanılan Sürüm Çok Eski Lütfen Güncelleyerek tekrar deneyiniz.');
}
}")

        Else


            ' The stored text must match the literal character for character, including line
            ' breaks. Any difference shows the message and closes the form.
            If File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\version.rlxs") = "RLXS 1.7.2;
JJName = ('Stylish Of Creator');
detection user{
user async;
Objection! obuser = System.Windows.User;
if(obuser = 'Adminastrator'){
Start_All_Project(i.y);
}else{
print_box.cancel.error('Kullanılan Sürüm Çok Eski Lütfen Güncelleyerek tekrar deneyiniz.');
}
}" Then
            Else
                MsgBox("Stylish Of Creator Bilgisayarınızda 1.4.7 ile Kurulu. Lakin siz daha eski bir sürüm ile girmeyi deniyorsunuz. Lütfen 1.4.7 Exe i indirerek tekrar deneyiniz", MsgBoxStyle.Critical, "HATA!")
                Close()

            End If

        End If


        ' A missing theme file is created as Basic. Contents that match none of the three values
        ' leave the designer colours in place.
        If Not File.Exists("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc") Then
            File.Create("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc").Dispose()
            Thread.Sleep(1000)
            File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc", "Default: Basic")

        Else
            If File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc") = "Default: Basic" Then

            ElseIf File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc") = "Default: Black" Then
                black()

            ElseIf File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc") = "Default: Otomatik" Then
                ' Otomatik applies dark only between 20:00 and 07:59 (hour > 19 or hour <= 7). The
                ' decision is made once, at load, and is not re-checked while running.
                BasicToolStripMenuItem.Checked = False
                BlackToolStripMenuItem.Checked = False
                OtomatikToolStripMenuItem.Checked = True
                If OtomatikToolStripMenuItem.Checked = True Then
                    Dim hour As Integer = My.Computer.Clock.LocalTime.Hour
                    If hour > 19 Or hour <= 7 Then
                        black()

                    ElseIf hour > 7 And hour <= 19 Then
                    End If
                End If

            Else
            End If
        End If
        If Not System.IO.Directory.Exists("C:\Program Files\DorviDex\StylishOfCreator") Then
            System.IO.Directory.CreateDirectory("C:\Program Files\DorviDex\StylishOfCreator")
        End If


        ' A missing language file is written as Türkçe. Unknown contents apply nothing and keep
        ' the designer's Turkish texts.
        If Not File.Exists("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc") Then
            File.Create("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc").Dispose()
            Thread.Sleep(1000)
            File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc", "Default: Türkçe")
            turkce()
        Else
            ' These strings must match exactly what the menu handlers write. The English value is
            ' spelled "Ingilizce" with a plain I, the same as in İngilizceToolStripMenuItem_Click.
            If File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc") = "Default: Türkçe" Then
                turkce()

            ElseIf File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc") = "Default: Lehçe" Then
                lehce()
            ElseIf File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc") = "Default: Ingilizce" Then
                ingilizce()
            End If
        End If

    End Sub
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SplashScreen1.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        AboutBox1.Show()
    End Sub

    Private Sub TürkçeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TürkçeToolStripMenuItem.Click

        File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc", "Default: Türkçe")
        turkce()
    End Sub

    Private Sub LehçeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LehçeToolStripMenuItem.Click
        File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc", "Default: Lehçe")
        lehce()
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub AyarlarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AyarlarToolStripMenuItem.Click

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Batch options live in Panel1 and are shown only while batch mode is on.
    ''' </summary>
    Private Sub Makro_CheckedChanged(sender As Object, e As EventArgs) Handles Makro.CheckedChanged

        If Makro.Checked = True Then
            Panel1.Visible = True
        ElseIf Makro.Checked = False Then
            Panel1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The timer's Interval doubles as the file counter. The designer sets it to 1, and it is
    ''' increased before use, so the first file gets suffix 2.
    ''' </summary>
    Private Sub MakroT_Tick(sender As Object, e As EventArgs) Handles MakroT.Tick
        MakroT.Interval += 1
        Dim FileDoc

        ' Numbered names append the counter directly to the base name. For example, name "a",
        ' extension "txt" and Value 3 give a2.txt, a3.txt and a4.txt.
        If TextBox3.Enabled = True And TextBox3.Text = "" Then
            FileDoc = TextBox4.Text & Path.DirectorySeparatorChar & TextBox1.Text & MakroT.Interval & "." & TextBox2.Text
        ElseIf TextBox3.Enabled = True Then
            FileDoc = TextBox4.Text & Path.DirectorySeparatorChar & TextBox1.Text & MakroT.Interval & "." & TextBox2.Text & "." & TextBox3.Text
        End If

        ' The stop check comes before creation. Ticks 2 to Value+1 each make one file, so Value
        ' files are made in total, and the tick at Value+2 only stops the timer.
        If MakroT.Interval = NumericUpDown1.Value + 2 Then
            ' Interval is reset to 1 so that the next batch starts its suffixes at 2 again.
            MakroT.Interval = 1
            MakroT.Enabled = False
            If CheckBox1.Checked Then
                Close()
            Else
                If TürkçeToolStripMenuItem.Checked = True Then
                    MsgBox("Dosyalar Başarı ile Oluşturuldu", MsgBoxStyle.Information, "Başarılı")
                ElseIf LehçeToolStripMenuItem.Checked = True Then
                    MsgBox("Pliki utworzone pomyślnie", MsgBoxStyle.Information, "udany")

                End If
            End If
        Else

            ' Each tick creates one empty file, overwriting any existing one. Since Interval grows
            ' by 1 each tick, the delay between files grows by 1 ms per file.
            File.Create(FileDoc).Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Lettered batch. This uses the same counter scheme as MakroT_Tick, but Interval 2 to 27 is
    ''' mapped to a letter suffix.
    ''' </summary>
    Private Sub MakroH_Tick(sender As Object, e As EventArgs) Handles MakroH.Tick
        MakroH.Interval += 1
        Dim FileDoc
        Dim MSI
        MSI = MakroH.Interval
        ' The letters follow the fixed order written here, not the alphabet. A counter outside 2
        ' to 27 keeps the number itself as the suffix.
        If MakroH.Interval = "2" Then
            MSI = "a"
        ElseIf MakroH.Interval = "3" Then
            MSI = "b"
        ElseIf MakroH.Interval = "4" Then
            MSI = "c"
        ElseIf MakroH.Interval = "5" Then
            MSI = "d"
        ElseIf MakroH.Interval = "6" Then
            MSI = "e"
        ElseIf MakroH.Interval = "7" Then
            MSI = "f"
        ElseIf MakroH.Interval = "8" Then
            MSI = "g"
        ElseIf MakroH.Interval = "9" Then
            MSI = "h"
        ElseIf MakroH.Interval = "10" Then
            MSI = "j"
        ElseIf MakroH.Interval = "11" Then
            MSI = "k"
        ElseIf MakroH.Interval = "12" Then
            MSI = "l"
        ElseIf MakroH.Interval = "13" Then
            MSI = "m"
        ElseIf MakroH.Interval = "14" Then
            MSI = "n"
        ElseIf MakroH.Interval = "15" Then
            MSI = "o"
        ElseIf MakroH.Interval = "16" Then
            MSI = "p"
        ElseIf MakroH.Interval = "17" Then
            MSI = "r"
        ElseIf MakroH.Interval = "18" Then
            MSI = "s"
        ElseIf MakroH.Interval = "19" Then
            MSI = "t"
        ElseIf MakroH.Interval = "20" Then
            MSI = "i"
        ElseIf MakroH.Interval = "21" Then
            MSI = "u"
        ElseIf MakroH.Interval = "22" Then
            MSI = "v"
        ElseIf MakroH.Interval = "23" Then
            MSI = "y"
        ElseIf MakroH.Interval = "24" Then
            MSI = "z"
        ElseIf MakroH.Interval = "25" Then
            MSI = "w"
        ElseIf MakroH.Interval = "26" Then
            MSI = "q"
        ElseIf MakroH.Interval = "27" Then
            MSI = "x"
        End If
        If TextBox3.Enabled = True And TextBox3.Text = "" Then
            FileDoc = TextBox4.Text & Path.DirectorySeparatorChar & TextBox1.Text & MSI & "." & TextBox2.Text
        ElseIf TextBox3.Enabled = True Then
            FileDoc = TextBox4.Text & Path.DirectorySeparatorChar & TextBox1.Text & MSI & "." & TextBox2.Text & "." & TextBox3.Text
        End If

        ' With Value 26 the last file uses Interval 27 ("x") and the timer stops at 28.
        If MakroH.Interval = NumericUpDown1.Value + 2 Then
            MakroH.Interval = 1
            MakroH.Enabled = False
            If CheckBox1.Checked Then
                Close()
            Else
                If TürkçeToolStripMenuItem.Checked = True Then
                    MsgBox("Dosyalar Başarı ile Oluşturuldu", MsgBoxStyle.Information, "Başarılı")
                ElseIf LehçeToolStripMenuItem.Checked = True Then
                    MsgBox("Pliki utworzone pomyślnie", MsgBoxStyle.Information, "udany")

                End If
            End If
        Else
            File.Create(FileDoc).Dispose()
        End If
    End Sub

    Private Sub İngilizceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İngilizceToolStripMenuItem.Click
        File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\language.nlgc", "Default: Ingilizce")

        ingilizce()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

    End Sub

    ''' <summary>
    ''' Writes Basic and restarts the executable. Because nothing undoes black(), a fresh start is
    ''' how the designer colours come back.
    ''' </summary>
    Private Sub BasicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BasicToolStripMenuItem.Click
        File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc", "Default: Basic")
        ' Close does not end this handler, so the Shell call below still starts the new instance.
        Close()
        Shell("""" & Application.ExecutablePath & """", vbNormalFocus)

    End Sub

    Private Sub BlackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackToolStripMenuItem.Click

        File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc", "Default: Black")
        black()

    End Sub

    ''' <summary>
    ''' These tick marks are set before the hour test. In the dark window, black() then clears the
    ''' Otomatik tick again.
    ''' </summary>
    Private Sub OtomatikToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtomatikToolStripMenuItem.Click
        BasicToolStripMenuItem.Checked = False
        BlackToolStripMenuItem.Checked = False
        OtomatikToolStripMenuItem.Checked = True
        If OtomatikToolStripMenuItem.Checked = True Then
            Dim hour As Integer = My.Computer.Clock.LocalTime.Hour
            ' In the dark window only black() runs, and theme.nlgc is left unchanged.
            If hour > 19 Or hour <= 7 Then
                black()

            ElseIf hour > 7 And hour <= 19 Then
                ' In daytime the choice is saved and the program restarts, so that Form1_Load
                ' applies it.
                File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\theme.nlgc", "Default: Otomatik")
                Close()
                Shell("""" & Application.ExecutablePath & """", vbNormalFocus)
            End If
        End If

    End Sub

    Private Sub AçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AçToolStripMenuItem.Click
        Terminal.Show()
    End Sub

    ''' <summary>
    ''' The sleep runs on the UI thread, so the whole window stops responding for five seconds
    ''' between the hide and the show.
    ''' </summary>
    Private Sub YenileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YenileToolStripMenuItem.Click
        Terminal.Hide()
        Thread.Sleep(5000)
        Terminal.Show()
    End Sub

    Private Sub KapatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KapatToolStripMenuItem.Click
        Terminal.Hide()
    End Sub
End Class
