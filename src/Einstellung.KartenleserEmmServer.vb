Partial Public Class Einstellung
    Inherits System.Windows.Forms.Form

    Private Sub Check_Button()
        ' Reader is a field shared with Frequenz and the ComboBox13 handler. If the text matches
        ' none of these entries, Reader is cleared, so Label66 never shows another combo's device.
        If ComboBox14.Text = "DBox2 Multicam" Then
            Reader = "/dev/tts/1"
        ElseIf ComboBox14.Text = "DBox2 Cardreader" Then
            Reader = "/dev/tts/0"
        ElseIf ComboBox14.Text = "Dreambox intern Oben" Then
            Reader = "/dev/sci1"
        ElseIf ComboBox14.Text = "Dreambox intern Unten" Then
            Reader = "/dev/sci0"
        ElseIf ComboBox14.Text = "Dreambox Cardreader" Then
            Reader = "/dev/ttyUSB0"
        ElseIf ComboBox14.Text = "SC8in1_1" Then
            ' SC8in1 slots map to /dev/tts/0_0 through /dev/tts/0_7 here, while Frequenz and the
            ' ComboBox13 handler map the same entries to /dev/ttyS0 through /dev/ttyS7. Each combo
            ' keeps its own table, so changing one does not change the others.
            Reader = "/dev/tts/0_0"
        ElseIf ComboBox14.Text = "SC8in1_2" Then
            Reader = "/dev/tts/0_1"
        ElseIf ComboBox14.Text = "SC8in1_3" Then
            Reader = "/dev/tts/0_2"
        ElseIf ComboBox14.Text = "SC8in1_4" Then
            Reader = "/dev/tts/0_3"
        ElseIf ComboBox14.Text = "SC8in1_5" Then
            Reader = "/dev/tts/0_4"
        ElseIf ComboBox14.Text = "SC8in1_6" Then
            Reader = "/dev/tts/0_5"
        ElseIf ComboBox14.Text = "SC8in1_7" Then
            Reader = "/dev/tts/0_6"
        ElseIf ComboBox14.Text = "SC8in1_8" Then
            Reader = "/dev/tts/0_7"
        Else
            Reader = Nothing
        End If

        ' SA, UA and GA take the distinct bit values 1, 2 and 4, so their sum is 0 to 7 and names
        ' exactly one combination. For example, boxes 1 and 3 checked give 1 + 4 = 5.
        If CheckBox1.Checked = True Then
            SA = 1
        Else
            SA = 0
        End If

        If CheckBox2.Checked = True Then
            UA = 2
        Else
            UA = 0
        End If

        If CheckBox3.Checked = True Then
            GA = 4
        Else
            GA = 0
        End If

        ' The sums are evaluated before the string joins, and the leading "0" turns the
        ' single-digit sum into two digits, e.g. all three checked gives "07". A sum above 9 would
        ' break this padding, which the 1/2/4 values rule out.
        Label38.Text = "0" & SA + UA + GA & " Werte werden addiert, um verschiedene EMM zu blocken. z.B. 01 + 02 = 03"
        ' This uses the Reader just computed above, so the device lookup must stay before this
        ' line.
        Label66.Text = "B: " & Reader & " 0" & SA + UA + GA
    End Sub

    Private Sub Frequenz()
        If ComboBox1.Text = "DBox2 Multicam" Then
            Reader = "/dev/tts/1"
        ElseIf ComboBox1.Text = "DBox2 Cardreader" Then
            Reader = "/dev/tts/0"
        ElseIf ComboBox1.Text = "Dreambox intern Oben" Then
            Reader = "/dev/sci1"
        ElseIf ComboBox1.Text = "Dreambox intern Unten" Then
            Reader = "/dev/sci0"
        ElseIf ComboBox1.Text = "Dreambox Cardreader" Then
            Reader = "/dev/ttyUSB0"
        ElseIf ComboBox1.Text = "SC8in1_1" Then
            Reader = "/dev/ttyS0"
        ElseIf ComboBox1.Text = "SC8in1_1" Then
            Reader = "/dev/ttyS0"
        ElseIf ComboBox1.Text = "SC8in1_2" Then
            Reader = "/dev/ttyS1"
        ElseIf ComboBox1.Text = "SC8in1_3" Then
            Reader = "/dev/ttyS2"
        ElseIf ComboBox1.Text = "SC8in1_4" Then
            Reader = "/dev/ttyS3"
        ElseIf ComboBox1.Text = "SC8in1_5" Then
            Reader = "/dev/ttyS4"
        ElseIf ComboBox1.Text = "SC8in1_6" Then
            Reader = "/dev/ttyS5"
        ElseIf ComboBox1.Text = "SC8in1_7" Then
            Reader = "/dev/ttyS6"
        ElseIf ComboBox1.Text = "SC8in1_8" Then
            Reader = "/dev/ttyS7"
        Else
            Reader = Nothing
        End If
        ' TextBox1 accepts only digits and backspace, but the text is appended as it stands. An
        ' empty box leaves the line ending in a bare space.
        Label42.Text = "SMARTCARD CLOCK FREQUENCY: " & Reader & " " & TextBox1.Text
    End Sub

    ''' <summary>
    ''' The window is hidden, not closed, so the same instance with its control values comes back on
    ''' the next Show. Settings are written here as well as on Closed, so both exit paths persist
    ''' them.
    ''' </summary>
    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        My.Settings.Save()
        Me.Hide()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Each preview routine runs once so that every label matches the values loaded into the
    ''' controls before any user input. Frequenz runs after Check_Button, so after loading, the
    ''' shared Reader field holds the ComboBox1 mapping.
    ''' </summary>
    Private Sub Einstellung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Balance()
        WRITE_DELAY()
        Camdata()
        Camkey()
        Pin()
        BOXKEY()
        Serial_USB()
        BEEF()
        Check_Button()
        Frequenz()
    End Sub

    ''' <summary>
    ''' Closing by the window frame ends up here. It repeats the save and the return to Form1 so the
    ''' outcome matches the menu item.
    ''' </summary>
    Private Sub Einstellung_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        My.Settings.Save()
        Me.Hide()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' This is wired to Click rather than CheckedChanged. A CheckBox toggles Checked before raising
    ''' Click, so Check_Button sees the new state. Setting Checked in code does not raise Click, so
    ''' that does not refresh the preview.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Check_Button()
    End Sub

    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Check_Button()
    End Sub

    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Check_Button()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Frequenz()
    End Sub

    ''' <summary>
    ''' Only backspace (8) and ASCII digits pass. Every other typed character, including Enter and
    ''' control chords such as Ctrl+C or Ctrl+V, is swallowed by setting Handled. Delete and arrow
    ''' keys never reach KeyPress and still work.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyPress fires before the character is inserted, so the preview is rebuilt on KeyUp, when
    ''' TextBox1.Text already contains it.
    ''' </summary>
    Private Sub TextBox1_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Frequenz()
    End Sub

    Private Sub CheckBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.Click
        If CheckBox13.Checked = True Then
            Label41.Text = "DISABLE EMM: yes"
        Else : Label41.Text = "DISABLE EMM: no"
        End If
    End Sub

    Private Sub CheckBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.Click
        If CheckBox14.Checked = True Then
            Label44.Text = "EXTRA EMM LEVEL: yes"
        Else : Label44.Text = "EXTRA EMM LEVEL: no"
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles TextBox2.KeyPress with the same digit filter as
    ''' TextBox2_KeyPress, so both run on every key. The KeyUp handler for TextBox2 is the overload
    ''' further down.
    ''' </summary>
    Private Sub TextBox2_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        BEEF()
    End Sub

    Private Sub TextBox3_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyUp
        BEEF()
    End Sub

    ''' <summary>
    ''' This filter lets digits and lowercase a to z through. Uppercase letters and punctuation are
    ''' rejected, so a value needing them cannot be typed here.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox4_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyUp
        BEEF()
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox5_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyUp
        BEEF()
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox6_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyUp
        BEEF()
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox7_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyUp
        BEEF()
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox8_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyUp
        BEEF()
    End Sub

    Private Sub TextBox9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox9_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox9.KeyUp
        BEEF()
    End Sub

    Private Sub TextBox10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox10_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox10.KeyUp
        BEEF()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Serial_USB()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Serial_USB()
    End Sub

    ''' <summary>
    ''' LoadFile resolves "test.txt.tmp" against the current working directory, not the program
    ''' folder. The file has to exist there after Dummy_File, or LoadFile throws before the window
    ''' is shown.
    ''' </summary>
    Private Sub CCcamcfgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCcamcfgToolStripMenuItem.Click
        Dummy_File()
        CCcam_cfg.RichTextBox2.LoadFile("test.txt.tmp", RichTextBoxStreamType.PlainText)
        CCcam_cfg.Show()
    End Sub

    ''' <summary>
    ''' This is a hex filter: it accepts 0 to 9 and lowercase a to f only. Uppercase A to F is
    ''' rejected.
    ''' </summary>
    Private Sub MaskedTextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox1.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("f") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is wired to KeyUp, so BOXKEY runs after every key release in MaskedTextBox1.
    ''' </summary>
    Private Sub MaskedTextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyUp
        BOXKEY()
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        BOXKEY()
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Pin()
    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox11_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox11.KeyUp
        Pin()
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Camkey()
    End Sub

    ''' <summary>
    ''' Unlike the other two masked boxes, this one accepts decimal digits only, not hex letters.
    ''' </summary>
    Private Sub MaskedTextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox2.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is wired to KeyUp, so Camkey refreshes after each key.
    ''' </summary>
    Private Sub MaskedTextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox2.KeyUp
        Camkey()
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        Camdata()
    End Sub

    Private Sub MaskedTextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextBox3.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("f") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is wired to KeyUp, so Camdata refreshes after each key, including rejected ones.
    ''' </summary>
    Private Sub MaskedTextBox3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox3.KeyUp
        Camdata()
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        WRITE_DELAY()
    End Sub

    Private Sub TextBox12_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox12.KeyUp
        WRITE_DELAY()
    End Sub

    Private Sub TextBox12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox13_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox13.KeyUp
        Balance()
    End Sub

    Private Sub TextBox14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox14_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox14.KeyUp
        Balance()
    End Sub

    Private Sub TextBox15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox15_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox15.KeyUp
        Balance()
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        Balance()
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        Balance()
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        Balance()
    End Sub

    ''' <summary>
    ''' This repeats the device lookup with the /dev/ttyS table and writes into the shared Reader
    ''' field. A later call to Check_Button or Frequenz overwrites it.
    ''' </summary>
    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged

        If ComboBox13.Text = "DBox2 Multicam" Then
            Reader = "/dev/tts/1"
        ElseIf ComboBox13.Text = "DBox2 Cardreader" Then
            Reader = "/dev/tts/0"
        ElseIf ComboBox13.Text = "Dreambox intern Oben" Then
            Reader = "/dev/sci1"
        ElseIf ComboBox13.Text = "Dreambox intern Unten" Then
            Reader = "/dev/sci0"
        ElseIf ComboBox13.Text = "Dreambox Cardreader" Then
            Reader = "/dev/ttyUSB0"
        ElseIf ComboBox13.Text = "SC8in1_1" Then
            Reader = "/dev/ttyS0"
        ElseIf ComboBox13.Text = "SC8in1_2" Then
            Reader = "/dev/ttyS1"
        ElseIf ComboBox13.Text = "SC8in1_3" Then
            Reader = "/dev/ttyS2"
        ElseIf ComboBox13.Text = "SC8in1_4" Then
            Reader = "/dev/ttyS3"
        ElseIf ComboBox13.Text = "SC8in1_5" Then
            Reader = "/dev/ttyS4"
        ElseIf ComboBox13.Text = "SC8in1_6" Then
            Reader = "/dev/ttyS5"
        ElseIf ComboBox13.Text = "SC8in1_7" Then
            Reader = "/dev/ttyS6"
        ElseIf ComboBox13.Text = "SC8in1_8" Then
            Reader = "/dev/ttyS7"
        End If
        Label64.Text = "TRY ALL CHIDS: " & Reader
    End Sub

    ''' <summary>
    ''' This is the real KeyUp handler for TextBox2. It shows the text as typed, and an empty box
    ''' yields "EMM THREADS: " with no number.
    ''' </summary>
    Private Sub TextBox2_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        Label65.Text = "EMM THREADS: " & TextBox2.Text
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        Check_Button()
    End Sub

    ''' <summary>
    ''' When CheckBox11 is checked, the preview always reads port 0, whatever TextBox26 holds. For
    ''' example, with "12000" typed and the box checked, it still shows 0.
    ''' </summary>
    Private Sub TextBox26_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox26.KeyUp
        If CheckBox11.Checked = False Then
            Label87.Text = "SERVER LISTEN PORT: " & TextBox26.Text
        Else : Label87.Text = "SERVER LISTEN PORT: 0"
        End If
    End Sub

    Private Sub TextBox26_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This must build the same text as the TextBox26 KeyUp handler, so the preview agrees no
    ''' matter which control changed last.
    ''' </summary>
    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        If CheckBox11.Checked = False Then
            Label87.Text = "SERVER LISTEN PORT: " & TextBox26.Text
        Else : Label87.Text = "SERVER LISTEN PORT: 0"
        End If
    End Sub

    ''' <summary>
    ''' Index 0 on this combo disables its own two text boxes and both later combos. TextBox28,
    ''' TextBox42, TextBox29 and TextBox43 keep whatever Enabled state they had.
    ''' </summary>
    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged

        If ComboBox15.SelectedIndex = 0 Then
            TextBox27.Enabled = False
            TextBox41.Enabled = False
            ComboBox16.Enabled = False
            ComboBox17.Enabled = False
        Else
            TextBox27.Enabled = True
            TextBox41.Enabled = True
            ComboBox16.Enabled = True
        End If
        ' Hops runs on both branches, so the preview is rebuilt even when the selection only
        ' disables fields.
        Hops()
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged

        ' Index 0 here disables this slot's fields and ComboBox17, but TextBox29 and TextBox43
        ' keep their current state.
        If ComboBox16.SelectedIndex = 0 Then
            TextBox28.Enabled = False
            TextBox42.Enabled = False
            ComboBox17.Enabled = False
        Else
            TextBox28.Enabled = True
            TextBox42.Enabled = True
            ComboBox17.Enabled = True
        End If
        Hops()
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged

        ' This is the last combo in the chain, so it only toggles its own two text boxes.
        If ComboBox17.SelectedIndex = 0 Then
            TextBox29.Enabled = False
            TextBox43.Enabled = False
        Else
            TextBox29.Enabled = True
            TextBox43.Enabled = True
        End If
        Hops()
    End Sub

    Private Sub TextBox27_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox27.KeyUp
        Hops()
    End Sub

    ''' <summary>
    ''' TextBox27, 28 and 29 accept digits and lowercase letters. TextBox41, 42 and 43 accept digits
    ''' only.
    ''' </summary>
    Private Sub TextBox27_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox28_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox28.KeyUp
        Hops()
    End Sub

    Private Sub TextBox28_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox29_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox29.KeyUp
        Hops()
    End Sub

    Private Sub TextBox29_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox41_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox41.KeyUp
        Hops()
    End Sub

    Private Sub TextBox41_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox41.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox42_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox42.KeyUp
        Hops()
    End Sub

    Private Sub TextBox42_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox42.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox43_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox43.KeyUp
        Hops()
    End Sub

    Private Sub TextBox43_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox30_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The text is shown as typed. An empty box gives a label with no number after the colon.
    ''' </summary>
    Private Sub TextBox30_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox30.KeyUp
        Label92.Text = "MINIMUM DOWNHOPS: " & TextBox30.Text
    End Sub

    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        If CheckBox4.Checked = True Then
            Label97.Text = "ALLOW TELNETINFO: yes"
        Else : Label97.Text = "ALLOW TELNETINFO: no"
        End If
    End Sub

    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        If CheckBox5.Checked = True Then
            Label119.Text = "ALLOW WEBINFO: yes"
        Else : Label119.Text = "ALLOW WEBINFO: no"
        End If
    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        If CheckBox6.Checked = True Then
            Label120.Text = "SHOW EXTENEDED CLIENT INFO: yes"
        Else : Label120.Text = "SHOW EXTENEDED CLIENT INFO: no"
        End If
    End Sub

    ''' <summary>
    ''' Login fields accept only digits and lowercase a to z. Uppercase letters and symbols cannot
    ''' be typed into the name or password.
    ''' </summary>
    Private Sub TextBox16_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox16_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox16.KeyUp
        Label68.Text = "TELNETINFO USERNAME: " & TextBox16.Text
    End Sub

    Private Sub TextBox17_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The password appears in plain text in the preview label, as it will in the generated line.
    ''' </summary>
    Private Sub TextBox17_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox17.KeyUp
        Label69.Text = "TELNETINFO PASSWORD: " & TextBox17.Text
    End Sub

    Private Sub TextBox18_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub TextBox18_KeyUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox18.KeyUp
        Label70.Text = "WEBINFO USERNAME: " & TextBox18.Text
    End Sub

    Private Sub TextBox19_PressKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        Const BACKSPACE As Short = 8
        Dim keyAscii As Short

        keyAscii = Asc(e.KeyChar)

        If keyAscii <> BACKSPACE Then
            If keyAscii < Asc("0") OrElse keyAscii > Asc("9") Then
                If keyAscii < Asc("a") OrElse keyAscii > Asc("z") Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

End Class
