Imports System.IO
Imports System.Reflection

''' <summary>The windows as the program joins them: start, Info, Einstellung, CCcam.cfg, My.Settings.</summary>
Public Class FensterTests

    <Fact>
    Public Sub Start_MainFormIsForm1_AndItsMenuOpensEinstellungAndInfo()
        Dim app As New My.MyApplication()
        Dim hidden = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm is protected, so it is invoked by reflection. This runs the
        ' application's main-form choice without starting a message loop, and the MainForm read
        ' back must be the very default Form1 instance.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.Same(My.Forms.Form1, GetType(My.MyApplication).GetProperty("MainForm", hidden).GetValue(app))

        ' Form1 is shown first, so the Visible = False after the click proves the menu item hid
        ' it.
        My.Forms.Form1.Show()
        My.Forms.Form1.EinstellungToolStripMenuItem.PerformClick()
        Assert.False(My.Forms.Form1.Visible)
        Assert.True(My.Forms.Einstellung.Visible)
        My.Forms.Einstellung.Close()

        My.Forms.Form1.Show()
        My.Forms.Form1.InfoToolStripMenuItem.PerformClick()
        Assert.False(My.Forms.Form1.Visible)
        Assert.True(My.Forms.Info.Visible)
        My.Forms.Info.Close()
    End Sub

    <Fact>
    Public Sub Info_PickedIdShowsProviderAndPosition_SchliessenBringsForm1Back()
        Dim info = My.Forms.Info
        info.Show()
        ' Setting SelectedItem raises the list's selection change, which fills both labels.
        info.ListBox1.SelectedItem = "1702"
        Assert.Equal("Sky Germeny Sat", info.Label1.Text)
        Assert.Equal("(19E/23E)", info.Label2.Text)

        ' An ID with no branch of its own falls to the Else branch: only the provider is blanked.
        info.ListBox1.Items.Add("FFFF")
        info.ListBox1.SelectedItem = "FFFF"
        Assert.Equal("", info.Label1.Text)
        Assert.Equal("(19E/23E)", info.Label2.Text)

        ' Form1 is hidden first, so it being visible afterwards can only come from the Schließen
        ' button.
        My.Forms.Form1.Hide()
        info.Button1.PerformClick()
        Assert.True(info.IsDisposed)
        Assert.True(My.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub Einstellung_OpeningFillsTheLoadTimeLines_SchliessenSavesAndBringsForm1Back()
        ' The port comes from the clock's ticks mod 100000, giving 0 to 99999. A run is then
        ' unlikely to save the value the settings file already held, so the reload check means
        ' something.
        Dim port = (Date.Now.Ticks Mod 100000).ToString()
        My.Settings.ComboBox1 = "SC8in1_3"
        My.Settings.TextBox1 = port
        My.Settings.ComboBox6 = "DBox2 Multicam"
        My.Settings.TextBox11 = "1234"
        My.Settings.ComboBox14 = "SC8in1_2"
        My.Settings.CheckBox1 = True
        My.Settings.CheckBox2 = False
        My.Settings.CheckBox3 = True

        My.Forms.Form1.Show()
        My.Forms.Form1.EinstellungToolStripMenuItem.PerformClick()
        Dim f = My.Forms.Einstellung
        ' The lines are filled while the form loads, from the settings set above: the reader
        ' chosen plus the saved port.
        Assert.Equal("SMARTCARD CLOCK FREQUENCY: /dev/ttyS2 " & port, f.Label42.Text)
        Assert.Equal("PIN: /dev/tts/1 1234", f.Label122.Text)
        Assert.Equal("B: /dev/tts/0_1 05", f.Label66.Text)

        f.SchließenToolStripMenuItem.PerformClick()
        Assert.False(f.Visible)
        Assert.True(My.Forms.Form1.Visible)
        ' Blanking the in-memory value and reloading proves that Schließen wrote the port to disk.
        My.Settings.TextBox1 = ""
        My.Settings.Reload()
        Assert.Equal(port, My.Settings.TextBox1)
        f.Close()
    End Sub

    <Fact>
    Public Sub ValuesKept_ABoundInputSavedOnCloseComesBackInANewEinstellung()
        Dim value = (Date.Now.Ticks Mod 100000).ToString()
        Dim f = Opened()
        f.ComboBox9.SelectedItem = "Dreambox Cardreader"
        TypeInto(f.TextBox12, value)
        ' A plain Close, not Schließen, must also save the bound box and bring Form1 back.
        f.Close()
        Assert.True(My.Forms.Form1.Visible)

        My.Settings.Reload()
        Using again = Opened()
            Assert.Equal(value, again.TextBox12.Text)
            Assert.Equal("SMARTCARD WRITE DELAY: /dev/ttyUSB0 " & value, again.Label74.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CCcamCfg_WritesBothFilesWithTheLinesAndShowsThem_SchliessenDeletesBoth()
        Using f = Opened()
            TypeInto(f.TextBox26, "12000")
            ' Runs twice, so the second write is checked after the first Schließen has deleted
            ' both files.
            For i = 1 To 2
                f.CCcamcfgToolStripMenuItem.PerformClick()
                Dim lines = File.ReadAllLines("test.txt")
                ' The file holds 47 lines, and the first is the clock-frequency line shown on the
                ' form.
                Assert.Equal(47, lines.Length)
                Assert.Equal(f.Label42.Text, lines(0))
                Assert.Contains("SERVER LISTEN PORT: 12000", lines)
                Assert.Equal(lines, File.ReadAllLines("test.txt.tmp"))
                Assert.True(My.Forms.CCcam_cfg.Visible)
                ' The rich text box separates lines with line feeds. The trailing one is trimmed
                ' so Split gives no empty last element.
                Assert.Equal(lines, My.Forms.CCcam_cfg.RichTextBox2.Text.TrimEnd(ChrW(10)).Split(ChrW(10)))

                My.Forms.CCcam_cfg.SchließenToolStripMenuItem.PerformClick()
                Assert.False(My.Forms.CCcam_cfg.Visible)
                Assert.False(File.Exists("test.txt"))
                Assert.False(File.Exists("test.txt.tmp"))
            Next
        End Using
    End Sub
End Class
