Imports System.IO

''' <summary>
''' Fields of the dog record come from the dog's section in the client file, and the text boxes come
''' from the dog's .htf file split at its ##n## markers.
''' </summary>
Public Class KarteiTests
    Inherits Programmtest

    Private ReadOnly ini As String = Path.Combine(Ordner, "Kunden", "Huber,Eva.ini")
    ''' <summary>
    ''' Eleven distinct texts fill markers 1 to 11 so each can be matched to its box; marker 12
    ''' stays empty.
    ''' </summary>
    Private ReadOnly abschnitte() As String = Enumerable.Range(1, 11).Select(Function(i) "Abschnitt " & i).ToArray()

    Private Function Kartei(ParamArray hund() As String) As Form1
        Return Huber_mit_Bello(abschnitte, {"[Bello]", "Name=Bello", "anm_seit=01.12.2026", "Sitzungen=0", "Foto=no"}.Concat(hund).ToArray())
    End Function

    Private Shared Function Abschnittstexte(ByVal f As Form1) As String()
        ' The boxes are listed in the order of sections 1 to 11, so index 9 holds section 10.
        Return {f.RichTextBox4, f.RichTextBox5, f.RichTextBox6, f.RichTextBox7, f.RichTextBox8, f.RichTextBox10, f.RichTextBox11, f.RichTextBox12, f.RichTextBox13, f.RichTextBox14, f.RichTextBox15}.Select(Function(r) r.Text).ToArray()
    End Function

    <Fact>
    Public Sub Kartei_öffnen_zeigt_Felder_und_Abschnitte()
        Dim f As Form1 = Kartei("rasse=Dackel", "gra1text=Hüfte", "kastriert=1", "sex=8", "lbedingung=10", "arzt=Dr. Roth")

        f.Button5.PerformClick()

        Assert.True(f.GroupBox2.Visible)
        Assert.Equal("Bello von Eva Huber", f.Label79.Text)
        Assert.Equal(New String() {"Bello", "Dackel", "Hüfte", "Dr. Roth", "-"}, {f.Label5.Text, f.TextBox20.Text, f.TextBox13.Text, f.TextBox31.Text, f.TextBox14.Text})
        ' Stored numbers pick controls: kastriert=1 ticks CheckBox8, sex=8 checks RadioButton8 and
        ' lbedingung=10 checks RadioButton10.
        Assert.True(f.CheckBox8.Checked And f.RadioButton8.Checked And f.RadioButton10.Checked)
        Dim gelesen() As String = Abschnittstexte(f)
        ' Opening adds a call line to section 10, so that box is checked for its prefix and then
        ' set back before the whole array is compared.
        Assert.StartsWith("Abschnitt 10" & vbLf & vbLf & "Aufruf am : ", gelesen(9).Replace(vbCr, vbLf))
        gelesen(9) = "Abschnitt 10"
        Assert.Equal(abschnitte, gelesen)
    End Sub

    <Fact>
    Public Sub Kartei_über_das_Bild_erst_mit_Kunde_und_Hund()
        Kunde("Huber", "Eva", "[Bello]", "Name=Bello")
        Hundekartei("Huber,Eva,Bello")
        Dim f As Form1 = Starten()

        ' With no client and dog chosen, clicking the record picture shows one message and the
        ' record view stays hidden.
        Assert.Equal(1, Beantworten(DialogResult.OK, Sub() Auslösen(f.PictureBox3, "OnClick")))
        Assert.False(f.GroupBox2.Visible)

        Wählen(f, "Huber,Eva")
        f.Button5.PerformClick()
        Auslösen(f.PictureBox2, "OnClick")
        Assert.True(f.GroupBox1.Visible And Not f.GroupBox2.Visible)
        Auslösen(f.PictureBox3, "OnClick")
        Assert.True(f.GroupBox2.Visible And Not f.GroupBox1.Visible)
    End Sub

    Private Shared Function Farbe(ByVal f As Form1, ByVal x As Integer, ByVal y As Integer) As Color
        ' DoEvents lets the form paint first, since the colour is copied from the screen and not
        ' from the control's image.
        Application.DoEvents()
        Using bild As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(bild)
                g.CopyFromScreen(f.PictureBox7.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
            End Using
            Return bild.GetPixel(0, 0)
        End Using
    End Function

    Private Shared Sub Markieren(ByVal f As Form1, ByVal nummer As RadioButton, ByVal x As Integer, ByVal y As Integer)
        nummer.Checked = True
        ' The raised click carries no coordinates, so the real cursor is moved to the spot; the
        ' checked radio button picks which numbered mark is placed.
        Cursor.Position = f.PictureBox7.PointToScreen(New Point(x, y))
        Application.DoEvents()
        Auslösen(f.PictureBox7, "OnClick")
    End Sub

    Private Function Markiert(ByVal f As Form1, ByVal nummer As Integer) As Boolean
        Dim x As Integer = IniFile.ReadValue(ini, "Bello", "gra" & nummer & "posx", "-")
        Dim y As Integer = IniFile.ReadValue(ini, "Bello", "gra" & nummer & "posy", "-")
        ' A mark counts as drawn when the screen pixel at a fixed offset from its stored position
        ' is pure red.
        Return Farbe(f, x + 11, y + 1).ToArgb() = Color.Red.ToArgb()
    End Function

    <Fact>
    Public Sub Markierungen_setzen_und_löschen()
        Dim f As Form1 = Kartei()
        f.Button5.PerformClick()

        Markieren(f, f.RadioButton1, 100, 60)
        Markieren(f, f.RadioButton2, 200, 120)

        Assert.Equal(New String() {"true", "true"}, {IniFile.ReadValue(ini, "Bello", "gra1", "-"), IniFile.ReadValue(ini, "Bello", "gra2", "-")})
        Assert.True(Markiert(f, 1) And Markiert(f, 2))

        ' With RadioButton2 still checked, Button10 clears mark 2 only: its flag becomes false
        ' while mark 1 still shows.
        f.Button10.PerformClick()

        Assert.Equal("false", IniFile.ReadValue(ini, "Bello", "gra2", "-"))
        Assert.True(Markiert(f, 1))
        Assert.False(Markiert(f, 2))
    End Sub

    <Fact>
    Public Sub Kartei_speichern_und_wieder_öffnen()
        Dim f As Form1 = Kartei()
        f.Button5.PerformClick()
        f.TextBox20.Text = "Pudel"
        f.TextBox13.Text = "Knie"
        f.CheckBox8.Checked = True
        f.RadioButton7.Checked = True
        Dim neu() As String = abschnitte.Select(Function(a) a & " neu").ToArray()
        ' Section 2 gets a line break and sections 3 and 4 are emptied, to see that both survive
        ' saving and reopening.
        neu(1) = "Zeile eins" & vbLf & "Hüfte steif"
        neu(2) = ""
        neu(3) = ""
        Dim felder() As RichTextBox = {f.RichTextBox4, f.RichTextBox5, f.RichTextBox6, f.RichTextBox7, f.RichTextBox8, f.RichTextBox10, f.RichTextBox11, f.RichTextBox12, f.RichTextBox13, f.RichTextBox14, f.RichTextBox15}
        For i As Integer = 0 To 10
            felder(i).Text = neu(i)
        Next
        f.CheckBox4.Checked = True

        f.Button15.PerformClick()

        ' Checking CheckBox4 raised the session count from 0 to 1, RadioButton7 was saved as sex=7
        ' and CheckBox8 as kastriert=1.
        Assert.Equal(New String() {"Pudel", "Knie", "1", "7", "1"}, {"rasse", "gra1text", "kastriert", "sex", "Sitzungen"}.Select(Function(k) IniFile.ReadValue(ini, "Bello", k, "-")).ToArray())
        Assert.True(f.GroupBox1.Visible And Not f.GroupBox2.Visible)
        f.TextBox20.Text = ""
        f.Button5.PerformClick()
        Assert.Equal("Pudel", f.TextBox20.Text)
        Dim gelesen() As String = Abschnittstexte(f)
        ' Reopening adds the call line again, so section 10 is compared by prefix only.
        Assert.StartsWith(neu(9), gelesen(9))
        gelesen(9) = neu(9)
        Assert.Equal(neu, gelesen)
    End Sub

    <Fact>
    Public Sub Ungespeicherte_Kartei_fragt_beim_Wechsel()
        Dim f As Form1 = Kartei()
        f.Button5.PerformClick()
        f.RichTextBox4.Text = "geändert"

        Auslösen(f.PictureBox2, "OnClick")
        ' After an unsaved edit, reopening asks once; No drops the edit and the file's text comes
        ' back.
        Assert.Equal(1, Beantworten(DialogResult.No, AddressOf f.Button5.PerformClick))
        Assert.Equal("Abschnitt 1", f.RichTextBox4.Text)
        f.RichTextBox4.Text = "geändert"
        Auslösen(f.PictureBox2, "OnClick")
        ' Loading the client with Button3 asks once as well; Yes saves, so the next opening asks
        ' nothing and shows the edit.
        Assert.Equal(1, Beantworten(DialogResult.Yes, AddressOf f.Button3.PerformClick))
        Assert.Equal(0, Beantworten(DialogResult.Yes, AddressOf f.Button5.PerformClick))
        Assert.Equal("geändert", f.RichTextBox4.Text)
    End Sub
End Class
