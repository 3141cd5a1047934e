Imports System.IO

Public Class RechnungTests
    Inherits Programmtest

    ''' <summary>
    ''' Folder that the invoice and treadmill tests expect for customer Huber, Eva. Each test
    ''' asserts on files written here, and one test asserts that nothing is written here at all.
    ''' </summary>
    Private ReadOnly daten As String = Path.Combine(Ordner, "Kundendaten", "Huber_Eva")

    Private Function Kartei() As Form1
        ' Sets up customer Eva Huber with her dog Bello, clicks Button5 and switches to TabPage6.
        ' Every test starts from this state, so Button16, Button20 and the other buttons act on
        ' this customer.
        Dim f As Form1 = Huber_mit_Bello({}, "Anrede=Frau", "Strasse=Hauptstr. 1", "Ort=23552 Lübeck", "[Bello]", "Name=Bello")
        f.Button5.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage6
        Return f
    End Function

    ''' <summary>
    ''' Adds one item: it picks the product by its ListBox2 text, sets the quantity and clicks
    ''' Button20. The product name must match a ListBox2 entry exactly.
    ''' </summary>
    Private Shared Sub Posten(ByVal f As Form1, ByVal produkt As String, ByVal menge As Integer)
        f.ListBox2.SelectedItem = produkt
        f.NumericUpDown2.Value = menge
        f.Button20.PerformClick()
    End Sub

    Private Shared Function Rechnung(ByVal nummer As Integer) As String
        ' Expected invoice file name, for example 15367 gives "15367_" plus today's short date
        ' plus ".xls". It depends on the current culture and date, so it only matches a file
        ' created on the same day.
        Return nummer & "_" & Date.Now.ToShortDateString() & ".xls"
    End Function

    <Fact>
    Public Sub Neue_Rechnung_mit_Anschrift_Datum_und_Nummer()
        Dim f As Form1 = Kartei()

        f.Button16.PerformClick()

        Dim datei As String = Path.Combine(daten, Rechnung(15367))
        ' Salutation and address go in column A, rows 8 to 12, with row 10 left out. The date goes
        ' in B4 and the invoice number in E4.
        Assert.Equal(New String() {"Frau", "Eva Huber", "Hauptstr. 1", "23552 Lübeck", Date.Now.ToShortDateString(), "15367"}, {"A8", "A9", "A11", "A12", "B4", "E4"}.Select(Function(a) Zelle(datei, a)).ToArray())
        ' After one invoice, the stored counter is one higher than the number just used.
        Assert.Equal("15368", GetSetting("pt4", "rechnung", "rechnr"))
        Assert.Equal(New Object() {Rechnung(15367)}, f.ListBox3.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub Posten_füllen_die_Rechnungszeilen_ab_der_Startzeile()
        Dim f As Form1 = Kartei()
        f.Button16.PerformClick()

        Posten(f, "Gelenköl", 2)
        Posten(f, "Physiotherapie", 1)

        Dim datei As String = Path.Combine(daten, Rechnung(15367))
        ' The first item goes in row 19: text in A, unit in B, quantity in C and price in E. The
        ' next item goes in row 20.
        Assert.Equal(New String() {"Gelenköl 100 ml", "12,50", "2", " Stck. :  "}, {"A19", "E19", "C19", "B19"}.Select(Function(a) Zelle(datei, a)).ToArray())
        Assert.Equal("Physiotherapie 30 Minuten", Zelle(datei, "A20"))
        Posten(f, "Anfahrt", 12)
        ' A third item, "Anfahrt", lands in row 21, and its unit cell B holds "-".
        Assert.Equal("-", Zelle(datei, "B21"))
        Assert.Contains("Gelenköl 100 ml 2 x  Stck. :  ", f.RichTextBox14.Text)
    End Sub

    <Fact>
    Public Sub Posten_ohne_offene_Rechnung_nur_in_der_Kartei()
        Dim f As Form1 = Kartei()
        ' The template is read before the item is added, to prove that an item added with no open
        ' invoice leaves it byte for byte unchanged.
        Dim vorlage() As Byte = File.ReadAllBytes(Path.Combine(Ordner, "rechnung.xls"))

        Posten(f, "Gelenköl", 1)

        Assert.Contains("Gelenköl 100 ml 1 x", f.RichTextBox14.Text)
        Assert.Equal(vorlage, File.ReadAllBytes(Path.Combine(Ordner, "rechnung.xls")))
        Assert.Empty(Directory.GetFiles(daten))
    End Sub

    <Fact>
    Public Sub Doppelklick_öffnet_die_gewählte_Rechnung()
        Dim f As Form1 = Kartei()
        f.Button16.PerformClick()
        ' Two clicks create invoices 15367 and 15368, so 15368 is the one that is open.
        f.Button16.PerformClick()

        f.ListBox3.SelectedItem = Rechnung(15367)
        ' The double-click reopens 15367, so the next item goes there and row 19 of 15368 stays
        ' empty.
        Auslösen(f.ListBox3, "OnDoubleClick")
        Posten(f, "Anfahrt", 12)

        Assert.Equal("Anfahrt Hausbesuch", Zelle(Path.Combine(daten, Rechnung(15367)), "A19"))
        Assert.Null(Zelle(Path.Combine(daten, Rechnung(15368)), "A19"))
    End Sub

    <Fact>
    Public Sub Laufbandmessung_wird_als_Zeile_angehängt()
        Dim f As Form1 = Kartei()
        Laufband(f)
        Analogwert(100)
        ' A timer tick with analog value 100 fills the measurement labels that Button21 then
        ' writes out.
        Auslösen(f.Timer1, "OnTick")

        f.Button21.PerformClick()
        ' Each click appends one row below the header in row 7: first row 8, then row 9.
        f.Button21.PerformClick()

        Dim datei As String = Path.Combine(daten, "laufband_Bello_APC.xls")
        Dim zeile = {f.Label103.Text, f.Label83.Text, f.Label89.Text, f.Label80.Text, f.Label93.Text, Date.Now.ToShortDateString()}
        Assert.Equal(zeile, {"A8", "B8", "C8", "D8", "E8", "H8"}.Select(Function(a) Zelle(datei, a)).ToArray())
        Assert.Equal(zeile, {"A9", "B9", "C9", "D9", "E9", "H9"}.Select(Function(a) Zelle(datei, a)).ToArray())
        Assert.Equal("v max", Zelle(datei, "A7"))
        Assert.Null(Zelle(datei, "A10"))
    End Sub

    <Fact>
    Public Sub Laufbandprotokoll_ansehen_legt_es_aus_der_Vorlage_an()
        Dim f As Form1 = Kartei()
        Laufband(f)

        f.Button17.PerformClick()

        ' Button17 creates the customer's treadmill file from laufband.xls as an exact copy. The
        ' file name contains the dog's name.
        Assert.Equal(File.ReadAllBytes(Path.Combine(Ordner, "laufband.xls")), File.ReadAllBytes(Path.Combine(daten, "laufband_Bello_APC.xls")))
    End Sub

    <Fact>
    Public Sub Beenden_schliesst_das_Programm()
        Dim f As Form1 = Kartei()
        f.Button16.PerformClick()

        ' Clicking Label90 disposes the form even while an invoice is open.
        Auslösen(f.Label90, "OnClick")

        Assert.True(f.IsDisposed)
    End Sub
End Class
