Imports System.IO
Imports Ionic.Zip

''' <summary>
''' Each test starts through Programmtest with empty data folders and no stored settings, so the
''' defaults checked here are those of a first start.
''' </summary>
Public Class EinstellungenTests
    Inherits Programmtest

    <Fact>
    Public Sub Programmeinstellungen_gelten_beim_nächsten_Start()
        Dim f As Form1 = Starten()
        ' Clicking Label24 opens the settings form as its default instance, which is why it is
        ' read back through My.MyProject.Forms.Form2 and not returned by a call.
        Auslösen(f.Label24, "OnClick")
        Dim einstellungen As Form2 = Global.SelmeLin.My.MyProject.Forms.Form2
        Assert.Equal("freies Feld 1", einstellungen.TextBox1.Text)
        Assert.StartsWith("Demoversion", einstellungen.Label22.Text)
        einstellungen.TextBox1.Text = "Chipnummer"
        einstellungen.TextBox4.Text = "Zubehör"
        ' 6,8 is twice the default scale of 3,4 used in LaufbandTests, so after the restart a
        ' reading of 100 should show 6,8 / 200 * 100 = 3,4 km/h.
        einstellungen.TextBox9.Text = "6,8"
        einstellungen.CheckBox1.Checked = False

        einstellungen.Button1.PerformClick()

        ' The cleared CheckBox1 is written to the VB settings store under pt4, rechnung, datum as
        ' the text "false".
        Assert.Equal("false", GetSetting("pt4", "rechnung", "datum"))
        ' Dropping the default instance makes Starten build a new Form1, so what follows shows
        ' only what a fresh start reads from the saved settings.
        Global.SelmeLin.My.MyProject.Forms.Form1 = Nothing
        f = Starten()
        Assert.Equal("Chipnummer", f.Label21.Text)
        Assert.Equal("Zubehör", f.CheckBox3.Text)
        Analogwert(100)
        Auslösen(f.Timer1, "OnTick")
        Assert.Equal("3,4 km/h", f.Label81.Text)
    End Sub

    Private Function Produkt() As Form3
        Dim f As Form1 = Huber_mit_Bello({}, "[Bello]", "Name=Bello")
        f.Button5.PerformClick()
        f.ListBox2.SelectedItem = "Gelenköl"
        f.Button23.PerformClick()
        Return Global.SelmeLin.My.MyProject.Forms.Form3
    End Function

    <Fact>
    Public Sub Produkt_anzeigen_und_als_neues_speichern()
        Dim anzeige As Form3 = Produkt()
        Assert.Equal(New String() {"Gelenköl", "1", "Gelenköl 100 ml", "12,50", "0"}, {anzeige.TextBox1.Text, anzeige.TextBox2.Text, anzeige.TextBox3.Text, anzeige.TextBox4.Text, anzeige.TextBox5.Text})
        anzeige.TextBox1.Text = "Hundeshampoo"
        anzeige.TextBox3.Text = "Hundeshampoo 250 ml"
        anzeige.TextBox4.Text = "8,90"

        ' Saving under a changed name adds a product and does not rename one: Gelenköl stays, the
        ' new name is appended at the end of ListBox2, and its price goes into the file in
        ' f.datensatz.
        anzeige.Button1.PerformClick()

        Dim f As Form1 = Global.SelmeLin.My.MyProject.Forms.Form1
        Assert.Equal(New Object() {"Physiotherapie", "Unterwasserlaufband", "Gelenköl", "Anfahrt", "Hundeshampoo"}, f.ListBox2.Items.Cast(Of Object).ToArray())
        Assert.Equal("8,90", IniFile.ReadValue(f.datensatz, "Hundeshampoo", "preis", "-"))
        f.ListBox2.SelectedItem = "Hundeshampoo"
        f.Button20.PerformClick()
        Assert.Contains("Hundeshampoo 250 ml 1 x", f.RichTextBox14.Text)
    End Sub

    <Fact>
    Public Sub Produkt_ohne_Namen_wird_nicht_gespeichert()
        Dim anzeige As Form3 = Produkt()
        ' Dispose writes this file back after every test, so product tests may change it freely.
        Dim datei As String = Path.Combine(Ordner, "Produkte", "standart.pt4")
        Dim vorher As String = File.ReadAllText(datei)
        anzeige.TextBox1.Text = ""

        anzeige.Button1.PerformClick()

        Assert.Equal(vorher, File.ReadAllText(datei))
        Assert.True(anzeige.Visible)
    End Sub

    <Fact>
    Public Sub Datensicherung_enthält_die_Datenordner()
        Kunde("Müller", "Anna", "[Bello]", "Name=Bello")
        Hundekartei("Müller,Anna,Bello")
        Dim f As Form1 = Starten()
        Auslösen(f.Label104, "OnClick")
        Dim sicherung As String = Path.Combine(Ordner, "sicherung.zip")

        ' sichern is called directly with a path, so Button1's SaveFileDialog never opens.
        Global.SelmeLin.My.MyProject.Forms.Form4.sichern(sicherung)

        Using zip As ZipFile = ZipFile.Read(sicherung)
            Dim namen = zip.EntryFileNames
            ' AddDirectory stores each file under its folder's name, which gives entry names
            ' joined with a forward slash.
            For Each erwartet As String In {"Kunden/Müller,Anna.ini", "rtf/Müller,Anna.ktf", "Hundertf/Müller,Anna,Bello.htf", "Produkte/standart.pt4"}
                Assert.Contains(erwartet, namen)
            Next
            Dim kopie As New MemoryStream()
            zip("Kunden/Müller,Anna.ini").Extract(kopie)
            Assert.Equal(File.ReadAllBytes(Path.Combine(Ordner, "Kunden", "Müller,Anna.ini")), kopie.ToArray())
        End Using
    End Sub
End Class
