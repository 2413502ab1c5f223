Partial Public Class Einstellung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the DVB API number as text and is set only by ComboBox19's handler. Until one of its
    ''' four known entries is picked it stays Nothing, and VB's String + treats Nothing as empty, so
    ''' the line would read "DVB API: " with no number.
    ''' </summary>
    Private DVB As String
    ''' <summary>
    ''' The fields are WithEvents so the Handles clauses below can attach. A handler follows
    ''' whichever control the field holds, so putting another control in a field moves its handlers
    ''' with it.
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each KeyUp handler rebuilds its label from the box's whole Text, so the preview is right
    ''' after any key, backspace included. It runs for every released key, Shift and arrows too.
    ''' Text set without a key release leaves the label unchanged.
    ''' </summary>
    Private Sub TextBox19_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox19.KeyUp
        Label71.Text = "WEBINFO PASSWORD: " + TextBox19.Text
    End Sub

    ''' <summary>
    ''' In each KeyPress filter, Asc code 8 (backspace) and 48 to 57 ('0' to '9') land in an empty
    ''' Case and pass. Any other character reaches Case Else, where Handled = True swallows it. So
    ''' this port box takes digits only: '7' passes and 'a' is dropped.
    ''' </summary>
    Private Sub TextBox20_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox20_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox20.KeyUp
        Label72.Text = "TELNETINFO LISTEN PORT: " + TextBox20.Text
    End Sub

    Private Sub TextBox21_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox21.KeyUp
        Label73.Text = "WEBINFO LISTEN PORT: " + TextBox21.Text
    End Sub

    ''' <summary>
    ''' Same digits-only set as TextBox20's filter.
    ''' </summary>
    Private Sub TextBox21_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox25_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox25.KeyUp
        Label81.Text = "ZAP OSD TIME: " + TextBox25.Text
    End Sub

    ''' <summary>
    ''' Digits only, so the time can be typed only as a whole number.
    ''' </summary>
    Private Sub TextBox25_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Adds 97 to 122 ('a' to 'z') to the digits. Capitals (65 to 90) and punctuation are
    ''' swallowed, so "root" can be typed but "Root" cannot.
    ''' </summary>
    Private Sub TextBox24_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox24_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox24.KeyUp
        Label79.Text = "OSD USERNAME: " + TextBox24.Text
    End Sub

    ''' <summary>
    ''' Same lowercase-and-digits set as the username box, so a password with capitals or symbols
    ''' cannot be typed here.
    ''' </summary>
    Private Sub TextBox23_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox23_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox23.KeyUp
        Label76.Text = "OSD PASSWORD: " + TextBox23.Text
    End Sub

    ''' <summary>
    ''' Digits only, as in the other port boxes.
    ''' </summary>
    Private Sub TextBox22_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox22.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox22_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox22.KeyUp
        Label75.Text = "OSD PORT: " + TextBox22.Text
    End Sub

    ''' <summary>
    ''' Click is raised after the box has toggled itself, so Checked already holds the new state:
    ''' clicking an unchecked box shows yes. Setting Checked in code raises no Click, and the label
    ''' keeps its old text.
    ''' </summary>
    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        If CheckBox9.Checked = True Then
            Label86.Text = "MINI OSD: yes"
        Else
            Label86.Text = "MINI OSD: no"
        End If
    End Sub

    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        If CheckBox10.Checked = True Then
            Label84.Text = "DEBUG: yes"
        Else
            Label84.Text = "DEBUG: no"
        End If
    End Sub

    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        If CheckBox8.Checked = True Then
            Label82.Text = "SHOW TIMING: yes"
        Else
            Label82.Text = "SHOW TIMING: no"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle-then-read pattern as the other check boxes.
    ''' </summary>
    Private Sub CheckBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.Click
        If CheckBox12.Checked = True Then
            Label96.Text = "NEWCAMD CONF: yes"
        Else
            Label96.Text = "NEWCAMD CONF: no"
        End If
    End Sub

    ''' <summary>
    ''' Path boxes pass backspace, digits and lowercase letters, plus 47 ('/') and 46 ('.') through
    ''' their own empty Cases. Capitals, '-', '_' and spaces are swallowed.
    ''' </summary>
    Private Sub TextBox32_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox32.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' The typed folder is followed by '/' and a fixed file name: "/var/keys" gives "AUTOROLL FILE:
    ''' /var/keys/AutoRoll.Key". A trailing slash is kept, so "/var/keys/" yields a double slash,
    ''' and an empty box gives "/AutoRoll.Key".
    ''' </summary>
    Private Sub TextBox32_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox32.KeyUp
        Label99.Text = "AUTOROLL FILE: " + TextBox32.Text + "/" + "AutoRoll.Key"
    End Sub

    Private Sub TextBox33_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox33_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox33.KeyUp
        ' Built like the AutoRoll line, with SoftCam.Key as the file name.
        Label101.Text = "SOFTKEY FILE: " + TextBox33.Text + "/" + "SoftCam.Key"
    End Sub

    Private Sub TextBox34_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox34_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox34.KeyUp
        ' Same folder-plus-file pattern; "/var/etc" gives "/var/etc/constant.cw".
        Label102.Text = "STATIC CW FILE: " + TextBox34.Text + "/" + "constant.cw"
    End Sub

    Private Sub TextBox38_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox38.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox38_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox38.KeyUp
        Label106.Text = "PROVIDERINFO FILE: " + TextBox38.Text + "/" + "CCcam.providers"
    End Sub

    Private Sub TextBox36_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox36_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox36.KeyUp
        Label108.Text = "CHANNELINFO FILE: " + TextBox36.Text + "/" + "CCcam.channelinfo"
    End Sub

    Private Sub TextBox35_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox35_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox35.KeyUp
        ' The caption is the same text as the appended file name, so "/var/etc" shows that name
        ' and a colon, then "/var/etc/" and the name again.
        Label109.Text = "CCcam.prio: " + TextBox35.Text + "/" + "CCcam.prio"
    End Sub

    Private Sub TextBox37_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case 47
            Case 46
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox37_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox37.KeyUp
        ' "/tmp" gives "LOG WARNINGS: /tmp/warnings.txt".
        Label112.Text = "LOG WARNINGS: " + TextBox37.Text + "/" + "warnings.txt"
    End Sub

    ''' <summary>
    ''' Text is read with the mask's literals included, as the tests expect: typing 2011 shows
    ''' "MINIMUM CLIENT VERSION: 2.0.11".
    ''' </summary>
    Private Sub MaskedTextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox4.KeyUp
        Label114.Text = "MINIMUM CLIENT VERSION: " + MaskedTextBox4.Text
    End Sub

    ''' <summary>
    ''' Picking a reader does no work here itself. It hands off to Version, the same call
    ''' TextBox40's KeyUp makes, so changing either the combo or the box refreshes through one
    ''' routine.
    ''' </summary>
    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        Version()
    End Sub

    ''' <summary>
    ''' Backspace, digits, '/' (47) and lowercase letters pass. Putting the letters in a separate
    ''' empty Case has the same effect as listing them with the rest.
    ''' </summary>
    Private Sub TextBox40_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox40.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 47
            Case 97 To 122
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox40_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox40.KeyUp
        Version()
    End Sub

    ''' <summary>
    ''' Maps the four known entries to "-1", "1", "2" and "3": "keine DVB" shows "DVB API: -1". Any
    ''' other text leaves DVB as it was, so the label repeats the last mapped value.
    ''' </summary>
    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        If ComboBox19.Text = "keine DVB" Then
            DVB = "-1"
        ElseIf ComboBox19.Text = "DVB API 1" Then
            DVB = "1"
        ElseIf ComboBox19.Text = "DVB API 2" Then
            DVB = "2"
        ElseIf ComboBox19.Text = "DVB API 3" Then
            DVB = "3"
        End If
        Label118.Text = "DVB API: " + DVB
    End Sub

    Private Sub TextBox31_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox31.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox31_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox31.KeyUp
        Label129.Text = "IGNORE NODE: " + TextBox31.Text
    End Sub

    Private Sub TextBox39_PressKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox39.KeyPress
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57, 97 To 122
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox39_KeyUP(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox39.KeyUp
        Label128.Text = "IGNORE NODE: " + TextBox39.Text
    End Sub

    ''' <summary>
    ''' Maps the five entries by exact text to "0" to "4": "ignoriertSECA2" gives "SECA HANDLER: 3".
    ''' Text matching none of them leaves Reader holding whatever it already had, and the label
    ''' shows that.
    ''' </summary>
    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        If ComboBox20.Text = "abgeschaltet" Then
            Reader = "0"
        ElseIf ComboBox20.Text = "bevorzugt SECA3 vor SECA2" Then
            Reader = "1"
        ElseIf ComboBox20.Text = "bevorzugt SECA2 vor SECA3" Then
            Reader = "2"
        ElseIf ComboBox20.Text = "ignoriertSECA2" Then
            Reader = "3"
        ElseIf ComboBox20.Text = "ignoriertSECA3" Then
            Reader = "4"
        End If
        Label130.Text = "SECA HANDLER: " + Reader
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with an address hands it to the system's default handler; this window
        ' stays open.
        System.Diagnostics.Process.Start("http://www.zebradem.com/38426-neue-cccam-versionen-und-das-problem-mit-dem-uploadtraffic")
    End Sub

End Class
