Imports System.Reflection

''' <summary>Each tab's inputs and the config lines they preview, the input filters, and the rules beneath.</summary>
Public Class ZeilenTests

    <Fact>
    Public Sub CardReaderLines_AReaderPlusAValueGivesItsLine()
        Using f = Opened()
            ' Selecting the reader first sets the device, and typing the value then builds the
            ' whole line.
            f.ComboBox1.SelectedItem = "SC8in1_3"
            TypeInto(f.TextBox1, "357")
            Assert.Equal("SMARTCARD CLOCK FREQUENCY: /dev/ttyS2 357", f.Label42.Text)
            f.ComboBox9.SelectedItem = "DBox2 Multicam"
            TypeInto(f.TextBox12, "5")
            Assert.Equal("SMARTCARD WRITE DELAY: /dev/tts/1 5", f.Label74.Text)
            f.ComboBox6.SelectedItem = "Dreambox intern Oben"
            TypeInto(f.TextBox11, "1234")
            Assert.Equal("PIN: /dev/sci1 1234", f.Label122.Text)
            f.ComboBox5.SelectedItem = "SC8in1_1"
            TypeInto(f.MaskedTextBox1, "0123456789abcdef")
            ' Sixteen hex characters are shown in pairs with spaces: "0123456789abcdef" becomes
            ' "01 23 45 67 89 ab cd ef".
            Assert.Equal("BOXKEY: /dev/ttyS0 01 23 45 67 89 ab cd ef", f.Label123.Text)
            f.ComboBox7.SelectedItem = "SC8in1_2"
            TypeInto(f.MaskedTextBox2, "1122334455667788")
            Assert.Equal("CAMKEY: /dev/ttyS1 11 22 33 44 55 66 77 88", f.Label121.Text)
            f.ComboBox8.SelectedItem = "SC8in1_4"
            TypeInto(f.MaskedTextBox3, "00112233445566778899aabbccddeeff")
            ' Thirty-two characters give sixteen pairs, the same grouping at double length.
            Assert.Equal("CAMDATA: /dev/ttyS3 00 11 22 33 44 55 66 77 88 99 aa bb cc dd ee ff", f.Label80.Text)

            ' The eighth box may hold the value saved by an earlier run; the line must take it from the typing.
            f.TextBox10.Clear()
            f.ComboBox2.SelectedItem = "DBox2 Cardreader"
            ' The eight boxes are joined in order with single spaces, and the device comes last,
            ' after the IDs.
            Dim beef = {f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8, f.TextBox9, f.TextBox10}
            For i = 0 To 7
                TypeInto(beef(i), "b" & i)
            Next
            Assert.Equal("BEEF ID: b0 b1 b2 b3 b4 b5 b6 b7 /dev/tts/0", f.Label125.Text)

            f.ComboBox3.SelectedItem = "Dreambox Cardreader"
            f.ComboBox4.SelectedItem = "smartreader+"
            Assert.Equal("SERIAL READER: /dev/ttyUSB0 smartreader+", f.Label124.Text)

            f.ComboBox10.SelectedItem = "SC8in1_5"
            TypeInto(f.TextBox13, "x")
            f.ComboBox11.SelectedItem = "SC8in1_6"
            TypeInto(f.TextBox14, "y")
            f.ComboBox12.SelectedItem = "SC8in1_8"
            TypeInto(f.TextBox15, "z")
            ' Three reader/value pairs are joined in combo order. A slot name ending in N maps to
            ' /dev/ttyS(N-1), so the last one gives ttyS7.
            Assert.Equal("LOADBALANCE: /dev/ttyS4 x /dev/ttyS5 y /dev/ttyS7 z", f.Label39.Text)

            f.ComboBox13.SelectedItem = "Dreambox intern Unten"
            ' This line has no value box, so picking a reader alone fills it.
            Assert.Equal("TRY ALL CHIDS: /dev/sci0", f.Label64.Text)
            f.ComboBox18.SelectedItem = "SC8in1_7"
            TypeInto(f.TextBox40, "abc")
            ' The expected text has two spaces after the colon, and the device and the typed value
            ' follow.
            Assert.Equal("POSTINIT:  /dev/ttyS6 abc", f.Label116.Text)
            f.ComboBox20.SelectedItem = "ignoriertSECA2"
            ' The fourth entry of the SECA combo maps to 3.
            Assert.Equal("SECA HANDLER: 3", f.Label130.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmmLines_TheThreeBlockBoxesAddUp_DisableExtraAndThreads()
        Using f = Opened()
            f.ComboBox14.SelectedItem = "SC8in1_8"
            ' Saved settings may leave boxes checked, so each one is clicked off first. The sums
            ' below then start from zero.
            For Each box In {f.CheckBox1, f.CheckBox2, f.CheckBox3}
                If box.Checked Then ClickOn(box)
            Next
            ClickOn(f.CheckBox1)
            ClickOn(f.CheckBox3)
            ' Boxes 1 and 3 together give 5. The sum is shown with two digits, so it reads 05.
            Assert.Equal("B: /dev/tts/0_7 05", f.Label66.Text)
            ClickOn(f.CheckBox2)
            Assert.StartsWith("07 Werte werden addiert", f.Label38.Text)
            ' Box 2 adds 2 to that 5, giving 07.
            Assert.Equal("B: /dev/tts/0_7 07", f.Label66.Text)

            ClickOn(f.CheckBox13)
            Assert.Equal("DISABLE EMM: yes", f.Label41.Text)
            ClickOn(f.CheckBox14)
            Assert.Equal("EXTRA EMM LEVEL: yes", f.Label44.Text)
            ' A second click toggles the box back, and the line returns to no.
            ClickOn(f.CheckBox14)
            Assert.Equal("EXTRA EMM LEVEL: no", f.Label44.Text)
            TypeInto(f.TextBox2, "4")
            Assert.Equal("EMM THREADS: 4", f.Label65.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Checks the listen-port line with and without the port-zero check box, then the global-limits
    ''' rows.
    ''' </summary>
    <Fact>
    Public Sub ServerAndLimits_ListenPortWithAndWithoutPortZero_GlobalLimitsRows()
        Using f = Opened()
            TypeInto(f.TextBox26, "12000")
            Assert.Equal("SERVER LISTEN PORT: 12000", f.Label87.Text)
            ' CheckBox11 forces port 0 whatever is typed. Typing while it is on keeps 0, and
            ' turning it off shows the current text, 13000, not the earlier 12000.
            ClickOn(f.CheckBox11)
            Assert.Equal("SERVER LISTEN PORT: 0", f.Label87.Text)
            TypeInto(f.TextBox26, "13000")
            Assert.Equal("SERVER LISTEN PORT: 0", f.Label87.Text)
            ClickOn(f.CheckBox11)
            Assert.Equal("SERVER LISTEN PORT: 13000", f.Label87.Text)

            f.ComboBox15.SelectedItem = "0100"
            TypeInto(f.TextBox27, "ab")
            TypeInto(f.TextBox41, "2")
            f.ComboBox16.SelectedItem = "0500"
            TypeInto(f.TextBox28, "cd")
            TypeInto(f.TextBox42, "3")
            ' Each row becomes id:text:number, and the rows are joined with ", " inside braces.
            Assert.Equal("GLOBAL LIMITS: { 0100:ab:2, 0500:cd:3 }", f.Label94.Text)

            TypeInto(f.TextBox30, "1")
            Assert.Equal("MINIMUM DOWNHOPS: 1", f.Label92.Text)
            TypeInto(f.TextBox31, "a1b2")
            Assert.Equal("IGNORE NODE: a1b2", f.Label129.Text)
            ' The masked box supplies the dots: 2011 shows as 2.0.11.
            TypeInto(f.MaskedTextBox4, "2011")
            Assert.Equal("MINIMUM CLIENT VERSION: 2.0.11", f.Label114.Text)
            ClickOn(f.CheckBox12)
            Assert.Equal("NEWCAMD CONF: yes", f.Label96.Text)
            f.ComboBox19.SelectedItem = "keine DVB"
            ' "keine DVB" maps to -1.
            Assert.Equal("DVB API: -1", f.Label118.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TelnetAndWebInfoLines()
        Using f = Opened()
            ' Each click toggles an unchecked box on, so every line reads yes.
            ClickOn(f.CheckBox4)
            Assert.Equal("ALLOW TELNETINFO: yes", f.Label97.Text)
            TypeInto(f.TextBox16, "tuser")
            Assert.Equal("TELNETINFO USERNAME: tuser", f.Label68.Text)
            TypeInto(f.TextBox17, "tpass")
            Assert.Equal("TELNETINFO PASSWORD: tpass", f.Label69.Text)
            TypeInto(f.TextBox20, "16000")
            Assert.Equal("TELNETINFO LISTEN PORT: 16000", f.Label72.Text)
            ClickOn(f.CheckBox5)
            Assert.Equal("ALLOW WEBINFO: yes", f.Label119.Text)
            TypeInto(f.TextBox18, "wuser")
            Assert.Equal("WEBINFO USERNAME: wuser", f.Label70.Text)
            TypeInto(f.TextBox19, "wpass")
            Assert.Equal("WEBINFO PASSWORD: wpass", f.Label71.Text)
            TypeInto(f.TextBox21, "16001")
            Assert.Equal("WEBINFO LISTEN PORT: 16001", f.Label73.Text)
            ClickOn(f.CheckBox6)
            Assert.Equal("SHOW EXTENEDED CLIENT INFO: yes", f.Label120.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OsdDebugAndTimingLines()
        Using f = Opened()
            ' Every TypeInto raises KeyUp, and the handler rebuilds its line from the box's text.
            TypeInto(f.TextBox22, "80")
            Assert.Equal("OSD PORT: 80", f.Label75.Text)
            TypeInto(f.TextBox24, "root")
            Assert.Equal("OSD USERNAME: root", f.Label79.Text)
            TypeInto(f.TextBox23, "dream")
            Assert.Equal("OSD PASSWORD: dream", f.Label76.Text)
            TypeInto(f.TextBox25, "3")
            Assert.Equal("ZAP OSD TIME: 3", f.Label81.Text)
            ClickOn(f.CheckBox9)
            Assert.Equal("MINI OSD: yes", f.Label86.Text)
            ClickOn(f.CheckBox10)
            Assert.Equal("DEBUG: yes", f.Label84.Text)
            ClickOn(f.CheckBox8)
            Assert.Equal("SHOW TIMING: yes", f.Label82.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FilePathLines()
        Using f = Opened()
            ' Each path line is the folder, a slash and the fixed file name.
            TypeInto(f.TextBox32, "/var/keys")
            Assert.Equal("AUTOROLL FILE: /var/keys/AutoRoll.Key", f.Label99.Text)
            TypeInto(f.TextBox33, "/var/keys")
            Assert.Equal("SOFTKEY FILE: /var/keys/SoftCam.Key", f.Label101.Text)
            TypeInto(f.TextBox34, "/var/etc")
            Assert.Equal("STATIC CW FILE: /var/etc/constant.cw", f.Label102.Text)
            TypeInto(f.TextBox38, "/var/etc")
            Assert.Equal("PROVIDERINFO FILE: /var/etc/CCcam.providers", f.Label106.Text)
            TypeInto(f.TextBox36, "/var/etc")
            Assert.Equal("CHANNELINFO FILE: /var/etc/CCcam.channelinfo", f.Label108.Text)
            TypeInto(f.TextBox35, "/var/etc")
            Assert.Equal("CCcam.prio: /var/etc/CCcam.prio", f.Label109.Text)
            TypeInto(f.TextBox37, "/tmp")
            Assert.Equal("LOG WARNINGS: /tmp/warnings.txt", f.Label112.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InputFilters_SwallowAKeyOutsideTheirSetAndPassOneInside()
        Using f = Opened()
            ' A digits-only box passes '7' and backspace (8) but swallows 'a'.
            Assert.True(Passes(f.TextBox1, "7"c))
            Assert.False(Passes(f.TextBox1, "a"c))
            Assert.True(Passes(f.TextBox1, ChrW(8)))
            ' A lowercase set passes 'z' but swallows 'Z'.
            Assert.True(Passes(f.TextBox3, "z"c))
            Assert.False(Passes(f.TextBox3, "Z"c))

            ' Mono's MaskedTextBox places a typed character whatever its KeyPress handlers say, so the
            ' hex filter is called as the KeyPress event calls it.
            Dim hex = Function(ch As Char)
                          Dim e As New KeyPressEventArgs(ch)
                          GetType(Einstellung).GetMethod("MaskedTextBox1_KeyPress", BindingFlags.NonPublic Or BindingFlags.Instance) _
                              .Invoke(f, New Object() {f.MaskedTextBox1, e})
                          Return Not e.Handled
                      End Function
            ' The hex filter lets 'f' through and swallows 'g'.
            Assert.True(hex("f"c))
            Assert.False(hex("g"c))
        End Using
    End Sub

    <Fact>
    Public Sub GlobalLimits_EachRowTurnedOffClearsItselfAndTurnsOffTheRowsAfterIt()
        Using f = Opened()
            f.ComboBox15.SelectedItem = "0100"
            f.ComboBox16.SelectedItem = "0500"
            TypeInto(f.TextBox29, "ef")
            ' Index 0 turns the third row off: its text box is disabled and cleared. The earlier
            ' rows stay, with empty text and number fields.
            f.ComboBox17.SelectedIndex = 0
            Assert.False(f.TextBox29.Enabled)
            Assert.Equal("", f.TextBox29.Text)
            Assert.Equal("GLOBAL LIMITS: { 0100::, 0500:: }", f.Label94.Text)

            ' Turning off the second row also disables and blanks the third row's combo.
            f.ComboBox16.SelectedIndex = 0
            Assert.False(f.TextBox28.Enabled)
            Assert.False(f.ComboBox17.Enabled)
            Assert.Equal("", f.ComboBox17.Text)

            TypeInto(f.TextBox27, "ab")
            ' Turning off the first row cascades, leaving the braces empty with two spaces between
            ' them.
            f.ComboBox15.SelectedIndex = 0
            Assert.False(f.TextBox27.Enabled)
            Assert.Equal("", f.TextBox27.Text)
            Assert.False(f.ComboBox16.Enabled)
            Assert.Equal("", f.ComboBox16.Text)
            Assert.Equal("GLOBAL LIMITS: {  }", f.Label94.Text)

            ' A row still set when an earlier one is turned off is left out, not joined as ", ::".
            f.ComboBox15.SelectedItem = "0100"
            f.ComboBox16.SelectedItem = "0500"
            f.ComboBox17.SelectedItem = "0600"
            f.ComboBox16.SelectedIndex = 0
            ' The third row still holds 0600, but once the second row is off it is left out.
            Assert.Equal("GLOBAL LIMITS: { 0100:: }", f.Label94.Text)
            f.ComboBox16.SelectedItem = "0500"
            f.ComboBox15.SelectedIndex = 0
            Assert.Equal("GLOBAL LIMITS: {  }", f.Label94.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReaderLookup_EachComboKeepsItsOwnTable_UnknownTextGivesNoDevice()
        Using f = Opened()
            ' Check_Button's own table maps the SC8in1 slots to /dev/tts/0_N, Frequenz's to /dev/ttySN.
            f.ComboBox14.SelectedItem = "SC8in1_1"
            ' ComboBox14's slot 1 gives /dev/tts/0_0, one less than the slot number. ComboBox1's
            ' own table gives /dev/ttyS0 for the same text.
            Assert.StartsWith("B: /dev/tts/0_0 ", f.Label66.Text)
            f.ComboBox1.SelectedItem = "SC8in1_1"
            Assert.StartsWith("SMARTCARD CLOCK FREQUENCY: /dev/ttyS0 ", f.Label42.Text)

            ' The shared Reader field: an unknown text shows no device, not the one another combo set last.
            f.ComboBox14.Text = "unbekannt"
            ClickOn(f.CheckBox1)
            ' The line shows no device, so two spaces follow "B:" before the value.
            Assert.StartsWith("B:  0", f.Label66.Text)

            ' The routines with the shared lookup show no device for an unknown text.
            f.ComboBox9.Text = "unbekannt"
            TypeInto(f.TextBox12, "5")
            ' With an unknown reader the device is empty, giving two spaces before the typed 5.
            Assert.Equal("SMARTCARD WRITE DELAY:  5", f.Label74.Text)
        End Using
    End Sub
End Class
