' Builds one preview line of a smart-card reader configuration per label, from the form's combos
' and text boxes. Each small method rebuilds one label. The reader choice is turned into a device
' path by the same name-to-path table, which appears twice: in Version, and in Geraet for the
' other lines. Hops builds the limits line from up to three chained rows. Dummy_File reads the
' current text of every preview label, so each builder must have run after its inputs changed, or
' the file keeps stale lines.
Partial Public Class Einstellung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so that Handles clauses can bind to them. They are the inputs
    ''' and preview labels that the methods below read and write.
    ''' </summary>
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set only by Version and read only in the line it builds, so it holds the path from the last
    ''' Version call.
    ''' </summary>
    Private Reader As String
    ''' <summary>
    ''' Each part of the limits line is rewritten on every Hops call. A part is either empty or a
    ''' complete "name:value:value" piece.
    ''' </summary>
    Private downhops1 As String
    Private downhops2 As String
    Private downhops3 As String
    Private SA As Integer
    Private UA As Integer
    Private GA As Integer

    ''' <summary>
    ''' Maps the model name in ComboBox18 to its device path and shows the start-up line. The text
    ''' must match an entry exactly. If nothing matches, Reader is Nothing, which VB joins as an
    ''' empty string.
    ''' </summary>
    Private Sub Version()
        ' This chain repeats the table in Geraet. A path changed in one place must also change in
        ' the other, or the two kinds of line will disagree.
        If ComboBox18.Text = "DBox2 Multicam" Then
            Reader = "/dev/tts/1"
        ElseIf ComboBox18.Text = "DBox2 Cardreader" Then
            Reader = "/dev/tts/0"
        ElseIf ComboBox18.Text = "Dreambox intern Oben" Then
            Reader = "/dev/sci1"
        ElseIf ComboBox18.Text = "Dreambox intern Unten" Then
            Reader = "/dev/sci0"
        ElseIf ComboBox18.Text = "Dreambox Cardreader" Then
            Reader = "/dev/ttyUSB0"
        ElseIf ComboBox18.Text = "SC8in1_1" Then
            Reader = "/dev/ttyS0"
        ElseIf ComboBox18.Text = "SC8in1_2" Then
            Reader = "/dev/ttyS1"
        ElseIf ComboBox18.Text = "SC8in1_3" Then
            Reader = "/dev/ttyS2"
        ElseIf ComboBox18.Text = "SC8in1_4" Then
            Reader = "/dev/ttyS3"
        ElseIf ComboBox18.Text = "SC8in1_5" Then
            Reader = "/dev/ttyS4"
        ElseIf ComboBox18.Text = "SC8in1_6" Then
            Reader = "/dev/ttyS5"
        ElseIf ComboBox18.Text = "SC8in1_7" Then
            Reader = "/dev/ttyS6"
        ElseIf ComboBox18.Text = "SC8in1_8" Then
            Reader = "/dev/ttyS7"
        Else
            Reader = Nothing
        End If
        ' For "SC8in1_3" with TextBox40 "abc", this gives "POSTINIT:  /dev/ttyS2 abc". With no
        ' match, the empty path leaves three spaces before "abc".
        Label116.Text = "POSTINIT:  " + Reader + " " + TextBox40.Text
    End Sub

    ''' <summary>
    ''' Builds the limits line from three rows, each a combo plus two text boxes. Index 0 in a row's
    ''' combo, or a later row's combo blanked here, turns that row off: its part becomes empty and
    ''' its two text boxes are cleared.
    ''' </summary>
    Private Sub Hops()
        ' The first list entry acts as "off". A typed text that matches no entry leaves
        ' SelectedIndex at -1, so that row counts as on.
        If ComboBox15.SelectedIndex = 0 Then
            downhops1 = ""
            TextBox27.Clear()
            TextBox41.Clear()
            ' Turning off the first row also blanks the text of the second and third combos, so the
            ' checks below find those rows off too.
            ComboBox16.Text = ""
            ComboBox17.Text = ""
        Else
            downhops1 = ComboBox15.Text + ":" + TextBox27.Text + ":" + TextBox41.Text
        End If

        ' The row is also off when its text was blanked above. So a later row can only appear when
        ' every earlier row is on, and the line never has a gap or a leading ", ".
        If ComboBox16.SelectedIndex = 0 OrElse ComboBox16.Text = "" Then
            downhops2 = ""
            TextBox28.Clear()
            TextBox42.Clear()
            ' This extends the chain, so turning off the second row also turns off the third.
            ComboBox17.Text = ""
        Else
            downhops2 = ", " + ComboBox16.Text + ":" + TextBox28.Text + ":" + TextBox42.Text
        End If

        If ComboBox17.SelectedIndex = 0 OrElse ComboBox17.Text = "" Then
            downhops3 = ""
            TextBox29.Clear()
            TextBox43.Clear()
        Else
            downhops3 = ", " + ComboBox17.Text + ":" + TextBox29.Text + ":" + TextBox43.Text
        End If

        ' Rows "A"/1/2 and "B"/3/4, with the third row off, give "GLOBAL LIMITS: { A:1:2, B:3:4
        ' }". With every row off, the result is "GLOBAL LIMITS: {  }".
        Label94.Text = "GLOBAL LIMITS: { " + downhops1 + downhops2 + downhops3 + " }"

    End Sub

    ''' <summary>
    ''' Maps a reader combo's model name to its device path with the /dev/ttyS table that Frequenz
    ''' knows. An unknown text gives Nothing, which VB joins as an empty string.
    ''' </summary>
    Private Function Geraet(ByVal Box As ComboBox) As String
        ' The match is on the whole visible text, so a selected item and an identical typed text
        ' give the same path.
        Select Case Box.Text
            Case "DBox2 Multicam" : Return "/dev/tts/1"
            Case "DBox2 Cardreader" : Return "/dev/tts/0"
            Case "Dreambox intern Oben" : Return "/dev/sci1"
            Case "Dreambox intern Unten" : Return "/dev/sci0"
            Case "Dreambox Cardreader" : Return "/dev/ttyUSB0"
            Case "SC8in1_1" : Return "/dev/ttyS0"
            Case "SC8in1_2" : Return "/dev/ttyS1"
            Case "SC8in1_3" : Return "/dev/ttyS2"
            Case "SC8in1_4" : Return "/dev/ttyS3"
            Case "SC8in1_5" : Return "/dev/ttyS4"
            Case "SC8in1_6" : Return "/dev/ttyS5"
            Case "SC8in1_7" : Return "/dev/ttyS6"
            Case "SC8in1_8" : Return "/dev/ttyS7"
        End Select
        ' Reached for an empty combo or any other text. The callers join this value with &, which
        ' treats Nothing as an empty string, so the line keeps its separator spaces around the
        ' gap.
        Return Nothing
    End Function

    Private Sub Balance()
        ' Three reader-and-value pairs in fixed order. For example, "SC8in1_1"/"5", "SC8in1_2"/"7"
        ' and "SC8in1_3"/"9" give "LOADBALANCE: /dev/ttyS0 5 /dev/ttyS1 7 /dev/ttyS2 9".
        Label39.Text = "LOADBALANCE: " & Geraet(ComboBox10) & " " & TextBox13.Text & " " & Geraet(ComboBox11) & " " & _
            TextBox14.Text & " " & Geraet(ComboBox12) & " " & TextBox15.Text
    End Sub

    ''' <summary>
    ''' This method and the five after it share one shape: a fixed keyword, the device path of one
    ''' combo, then one value. Only the label they write and the controls they read differ.
    ''' </summary>
    Private Sub WRITE_DELAY()
        Label74.Text = "SMARTCARD WRITE DELAY: " & Geraet(ComboBox9) & " " & TextBox12.Text
    End Sub

    Private Sub Camdata()
        Label80.Text = "CAMDATA: " & Geraet(ComboBox8) & " " & MaskedTextBox3.Text
    End Sub

    Private Sub Camkey()
        Label121.Text = "CAMKEY: " & Geraet(ComboBox7) & " " & MaskedTextBox2.Text
    End Sub

    Private Sub Pin()
        Label122.Text = "PIN: " & Geraet(ComboBox6) & " " & TextBox11.Text
    End Sub

    Private Sub BOXKEY()
        Label123.Text = "BOXKEY: " & Geraet(ComboBox5) & " " & MaskedTextBox1.Text
    End Sub

    Private Sub Serial_USB()
        ' Unlike the others, the value here comes from a second combo's text, not from a text box.
        Label124.Text = "SERIAL READER: " & Geraet(ComboBox3) & " " & ComboBox4.Text
    End Sub

    Private Sub BEEF()
        ' The eight values come first and the device path comes last, the reverse of the other
        ' lines.
        Label125.Text = "BEEF ID: " & TextBox3.Text & " " & TextBox4.Text & " " & TextBox5.Text & " " & TextBox6.Text & " " & _
            TextBox7.Text & " " & TextBox8.Text & " " & TextBox9.Text & " " & TextBox10.Text & " " & Geraet(ComboBox2)
    End Sub

    ''' <summary>
    ''' Writes one CCcam.cfg line per preview label, in the order of the tabs, to "test.txt" in the
    ''' current directory and copies it to "test.txt.tmp", replacing an earlier pair.
    ''' </summary>
    Private Sub Dummy_File()
        ' WriteAllLines replaces any earlier file and writes one line per label, keeping the
        ' array's order. A label whose text is empty still gives an empty line. The path is
        ' relative, so the file lands in whatever the current directory is at call time.
        System.IO.File.WriteAllLines("test.txt", New String() { _
            Label42.Text, Label74.Text, Label122.Text, Label123.Text, Label121.Text, Label80.Text, _
            Label125.Text, Label124.Text, Label39.Text, Label64.Text, Label116.Text, Label130.Text, _
            Label66.Text, Label41.Text, Label44.Text, Label65.Text, Label87.Text, Label94.Text, _
            Label92.Text, Label129.Text, Label128.Text, Label114.Text, Label96.Text, Label118.Text, _
            Label97.Text, Label68.Text, Label69.Text, Label72.Text, Label119.Text, Label70.Text, _
            Label71.Text, Label73.Text, Label120.Text, Label75.Text, Label79.Text, Label76.Text, _
            Label81.Text, Label86.Text, Label84.Text, Label82.Text, Label99.Text, Label101.Text, _
            Label102.Text, Label106.Text, Label108.Text, Label109.Text, Label112.Text})
        ' The copy runs only after the write has finished. The True argument lets it overwrite an
        ' existing "test.txt.tmp" instead of throwing.
        System.IO.File.Copy("test.txt", "test.txt.tmp", True)
    End Sub
End Class
