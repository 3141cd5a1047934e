Imports System.IO

''' <summary>
''' A client is a Name,Vorname.ini file in Kunden with a [Kunde] section and one section per dog,
''' plus a notes file in rtf and a folder in Kundendaten.
''' </summary>
Public Class KundenTests
    Inherits Programmtest

    <Fact>
    Public Sub Neuer_Kunde_bekommt_Datei_Notizen_und_Datenordner()
        Dim f As Form1 = Starten()
        f.TextBox1.Text = "Müller"
        f.TextBox2.Text = "Anna"

        ' Button1 creates all three parts at once: the INI with name and first name, a .ktf notes
        ' file, and the Name_Vorname folder holding exist.pt.
        f.Button1.PerformClick()

        Dim ini As String = Path.Combine(Ordner, "Kunden", "Müller,Anna.ini")
        Assert.Equal("Müller", IniFile.ReadValue(ini, "Kunde", "Name", "-"))
        Assert.Equal("Anna", IniFile.ReadValue(ini, "Kunde", "Vorname", "-"))
        Assert.True(File.Exists(Path.Combine(Ordner, "rtf", "Müller,Anna.ktf")))
        Assert.True(File.Exists(Path.Combine(Ordner, "Kundendaten", "Müller_Anna", "exist.pt")))
        Assert.Equal(New Object() {"Müller,Anna"}, f.ListBox1.Items.Cast(Of Object).ToArray())
        Assert.Equal("", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Demoversion_nimmt_keinen_dritten_Kunden_an()
        Kunde("Huber", "Eva")
        Kunde("Maier", "Bob")
        Dim f As Form1 = Starten()
        f.TextBox1.Text = "Zeller"
        f.TextBox2.Text = "Max"

        ' With two clients on file, the demo version refuses a third with one message and writes
        ' no file.
        Assert.Equal(1, Beantworten(DialogResult.OK, AddressOf f.Button1.PerformClick))

        Assert.False(File.Exists(Path.Combine(Ordner, "Kunden", "Zeller,Max.ini")))
        Assert.Equal(2, f.ListBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub Filter_behält_Kunden_deren_Name_so_beginnt()
        Kunde("Müller", "Anna")
        Kunde("Maier", "Bob")
        Dim f As Form1 = Starten()
        ' The filter compares from the start of the name without regard to case, so lower-case mü
        ' keeps only the client whose name begins with Mü.
        f.TextBox3.Text = "mü"

        f.Button2.PerformClick()

        Assert.Equal(New Object() {"Müller,Anna"}, f.ListBox1.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub Kunde_laden_zeigt_Daten_Hunde_und_Rechnungen()
        ' The [Kunde] keys fill the form's boxes, and the two dog sections after them fill the dog
        ' list in file order.
        Kunde("Huber", "Eva", "Anrede=Frau", "Strasse=Hauptstr. 1", "Ort=12345 Lübeck", "Tel1=0451 1", "Tel2=0170 2", "email=eva@example.org", "frei1=a", "frei2=b", "frei3=c", "[Bello]", "Name=Bello", "Rasse=Dackel", "[Rex]", "Name=Rex", "Rasse=Boxer")
        File.WriteAllText(Path.Combine(Ordner, "rtf", "Huber,Eva.ktf"), "{\rtf1\ansi Termin am Montag\par }")
        ' A workbook placed in the client's Kundendaten folder must appear in ListBox3 under its
        ' plain file name.
        File.Copy(Path.Combine(Ordner, "rechnung.xls"), Path.Combine(Ordner, "Kundendaten", "Huber_Eva", "100_01.12.2026.xls"))
        Dim f As Form1 = Starten()

        Wählen(f, "Huber,Eva")

        Assert.Equal("Huber", f.Label19.Text)
        Assert.Equal("Eva", f.Label20.Text)
        Assert.Equal("Frau", f.ComboBox2.SelectedItem)
        ' The array's order pairs each value with its box, e.g. Tel2 goes to TextBox7 and frei1 to
        ' TextBox5.
        Assert.Equal(New String() {"Hauptstr. 1", "12345 Lübeck", "0451 1", "0170 2", "eva@example.org", "a", "b", "c"}, {f.TextBox8.Text, f.TextBox9.Text, f.TextBox10.Text, f.TextBox7.Text, f.TextBox11.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox12.Text})
        Assert.Equal("Termin am Montag", f.RichTextBox1.Text.Trim())
        Assert.Equal(New Object() {"Bello", "Rex"}, f.ComboBox1.Items.Cast(Of Object).ToArray())
        ' After loading, Label30 shows Boxer, the breed from the second dog section.
        Assert.Equal("Boxer", f.Label30.Text)
        Assert.Equal(New Object() {"100_01.12.2026.xls"}, f.ListBox3.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub Kundendaten_und_Notizen_speichern()
        Kunde("Huber", "Eva")
        Dim f As Form1 = Starten()
        Wählen(f, "Huber,Eva")
        f.ComboBox2.SelectedItem = "Herr"
        f.TextBox8.Text = "Neue Str. 5"
        f.TextBox11.Text = "neu@example.org"
        f.RichTextBox1.Text = "Zeile A" & vbLf & "Grüße "
        f.DateTimePicker1.Value = New Date(2026, 12, 24)

        ' Together the two buttons write Anrede, Strasse and email back under [Kunde] and add the
        ' picker's date, in short form, after the trailing space of the notes.
        f.Button14.PerformClick()
        f.Button8.PerformClick()

        Dim ini As String = Path.Combine(Ordner, "Kunden", "Huber,Eva.ini")
        Assert.Equal("Herr", IniFile.ReadValue(ini, "Kunde", "Anrede", "-"))
        Assert.Equal("Neue Str. 5", IniFile.ReadValue(ini, "Kunde", "Strasse", "-"))
        Assert.Equal("neu@example.org", IniFile.ReadValue(ini, "Kunde", "email", "-"))
        Assert.Equal("Zeile A" & vbLf & "Grüße 24.12.2026", f.RichTextBox1.Text.Trim())
    End Sub

    <Fact>
    Public Sub Kunde_löschen_entfernt_nur_seine_Dateien()
        Kunde("Huber", "Eva", "[Bello]", "Name=Bello")
        ' The second client's first name starts with the first one's, so deleting must match whole
        ' names and not prefixes.
        Kunde("Huber", "Evan", "[Rex]", "Name=Rex")
        File.WriteAllText(Path.Combine(Ordner, "Hundertf", "Huber,Eva,Bello.htf"), "")
        File.WriteAllText(Path.Combine(Ordner, "Hundertf", "Huber,Evan,Rex.htf"), "")
        File.WriteAllText(Path.Combine(Ordner, "Kundendaten", "Huber_Eva", "1_01.12.2026.xls"), "")
        Dim f As Form1 = Starten()
        f.ListBox1.SelectedItem = "Huber,Eva"

        ' Deleting asks for one confirmation, then removes the client's INI, notes, dog records
        ' and Kundendaten folder.
        Assert.Equal(1, Beantworten(DialogResult.OK, AddressOf f.Button6.PerformClick))

        Assert.Equal(New String() {"Huber,Evan.ini"}, Directory.GetFiles(Path.Combine(Ordner, "Kunden")).Select(AddressOf Path.GetFileName).ToArray())
        Assert.Equal(New String() {"Huber,Evan.ktf"}, Directory.GetFiles(Path.Combine(Ordner, "rtf")).Select(AddressOf Path.GetFileName).ToArray())
        Assert.Equal(New String() {"Huber,Evan,Rex.htf"}, Directory.GetFiles(Path.Combine(Ordner, "Hundertf")).Select(AddressOf Path.GetFileName).ToArray())
        Assert.False(Directory.Exists(Path.Combine(Ordner, "Kundendaten", "Huber_Eva")))
        Assert.Equal(New Object() {"Huber,Evan"}, f.ListBox1.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub Neuer_Hund_wird_angelegt_und_gewählt()
        Kunde("Huber", "Eva", "[Bello]", "Name=Bello", "Rasse=Dackel")
        Dim f As Form1 = Starten()
        Wählen(f, "Huber,Eva")
        f.TextBox4.Text = "Rex"

        ' Button4 appends a section for the new dog after the existing ones and copies neu.htf as
        ' its record file.
        f.Button4.PerformClick()

        Dim ini As String = Path.Combine(Ordner, "Kunden", "Huber,Eva.ini")
        Assert.Equal(New String() {"Kunde", "Bello", "Rex", ""}, IniFile.schlüssel(ini))
        ' A new dog gets - for age and breed, today's short date as its start, 0 sessions and no
        ' photo.
        Assert.Equal(New String() {"Rex", "-", "-", Date.Now.ToShortDateString(), "0", "no"}, {"Name", "Alter", "Rasse", "anm_seit", "Sitzungen", "Foto"}.Select(Function(k) IniFile.ReadValue(ini, "Rex", k, "?")).ToArray())
        Assert.Equal(File.ReadAllText(Path.Combine(Ordner, "neu.htf")), File.ReadAllText(Path.Combine(Ordner, "Hundertf", "Huber,Eva,Rex.htf")))
        Assert.Equal("Rex", f.ComboBox1.Text)
        Assert.Equal("Rex", f.Label26.Text)
        Assert.Equal("0", f.Label34.Text)
        f.TextBox4.Text = "bello"
        ' A name that differs only in case counts as taken: one message appears, and Bello's
        ' section keeps its breed.
        Assert.Equal(1, Beantworten(DialogResult.OK, AddressOf f.Button4.PerformClick))
        Assert.Equal("Dackel", IniFile.ReadValue(ini, "Bello", "Rasse", "-"))
    End Sub

    <Fact>
    Public Sub Hundefoto_wird_gespeichert_und_ohne_Datei_zurückgesetzt()
        Dim f As Form1 = Huber_mit_Bello({}, "[Bello]", "Name=Bello", "Foto=no")
        Dim foto As String = Path.Combine(Ordner, "Kundendaten", "bello.jpg")
        File.Copy(Path.Combine(Ordner, "pic", "hundnoimg.jpg"), foto)
        f.Button5.PerformClick()
        ' Presetting the dialog's file name lets Beantworten confirm it through the accept button.
        f.OpenFileDialog1.FileName = foto

        ' Choosing a photo answers two windows, the file dialog and one more after it, and stores
        ' the file's full path under Foto.
        Assert.Equal(2, Beantworten(DialogResult.OK, Sub() Auslösen(f.Label41, "OnClick")))

        Dim ini As String = Path.Combine(Ordner, "Kunden", "Huber,Eva.ini")
        Assert.Equal(foto, IniFile.ReadValue(ini, "Bello", "Foto", "-"))
        File.Delete(foto)
        ' Reading the dog again after its photo file is gone sets Foto back to no.
        f.hundlesenkurz()
        Assert.Equal("no", IniFile.ReadValue(ini, "Bello", "Foto", "-"))
        File.Copy(Path.Combine(Ordner, "pic", "hundnoimg.jpg"), foto)
        ' Cancelling answers only the dialog and leaves Foto unchanged.
        Assert.Equal(1, Beantworten(DialogResult.Cancel, Sub() Auslösen(f.Label41, "OnClick")))
        Assert.Equal("no", IniFile.ReadValue(ini, "Bello", "Foto", "-"))
    End Sub
End Class
