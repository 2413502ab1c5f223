Partial Class Einstellung
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCcamcfgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CCcamcfgToolStripMenuItem, Me.SchließenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'CCcamcfgToolStripMenuItem
        '
        Me.CCcamcfgToolStripMenuItem.Name = "CCcamcfgToolStripMenuItem"
        Me.CCcamcfgToolStripMenuItem.Text = "CCcam.cfg"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.ComboBox9)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.Label74)
        Me.TabPage1.Controls.Add(Me.ComboBox6)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Label122)
        Me.TabPage1.Controls.Add(Me.ComboBox5)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage1.Controls.Add(Me.Label123)
        Me.TabPage1.Controls.Add(Me.ComboBox7)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox2)
        Me.TabPage1.Controls.Add(Me.Label121)
        Me.TabPage1.Controls.Add(Me.ComboBox8)
        Me.TabPage1.Controls.Add(Me.MaskedTextBox3)
        Me.TabPage1.Controls.Add(Me.Label80)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.Label125)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.Label124)
        Me.TabPage1.Controls.Add(Me.ComboBox10)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.ComboBox11)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.ComboBox12)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.ComboBox13)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.ComboBox18)
        Me.TabPage1.Controls.Add(Me.TextBox40)
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.ComboBox20)
        Me.TabPage1.Controls.Add(Me.Label130)
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Kartenleser"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ComboBox14)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.CheckBox13)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.CheckBox14)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "EMM"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Me.CheckBox11)
        Me.TabPage3.Controls.Add(Me.Label87)
        Me.TabPage3.Controls.Add(Me.ComboBox15)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.ComboBox16)
        Me.TabPage3.Controls.Add(Me.TextBox28)
        Me.TabPage3.Controls.Add(Me.TextBox42)
        Me.TabPage3.Controls.Add(Me.ComboBox17)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.TextBox43)
        Me.TabPage3.Controls.Add(Me.Label94)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.Label92)
        Me.TabPage3.Controls.Add(Me.TextBox31)
        Me.TabPage3.Controls.Add(Me.Label129)
        Me.TabPage3.Controls.Add(Me.TextBox39)
        Me.TabPage3.Controls.Add(Me.Label128)
        Me.TabPage3.Controls.Add(Me.MaskedTextBox4)
        Me.TabPage3.Controls.Add(Me.Label114)
        Me.TabPage3.Controls.Add(Me.LinkLabel1)
        Me.TabPage3.Controls.Add(Me.CheckBox12)
        Me.TabPage3.Controls.Add(Me.Label96)
        Me.TabPage3.Controls.Add(Me.ComboBox19)
        Me.TabPage3.Controls.Add(Me.Label118)
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Server und Limits"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CheckBox4)
        Me.TabPage4.Controls.Add(Me.Label97)
        Me.TabPage4.Controls.Add(Me.TextBox16)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.TextBox17)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.TextBox20)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.CheckBox5)
        Me.TabPage4.Controls.Add(Me.Label119)
        Me.TabPage4.Controls.Add(Me.TextBox18)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.TextBox19)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.TextBox21)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.CheckBox6)
        Me.TabPage4.Controls.Add(Me.Label120)
        Me.TabPage4.Controls.Add(Me.TextBox22)
        Me.TabPage4.Controls.Add(Me.Label75)
        Me.TabPage4.Controls.Add(Me.TextBox24)
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Controls.Add(Me.TextBox23)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.TextBox25)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.CheckBox9)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.CheckBox10)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.CheckBox8)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Telnet, Webinfo und OSD"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox32)
        Me.TabPage7.Controls.Add(Me.Label99)
        Me.TabPage7.Controls.Add(Me.TextBox33)
        Me.TabPage7.Controls.Add(Me.Label101)
        Me.TabPage7.Controls.Add(Me.TextBox34)
        Me.TabPage7.Controls.Add(Me.Label102)
        Me.TabPage7.Controls.Add(Me.TextBox38)
        Me.TabPage7.Controls.Add(Me.Label106)
        Me.TabPage7.Controls.Add(Me.TextBox36)
        Me.TabPage7.Controls.Add(Me.Label108)
        Me.TabPage7.Controls.Add(Me.TextBox35)
        Me.TabPage7.Controls.Add(Me.Label109)
        Me.TabPage7.Controls.Add(Me.TextBox37)
        Me.TabPage7.Controls.Add(Me.Label112)
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "Dateien"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox1.Location = New System.Drawing.Point(8, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox1.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(164, 8)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(430, 11)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "SMARTCARD CLOCK FREQUENCY:  "
        '
        'ComboBox9
        '
        Me.ComboBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox9.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox9.Location = New System.Drawing.Point(8, 36)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox9.TabIndex = 2
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.Location = New System.Drawing.Point(164, 36)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 3
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(430, 39)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "SMARTCARD WRITE DELAY:  "
        '
        'ComboBox6
        '
        Me.ComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox6.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox6.Location = New System.Drawing.Point(8, 64)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox6.TabIndex = 4
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.Location = New System.Drawing.Point(164, 64)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 5
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(430, 67)
        Me.Label122.Name = "Label122"
        Me.Label122.Text = "PIN:  "
        '
        'ComboBox5
        '
        Me.ComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox5.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox5.Location = New System.Drawing.Point(8, 92)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox5.TabIndex = 6
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "MaskedTextBox1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(164, 92)
        Me.MaskedTextBox1.Mask = "aa aa aa aa aa aa aa aa"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(260, 20)
        Me.MaskedTextBox1.TabIndex = 7
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(430, 95)
        Me.Label123.Name = "Label123"
        Me.Label123.Text = "BOXKEY:  "
        '
        'ComboBox7
        '
        Me.ComboBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox7.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox7.Location = New System.Drawing.Point(8, 120)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox7.TabIndex = 8
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "MaskedTextBox2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(164, 120)
        Me.MaskedTextBox2.Mask = "99 99 99 99 99 99 99 99"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(260, 20)
        Me.MaskedTextBox2.TabIndex = 9
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(430, 123)
        Me.Label121.Name = "Label121"
        Me.Label121.Text = "CAMKEY:  "
        '
        'ComboBox8
        '
        Me.ComboBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox8.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox8.Location = New System.Drawing.Point(8, 148)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox8.TabIndex = 10
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "MaskedTextBox3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MaskedTextBox3.Location = New System.Drawing.Point(164, 148)
        Me.MaskedTextBox3.Mask = "aa aa aa aa aa aa aa aa aa aa aa aa aa aa aa aa"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(260, 20)
        Me.MaskedTextBox3.TabIndex = 11
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(430, 151)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "CAMDATA:  "
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox2.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox2.Location = New System.Drawing.Point(8, 176)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox2.TabIndex = 12
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(164, 176)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(28, 20)
        Me.TextBox3.TabIndex = 13
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Location = New System.Drawing.Point(196, 176)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(28, 20)
        Me.TextBox4.TabIndex = 14
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Location = New System.Drawing.Point(228, 176)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(28, 20)
        Me.TextBox5.TabIndex = 15
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(260, 176)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(28, 20)
        Me.TextBox6.TabIndex = 16
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(292, 176)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(28, 20)
        Me.TextBox7.TabIndex = 17
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(324, 176)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(28, 20)
        Me.TextBox8.TabIndex = 18
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Location = New System.Drawing.Point(356, 176)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(28, 20)
        Me.TextBox9.TabIndex = 19
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.Location = New System.Drawing.Point(388, 176)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(28, 20)
        Me.TextBox10.TabIndex = 20
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(430, 179)
        Me.Label125.Name = "Label125"
        Me.Label125.Text = "BEEF ID:         "
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox3.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox3.Location = New System.Drawing.Point(8, 204)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox3.TabIndex = 21
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox4.Items.AddRange(New Object() {"phoenix", "smartreader+", "sc8in1"})
        Me.ComboBox4.Location = New System.Drawing.Point(164, 204)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox4.TabIndex = 22
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(430, 207)
        Me.Label124.Name = "Label124"
        Me.Label124.Text = "SERIAL READER:  "
        '
        'ComboBox10
        '
        Me.ComboBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox10.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox10.Location = New System.Drawing.Point(8, 232)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox10.TabIndex = 23
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.Location = New System.Drawing.Point(164, 232)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 20)
        Me.TextBox13.TabIndex = 24
        '
        'ComboBox11
        '
        Me.ComboBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox11.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox11.Location = New System.Drawing.Point(230, 232)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox11.TabIndex = 25
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.Location = New System.Drawing.Point(386, 232)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(60, 20)
        Me.TextBox14.TabIndex = 26
        '
        'ComboBox12
        '
        Me.ComboBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox12.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox12.Location = New System.Drawing.Point(452, 232)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox12.TabIndex = 27
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "TextBox15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.Location = New System.Drawing.Point(608, 232)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(60, 20)
        Me.TextBox15.TabIndex = 28
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 263)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "LOADBALANCE:      "
        '
        'ComboBox13
        '
        Me.ComboBox13.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox13.Location = New System.Drawing.Point(8, 288)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox13.TabIndex = 29
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(430, 291)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "TRY ALL CHIDS: "
        '
        'ComboBox18
        '
        Me.ComboBox18.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox18.Location = New System.Drawing.Point(8, 316)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox18.TabIndex = 30
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(164, 316)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 20)
        Me.TextBox40.TabIndex = 31
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(430, 319)
        Me.Label116.Name = "Label116"
        Me.Label116.Text = "POSTINIT:   "
        '
        'ComboBox20
        '
        Me.ComboBox20.Items.AddRange(New Object() {"abgeschaltet", "bevorzugt SECA3 vor SECA2", "bevorzugt SECA2 vor SECA3", "ignoriertSECA2", "ignoriertSECA3"})
        Me.ComboBox20.Location = New System.Drawing.Point(8, 344)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox20.TabIndex = 32
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(430, 347)
        Me.Label130.Name = "Label130"
        Me.Label130.Text = "SECA HANDLER: "
        '
        'ComboBox14
        '
        Me.ComboBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.CCcam_HilfsTool.My.MySettings.Default, "ComboBox14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox14.Items.AddRange(New Object() {"DBox2 Multicam", "DBox2 Cardreader", "Dreambox intern Oben", "Dreambox intern Unten", "Dreambox Cardreader", "SC8in1_1", "SC8in1_2", "SC8in1_3", "SC8in1_4", "SC8in1_5", "SC8in1_6", "SC8in1_7", "SC8in1_8"})
        Me.ComboBox14.Location = New System.Drawing.Point(8, 8)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox14.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.CCcam_HilfsTool.My.MySettings.Default, "CheckBox1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(164, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "SA"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.CCcam_HilfsTool.My.MySettings.Default, "CheckBox2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Location = New System.Drawing.Point(220, 8)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "UA"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.CCcam_HilfsTool.My.MySettings.Default, "CheckBox3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Location = New System.Drawing.Point(276, 8)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = "GA"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(430, 11)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "B:  00"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "00 Werte werden addiert, um verschiedene EMM zu blocken. z.B. 01 + 02 = 03"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(8, 64)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(430, 67)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "DISABLE EMM: no"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(8, 92)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.TabIndex = 5
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(430, 95)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "EXTRA EMM LEVEL: no"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 120)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 6
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(430, 123)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "EMM THREADS: "
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(8, 8)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(150, 20)
        Me.TextBox26.TabIndex = 0
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(164, 8)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 1
        Me.CheckBox11.Text = "0"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(430, 11)
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "SERVER LISTEN PORT: "
        '
        'ComboBox15
        '
        Me.ComboBox15.Items.AddRange(New Object() {"aus", "0100", "4AE1", "0500", "0600", "0602", "0603", "0604", "0606", "0608", "0610", "0614", "0615", "0618", "0620", "0622", "0624", "0626", "0628", "0630", "0648", "0664", "0668", "0900", "090F", "0919", "091F", "0929", "092B", "092F", "0931", "093B", "093E", "0961", "0963", "098E", "09AF", "09C4", "0B00", "0B01", "0BAA", "0D00", "0D01", "0D02", "0D03", "0D04", "0D05", "0D06", "0D07", "0D0F", "0D22", "0D95", "1702", "1722", "1800", "1801", "1802", "1803", "1804", "1810", "1833", "1834"})
        Me.ComboBox15.Location = New System.Drawing.Point(8, 36)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox15.TabIndex = 2
        Me.ComboBox15.Text = "aus"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(164, 36)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(60, 20)
        Me.TextBox27.TabIndex = 3
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(230, 36)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(40, 20)
        Me.TextBox41.TabIndex = 4
        '
        'ComboBox16
        '
        Me.ComboBox16.Items.AddRange(New Object() {"aus", "0100", "4AE1", "0500", "0600", "0602", "0603", "0604", "0606", "0608", "0610", "0614", "0615", "0618", "0620", "0622", "0624", "0626", "0628", "0630", "0648", "0664", "0668", "0900", "090F", "0919", "091F", "0929", "092B", "092F", "0931", "093B", "093E", "0961", "0963", "098E", "09AF", "09C4", "0B00", "0B01", "0BAA", "0D00", "0D01", "0D02", "0D03", "0D04", "0D05", "0D06", "0D07", "0D0F", "0D22", "0D95", "1702", "1722", "1800", "1801", "1802", "1803", "1804", "1810", "1833", "1834"})
        Me.ComboBox16.Location = New System.Drawing.Point(8, 64)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox16.TabIndex = 5
        Me.ComboBox16.Text = "aus"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(164, 64)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(60, 20)
        Me.TextBox28.TabIndex = 6
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(230, 64)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(40, 20)
        Me.TextBox42.TabIndex = 7
        '
        'ComboBox17
        '
        Me.ComboBox17.Items.AddRange(New Object() {"aus", "0100", "4AE1", "0500", "0600", "0602", "0603", "0604", "0606", "0608", "0610", "0614", "0615", "0618", "0620", "0622", "0624", "0626", "0628", "0630", "0648", "0664", "0668", "0900", "090F", "0919", "091F", "0929", "092B", "092F", "0931", "093B", "093E", "0961", "0963", "098E", "09AF", "09C4", "0B00", "0B01", "0BAA", "0D00", "0D01", "0D02", "0D03", "0D04", "0D05", "0D06", "0D07", "0D0F", "0D22", "0D95", "1702", "1722", "1800", "1801", "1802", "1803", "1804", "1810", "1833", "1834"})
        Me.ComboBox17.Location = New System.Drawing.Point(8, 92)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox17.TabIndex = 8
        Me.ComboBox17.Text = "aus"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(164, 92)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(60, 20)
        Me.TextBox29.TabIndex = 9
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(230, 92)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(40, 20)
        Me.TextBox43.TabIndex = 10
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(8, 123)
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "GLOBAL LIMITS: {  }"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(8, 148)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(150, 20)
        Me.TextBox30.TabIndex = 11
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(430, 151)
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "MINIMUM DOWNHOPS: "
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(8, 176)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(150, 20)
        Me.TextBox31.TabIndex = 12
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(430, 179)
        Me.Label129.Name = "Label129"
        Me.Label129.Text = "IGNORE NODE: "
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(8, 204)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(150, 20)
        Me.TextBox39.TabIndex = 13
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(430, 207)
        Me.Label128.Name = "Label128"
        Me.Label128.Text = "IGNORE NODE: "
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Location = New System.Drawing.Point(8, 232)
        Me.MaskedTextBox4.Mask = "9.9.99"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(150, 20)
        Me.MaskedTextBox4.TabIndex = 14
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(430, 235)
        Me.Label114.Name = "Label114"
        Me.Label114.Text = "MINIMUM CLIENT VERSION: "
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 260)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.Text = "Forumsbeitrag (zebradem.com): neue Versionen und das Problem mit dem Uploadtraffic"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(8, 288)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 16
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(430, 291)
        Me.Label96.Name = "Label96"
        Me.Label96.Text = "NEWCAMD CONF: no"
        '
        'ComboBox19
        '
        Me.ComboBox19.Items.AddRange(New Object() {"keine DVB", "DVB API 1", "DVB API 2", "DVB API 3"})
        Me.ComboBox19.Location = New System.Drawing.Point(8, 316)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox19.TabIndex = 17
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(430, 319)
        Me.Label118.Name = "Label118"
        Me.Label118.Text = "DVB API: "
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 0
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(430, 11)
        Me.Label97.Name = "Label97"
        Me.Label97.Text = "ALLOW TELNETINFO: no"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(8, 36)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 20)
        Me.TextBox16.TabIndex = 1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(430, 39)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "TELNETINFO USERNAME: "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(8, 64)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 20)
        Me.TextBox17.TabIndex = 2
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(430, 67)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "TELNETINFO PASSWORD: "
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(8, 92)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(150, 20)
        Me.TextBox20.TabIndex = 3
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(430, 95)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "TELNETINFO LISTEN PORT: "
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(8, 120)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 4
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(430, 123)
        Me.Label119.Name = "Label119"
        Me.Label119.Text = "ALLOW WEBINFO: no"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(8, 148)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(150, 20)
        Me.TextBox18.TabIndex = 5
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(430, 151)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "WEBINFO USERNAME: "
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(8, 176)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 20)
        Me.TextBox19.TabIndex = 6
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(430, 179)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "WEBINFO PASSWORD: "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(8, 204)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(150, 20)
        Me.TextBox21.TabIndex = 7
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(430, 207)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "WEBINFO LISTEN PORT: "
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(8, 232)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 8
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(430, 235)
        Me.Label120.Name = "Label120"
        Me.Label120.Text = "SHOW EXTENEDED CLIENT INFO: no"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(8, 260)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(150, 20)
        Me.TextBox22.TabIndex = 9
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(430, 263)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "OSD PORT: "
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(8, 288)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(150, 20)
        Me.TextBox24.TabIndex = 10
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(430, 291)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "OSD USERNAME: "
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(8, 316)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(150, 20)
        Me.TextBox23.TabIndex = 11
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(430, 319)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "OSD PASSWORD: "
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(8, 344)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(150, 20)
        Me.TextBox25.TabIndex = 12
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(430, 347)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "ZAP OSD TIME: "
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(8, 372)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 13
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(430, 375)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "MINI OSD: no"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(8, 400)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 14
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(430, 403)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "DEBUG: no"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(8, 428)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 15
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(430, 431)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "SHOW TIMING: no"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(8, 8)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(150, 20)
        Me.TextBox32.TabIndex = 0
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(430, 11)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "AUTOROLL FILE: /AutoRoll.Key"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(8, 36)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(150, 20)
        Me.TextBox33.TabIndex = 1
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(430, 39)
        Me.Label101.Name = "Label101"
        Me.Label101.Text = "SOFTKEY FILE: /SoftCam.Key"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(8, 64)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(150, 20)
        Me.TextBox34.TabIndex = 2
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(430, 67)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "STATIC CW FILE: /constant.cw"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(8, 92)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(150, 20)
        Me.TextBox38.TabIndex = 3
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(430, 95)
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "PROVIDERINFO FILE: /CCcam.providers"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(8, 120)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(150, 20)
        Me.TextBox36.TabIndex = 4
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(430, 123)
        Me.Label108.Name = "Label108"
        Me.Label108.Text = "CHANNELINFO FILE: /CCcam.channelinfo"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(8, 148)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(150, 20)
        Me.TextBox35.TabIndex = 5
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(430, 151)
        Me.Label109.Name = "Label109"
        Me.Label109.Text = "CCcam.prio: /CCcam.prio"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(8, 176)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(150, 20)
        Me.TextBox37.TabIndex = 6
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(430, 179)
        Me.Label112.Name = "Label112"
        Me.Label112.Text = "LOG WARNINGS: /warnings.txt"
        '
        'Einstellung
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Einstellung"
        Me.Text = "Einstellung"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CCcamcfgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox

End Class
