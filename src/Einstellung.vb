Partial Public Class Einstellung
    Inherits System.Windows.Forms.Form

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

    Private Reader As String
    Private downhops1 As String
    Private downhops2 As String
    Private downhops3 As String

    ''' <summary>
    ''' Maps the model name in ComboBox18 to its device path and shows the start-up line. The text
    ''' must match an entry exactly. If nothing matches, Reader keeps its earlier path. Before any
    ''' match it is Nothing, which VB joins as an empty string.
    ''' </summary>
    Private Sub Version()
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

        End If
        ' Example: "SC8in1_3" with TextBox40 set to "abc" gives "POSTINIT:  /dev/ttyS2 abc", with
        ' two spaces after the colon.
        Label116.Text = "POSTINIT:  " + Reader + " " + TextBox40.Text
    End Sub

    ''' <summary>
    ''' Builds the limits line from three rows, each a combo plus two text boxes. Index 0 in a row's
    ''' combo turns that row off: its part becomes empty and its two text boxes are cleared.
    ''' </summary>
    Private Sub Hops()
        If ComboBox15.SelectedIndex = 0 Then
            downhops1 = ""
            TextBox27.Clear()
            TextBox41.Clear()
            ' Turning off the first row also blanks the text of the second and third combos before
            ' they are checked below.
            ComboBox16.Text = ""
            ComboBox17.Text = ""
        Else
            downhops1 = ComboBox15.Text + ":" + TextBox27.Text + ":" + TextBox41.Text
        End If

        If ComboBox16.SelectedIndex = 0 Then
            downhops2 = ""
            TextBox28.Clear()
            TextBox42.Clear()
            ComboBox17.Text = ""
        Else
            ' Rows two and three carry a leading ", " so that the rows that are set join into a
            ' comma list.
            downhops2 = ", " + ComboBox16.Text + ":" + TextBox28.Text + ":" + TextBox42.Text
        End If

        If ComboBox17.SelectedIndex = 0 Then
            downhops3 = ""
            TextBox29.Clear()
            TextBox43.Clear()
        Else
            downhops3 = ", " + ComboBox17.Text + ":" + TextBox29.Text + ":" + TextBox43.Text
        End If

        ' Example: rows "A", "1", "2" and "B", "3", "4", with row three off, give "GLOBAL LIMITS:
        ' { A:1:2, B:3:4 }".
        Label94.Text = "GLOBAL LIMITS: { " + downhops1 + downhops2 + downhops3 + " }"

    End Sub
End Class
