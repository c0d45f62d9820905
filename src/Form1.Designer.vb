<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AyarlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DillerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TürkçeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LehçeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İngilizceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemalarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtomatikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Makro = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Harfli = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Sayili = New System.Windows.Forms.RadioButton()
        Me.MakroT = New System.Windows.Forms.Timer(Me.components)
        Me.MakroH = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.AutoLoop = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.OlaylarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YenileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KapatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KomutSatırıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YAKINDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(115, 73)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(140, 22)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.8!)
        Me.Label1.Location = New System.Drawing.Point(-4, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dosya Adı:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(479, 73)
        Me.TextBox2.MaxLength = 4
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(45, 22)
        Me.TextBox2.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.8!)
        Me.Label2.Location = New System.Drawing.Point(318, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(62, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Uzantı:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(479, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(45, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "1. Uz."
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(572, 71)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(45, 22)
        Me.TextBox3.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(569, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "2. Uz"
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(115, 140)
        Me.TextBox4.MaxLength = 500
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(739, 22)
        Me.TextBox4.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(860, 137)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Göster"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.8!)
        Me.Label5.Location = New System.Drawing.Point(-5, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(66, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Konum:"
        '
        'Button2
        '
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!)
        Me.Button2.Location = New System.Drawing.Point(795, 308)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(118, 49)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Oluştur"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 334)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(145, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Yeni Sürümlere Bak"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(183, 334)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(99, 23)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Hakkımızda"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AyarlarToolStripMenuItem, Me.OlaylarToolStripMenuItem, Me.KomutSatırıToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuStrip1.Size = New System.Drawing.Size(935, 28)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AyarlarToolStripMenuItem
        '
        Me.AyarlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DillerToolStripMenuItem, Me.TemalarToolStripMenuItem})
        Me.AyarlarToolStripMenuItem.Name = "AyarlarToolStripMenuItem"
        Me.AyarlarToolStripMenuItem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AyarlarToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.AyarlarToolStripMenuItem.Text = "Ayarlar"
        '
        'DillerToolStripMenuItem
        '
        Me.DillerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TürkçeToolStripMenuItem, Me.LehçeToolStripMenuItem, Me.İngilizceToolStripMenuItem})
        Me.DillerToolStripMenuItem.Name = "DillerToolStripMenuItem"
        Me.DillerToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.DillerToolStripMenuItem.Text = "Diller"
        '
        'TürkçeToolStripMenuItem
        '
        Me.TürkçeToolStripMenuItem.Checked = True
        Me.TürkçeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TürkçeToolStripMenuItem.Name = "TürkçeToolStripMenuItem"
        Me.TürkçeToolStripMenuItem.Size = New System.Drawing.Size(147, 26)
        Me.TürkçeToolStripMenuItem.Text = "Türkçe"
        '
        'LehçeToolStripMenuItem
        '
        Me.LehçeToolStripMenuItem.Name = "LehçeToolStripMenuItem"
        Me.LehçeToolStripMenuItem.Size = New System.Drawing.Size(147, 26)
        Me.LehçeToolStripMenuItem.Text = "Lehçe"
        '
        'İngilizceToolStripMenuItem
        '
        Me.İngilizceToolStripMenuItem.Name = "İngilizceToolStripMenuItem"
        Me.İngilizceToolStripMenuItem.Size = New System.Drawing.Size(147, 26)
        Me.İngilizceToolStripMenuItem.Text = "İngilizce"
        '
        'TemalarToolStripMenuItem
        '
        Me.TemalarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BasicToolStripMenuItem, Me.BlackToolStripMenuItem, Me.OtomatikToolStripMenuItem})
        Me.TemalarToolStripMenuItem.Name = "TemalarToolStripMenuItem"
        Me.TemalarToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.TemalarToolStripMenuItem.Text = "Temalar"
        '
        'BasicToolStripMenuItem
        '
        Me.BasicToolStripMenuItem.Checked = True
        Me.BasicToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BasicToolStripMenuItem.Name = "BasicToolStripMenuItem"
        Me.BasicToolStripMenuItem.Size = New System.Drawing.Size(154, 26)
        Me.BasicToolStripMenuItem.Text = "Basic"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(154, 26)
        Me.BlackToolStripMenuItem.Text = "Black"
        '
        'OtomatikToolStripMenuItem
        '
        Me.OtomatikToolStripMenuItem.Name = "OtomatikToolStripMenuItem"
        Me.OtomatikToolStripMenuItem.Size = New System.Drawing.Size(154, 26)
        Me.OtomatikToolStripMenuItem.Text = "Otomatik"
        '
        'Makro
        '
        Me.Makro.AutoSize = True
        Me.Makro.BackColor = System.Drawing.SystemColors.Control
        Me.Makro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Makro.Location = New System.Drawing.Point(25, 190)
        Me.Makro.Name = "Makro"
        Me.Makro.Size = New System.Drawing.Size(104, 21)
        Me.Makro.TabIndex = 14
        Me.Makro.Text = "Makroyu Aç"
        Me.Makro.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Harfli)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Sayili)
        Me.Panel1.Location = New System.Drawing.Point(135, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(319, 100)
        Me.Panel1.TabIndex = 15
        Me.Panel1.Visible = False
        '
        'Harfli
        '
        Me.Harfli.AutoSize = True
        Me.Harfli.BackColor = System.Drawing.SystemColors.Control
        Me.Harfli.Location = New System.Drawing.Point(5, 23)
        Me.Harfli.Name = "Harfli"
        Me.Harfli.Size = New System.Drawing.Size(62, 21)
        Me.Harfli.TabIndex = 6
        Me.Harfli.Text = "Harfli"
        Me.Harfli.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 17)
        Me.Label8.TabIndex = 5
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(5, 76)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(267, 21)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Başarılı Olursa Program Kapaıtlsınmı?"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(173, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 17)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Dosya Miktarı"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.SystemColors.Info
        Me.NumericUpDown1.Location = New System.Drawing.Point(176, 22)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {6400, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 22)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Sayili
        '
        Me.Sayili.AutoSize = True
        Me.Sayili.Location = New System.Drawing.Point(5, 3)
        Me.Sayili.Name = "Sayili"
        Me.Sayili.Size = New System.Drawing.Size(62, 21)
        Me.Sayili.TabIndex = 0
        Me.Sayili.Text = "Sayılı"
        Me.Sayili.UseVisualStyleBackColor = True
        '
        'MakroT
        '
        Me.MakroT.Interval = 1
        '
        'MakroH
        '
        Me.MakroH.Interval = 1
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(311, 333)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 23)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Cooming Soon"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(322, 47)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(130, 21)
        Me.CheckBox2.TabIndex = 17
        Me.CheckBox2.Text = "Otomatik Uzantı"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'OlaylarToolStripMenuItem
        '
        Me.OlaylarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminalToolStripMenuItem})
        Me.OlaylarToolStripMenuItem.Name = "OlaylarToolStripMenuItem"
        Me.OlaylarToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.OlaylarToolStripMenuItem.Text = "Olaylar"
        '
        'TerminalToolStripMenuItem
        '
        Me.TerminalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AçToolStripMenuItem, Me.YenileToolStripMenuItem, Me.KapatToolStripMenuItem})
        Me.TerminalToolStripMenuItem.Name = "TerminalToolStripMenuItem"
        Me.TerminalToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.TerminalToolStripMenuItem.Text = "Terminal"
        '
        'AçToolStripMenuItem
        '
        Me.AçToolStripMenuItem.Name = "AçToolStripMenuItem"
        Me.AçToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.AçToolStripMenuItem.Text = "Aç"
        '
        'YenileToolStripMenuItem
        '
        Me.YenileToolStripMenuItem.Name = "YenileToolStripMenuItem"
        Me.YenileToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.YenileToolStripMenuItem.Text = "Yenile"
        '
        'KapatToolStripMenuItem
        '
        Me.KapatToolStripMenuItem.Name = "KapatToolStripMenuItem"
        Me.KapatToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.KapatToolStripMenuItem.Text = "Kapat"
        '
        'KomutSatırıToolStripMenuItem
        '
        Me.KomutSatırıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YAKINDAToolStripMenuItem})
        Me.KomutSatırıToolStripMenuItem.Name = "KomutSatırıToolStripMenuItem"
        Me.KomutSatırıToolStripMenuItem.Size = New System.Drawing.Size(105, 24)
        Me.KomutSatırıToolStripMenuItem.Text = "Komut Satırı"
        '
        'YAKINDAToolStripMenuItem
        '
        Me.YAKINDAToolStripMenuItem.Name = "YAKINDAToolStripMenuItem"
        Me.YAKINDAToolStripMenuItem.Size = New System.Drawing.Size(224, 26)
        Me.YAKINDAToolStripMenuItem.Text = "YAKINDA!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(935, 373)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Makro)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Stylish Of Creator (BETA)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents AyarlarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DillerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TürkçeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LehçeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Makro As CheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Sayili As RadioButton
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents MakroT As Timer
    Friend WithEvents Label8 As Label
    Friend WithEvents Harfli As RadioButton
    Friend WithEvents MakroH As Timer
    Friend WithEvents İngilizceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button5 As Button
    Friend WithEvents TemalarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BasicToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OtomatikToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutoLoop As Timer
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents OlaylarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TerminalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AçToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YenileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KapatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KomutSatırıToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YAKINDAToolStripMenuItem As ToolStripMenuItem
End Class
