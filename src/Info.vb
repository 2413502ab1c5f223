''' <summary>
''' Shows a short description for a code picked from a list: each recognised four-character code
''' string sets Label1 to a provider or system name and Label2 to a slash-separated list of
''' positions such as "(19E/23E)". Codes whose name ends in "CAid" put "Verschlüsselungstyp" in
''' Label2 instead of positions. The only state is what the two labels show, and it is rewritten on
''' each selection. Button1 leaves this form by closing it and showing Form1, so the two forms take
''' turns on screen rather than both staying open.
''' </summary>
Public Class Info

    ''' <summary>
    ''' Runs each time the selection changes, including when it is set from code. The chain is
    ''' tested top to bottom and stops at the first equal literal, so the branches are not in
    ''' numeric order and moving them changes nothing while each literal appears once. For example,
    ''' picking "0B01" fails every test until its own branch and sets "N/Conto TV/RUV" with
    ''' "(13E/1W)". The "0B01" test sits after "0D00", so the order of the chain is not a guide to
    ''' where a code should go.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The item is compared as text, so only an entry spelled exactly like the literal, with the
        ' same four hex digits, matches.
        If ListBox1.SelectedItem = "1702" Then
            ' Each matched branch sets both labels, so the two always come from the same entry
            ' after a match.
            Label1.Text = "Sky Germeny Sat"
            Label2.Text = "(19E/23E)"
        ElseIf ListBox1.SelectedItem = "1722" Then
            Label1.Text = "Sky Germeny Kabel"
            Label2.Text = "(23E)"
        ElseIf ListBox1.SelectedItem = "0100" Then
            ' Codes ending in "00" in this table, such as "0100", "0500", "0600", "0900", "0B00",
            ' "0D00" and "1800", all set the "Verschlüsselungstyp" label rather than a position
            ' list.
            Label1.Text = "Mediaguard CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "4AE1" Then
            Label1.Text = "Platforma HD"
            Label2.Text = "(36E/9E)"
        ElseIf ListBox1.SelectedItem = "0500" Then
            Label1.Text = "Viaccess CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "0602" Then
            ' Several names in Label1 are joined with "/", and Label2 lists positions in the same
            ' slash-joined style, but the two lists are not matched one to one: here four names go
            ' with four positions, while under "0604" a longer list of names goes with eight
            ' entries.
            Label1.Text = "Pehla/ANT1/Pink/Orion"
            Label2.Text = "(13E/16E/53E/80E)"
        ElseIf ListBox1.SelectedItem = "0600" Then
            Label1.Text = "Irdeto CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "0603" Then
            Label1.Text = "JSC Sport+"
            Label2.Text = "(7W)"
        ElseIf ListBox1.SelectedItem = "0604" Then
            Label1.Text = "Nova+Sex+ARY/TVB/ABS/Showtime+ART+JSC/CTI/Bulsatcom/DSTV/TVHOME"
            Label2.Text = "(13E/9E/5W/7W/15W/39E/68E/DVBC)"
        ElseIf ListBox1.SelectedItem = "0606" Then
            Label1.Text = "SexView+Info/RTV21/Teuve"
            Label2.Text = "(13E/1W/43W)"
        ElseIf ListBox1.SelectedItem = "0608" Then
            Label1.Text = "Stream/ZeeTV/RTB"
            Label2.Text = "(75E/13E/22W)"
        ElseIf ListBox1.SelectedItem = "0610" Then
            Label1.Text = "SexView"
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "0614" Then
            ' The leading and trailing spaces in this and similar texts are part of the literal
            ' and are shown as they are, so adjusting the padding means editing each string.
            Label1.Text = " World TV "
            Label2.Text = "(24W & pacific)"
        ElseIf ListBox1.SelectedItem = "0615" Then
            Label1.Text = " SkyLogic "
            Label2.Text = "(33E)"
        ElseIf ListBox1.SelectedItem = "0616" Then
            Label1.Text = "PTV"
            Label2.Text = "(39E)"
        ElseIf ListBox1.SelectedItem = "0618" Then
            Label1.Text = "inXtc/XPlus"
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "0620" Then
            Label1.Text = " La7 Sport "
            Label2.Text = "(12W)"
        ElseIf ListBox1.SelectedItem = "0622" Then
            Label1.Text = "Canal+ NL/Euro1080 "
            Label2.Text = "(19E/23E)"
        ElseIf ListBox1.SelectedItem = "0624" Then
            Label1.Text = "Euro1080 "
            Label2.Text = "(23E/7E)"
        ElseIf ListBox1.SelectedItem = "0626" Then
            Label1.Text = "FreeX TV "
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "0628" Then
            Label1.Text = " Redlight/MCT/SexOnTV "
            Label2.Text = "(13E/9E)"
        ElseIf ListBox1.SelectedItem = "0630" Then
            Label1.Text = "Free-X "
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "0648" Then
            Label1.Text = " Conto TV/ORF "
            Label2.Text = "(13E/19E)"
        ElseIf ListBox1.SelectedItem = "0664" Then
            Label1.Text = " Digiturk HD "
            Label2.Text = "(7E/42E)"
        ElseIf ListBox1.SelectedItem = "0668" Then
            Label1.Text = " Orbit "
            Label2.Text = "(26E/8W)"
        ElseIf ListBox1.SelectedItem = "0900" Then
            Label1.Text = "NDS/Videoguard CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "090F" Then
            Label1.Text = " Viasat "
            Label2.Text = "(5E/75E)"
        ElseIf ListBox1.SelectedItem = "0919" Then
            ' "0919" and "093B" set identical text, as do "090F" and "093E" for the name, so the
            ' labels alone do not tell which of these codes was picked.
            Label1.Text = " SKY Italia "
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "091F" Then
            Label1.Text = " Total TV "
            Label2.Text = "(16E)"
        ElseIf ListBox1.SelectedItem = "0929" Then
            Label1.Text = " boom "
            Label2.Text = "(4W)"
        ElseIf ListBox1.SelectedItem = "092B" Then
            Label1.Text = " D-SMART "
            Label2.Text = "(42E)"
        ElseIf ListBox1.SelectedItem = "092F" Then
            Label1.Text = " Dolce "
            Label2.Text = "(39E)"
        ElseIf ListBox1.SelectedItem = "0931" Then
            Label1.Text = " VisionTV "
            Label2.Text = "(5E)"
        ElseIf ListBox1.SelectedItem = "093B" Then
            Label1.Text = " SKY Italia "
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "093E" Then
            Label1.Text = " Viasat "
            Label2.Text = "(5E)"
        ElseIf ListBox1.SelectedItem = "0961" Then
            Label1.Text = " SKY UK "
            Label2.Text = "(28E)"
        ElseIf ListBox1.SelectedItem = "0963" Then
            Label1.Text = "Sky Digital UK"
            Label2.Text = "(28E)"
        ElseIf ListBox1.SelectedItem = "098E" Then
            Label1.Text = " KabelBW "
            ' "DVBC" stands in the position list where a cable entry appears instead of an orbital
            ' position, and it is mixed with positions under "0604" and "0D07".
            Label2.Text = "(DVBC)"
        ElseIf ListBox1.SelectedItem = "09AF" Then
            Label1.Text = " Tele Columbus "
            Label2.Text = "(9E)"
        ElseIf ListBox1.SelectedItem = "09C4" Then
            Label1.Text = " Sky German "
            Label2.Text = "(19E)"
        ElseIf ListBox1.SelectedItem = "0B00" Then
            Label1.Text = "Conax CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "0D00" Then
            Label1.Text = "Cryptoworks CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "0B01" Then
            Label1.Text = " N/Conto TV/RUV "
            Label2.Text = "(13E/1W)"
        ElseIf ListBox1.SelectedItem = "0BAA" Then
            Label1.Text = "Tring TV"
            Label2.Text = "(16E)"
        ElseIf ListBox1.SelectedItem = "0D01" Then
            Label1.Text = "Czechlink/Telespazio/BTV INPS/JSTV"
            Label2.Text = "(13E)"
        ElseIf ListBox1.SelectedItem = "0D02" Then
            Label1.Text = "UPC Direct"
            Label2.Text = "(19E)"
        ElseIf ListBox1.SelectedItem = "0D03" Then
            Label1.Text = "CS Link Premium/Turner/Sky Link/Xtra Music/Digiturk"
            Label2.Text = "(13E/19E/23E)"
        ElseIf ListBox1.SelectedItem = "0D04" Then
            Label1.Text = " DMC/KabelVision"
            Label2.Text = "(15W)"
        ElseIf ListBox1.SelectedItem = "0D05" Then
            Label1.Text = "ORF/Alpenglühen "
            Label2.Text = "(19E)"
        ElseIf ListBox1.SelectedItem = "0D06" Then
            Label1.Text = "ITV Partner PP "
            Label2.Text = "(16E/39E)"
        ElseIf ListBox1.SelectedItem = "0D07" Then
            Label1.Text = "Antena Hungaria/BFBS "
            Label2.Text = "(7E/DVBC)"
        ElseIf ListBox1.SelectedItem = "0D0F" Then
            Label1.Text = "GITAL Premium "
            Label2.Text = "(23E)"
        ElseIf ListBox1.SelectedItem = "0D22" Then
            Label1.Text = "tividi (Arena Germany) "
            Label2.Text = "(19E)"
        ElseIf ListBox1.SelectedItem = "0D95" Then
            Label1.Text = " ORF "
            Label2.Text = "(19E)"
        ElseIf ListBox1.SelectedItem = "1800" Then
            Label1.Text = "Nagravision CAid"
            Label2.Text = "Verschlüsselungstyp"
        ElseIf ListBox1.SelectedItem = "1801" Then
            ' This is the longest name list; whatever width Label1 has must hold it, since the
            ' text is assigned without trimming or wrapping in code.
            Label1.Text = "DishTV/Bell ExpressVu/Kabel Deutschland/ISH/IESY/KabelBW/TV Globo"
            Label2.Text = "(82W/91W/13E)"
        ElseIf ListBox1.SelectedItem = "1802" Then
            Label1.Text = " DigiTV/CABO"
            Label2.Text = "(1W/30W)"
        ElseIf ListBox1.SelectedItem = "1803" Then
            Label1.Text = "Polsat HD/Mediaset Premium"
            Label2.Text = " (13E/5W)"
        ElseIf ListBox1.SelectedItem = "1804" Then
            Label1.Text = "Mediaset Premium "
            Label2.Text = "(5W)"
        ElseIf ListBox1.SelectedItem = "1810" Then
            Label1.Text = "Digital+ HD"
            Label2.Text = "(30W/19E)"
        ElseIf ListBox1.SelectedItem = "1833" Then
            Label1.Text = " Sky HD Sat"
            Label2.Text = "(19E)"
        ElseIf ListBox1.SelectedItem = "1834" Then
            Label1.Text = "Kabel Deutschland "
            Label2.Text = "(23E/19E)"
        Else
            ' Reached when the selected item equals none of the literals, for example an item
            ' added to the list with no branch of its own; only Label1 is assigned here, and
            ' Label2 is left as it stands.
            Label1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Returns to the other form. Form1 is reached through the Visual Basic default form instance,
    ''' so the existing Form1 object is shown again rather than a new one being created, and
    ''' whatever state it held stays in place.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Form1.Show()
    End Sub

End Class
