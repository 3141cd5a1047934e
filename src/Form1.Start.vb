' Handles the main form's start-up and customer screen. On load it requires Excel and, when the
' program folder has changed, writes default per-user settings under the "pt4" key. It then reads
' the paths and treadmill values back and chooses full or demo mode from a connected device or a
' stored serial. Three picture boxes switch which group box is shown. Customers are stored as one
' INI file each in the Kunden folder under pfad: Button1 creates one, kunden_laden rebuilds
' ListBox1 from that folder, and Button2 narrows the list by a name prefix, so pfad must be set
' before any of them run.
Imports System.IO.Directory
Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label

    ''' <summary>
    ''' Takes the component as a zero-based index into the list of ProgIDs (Choose is one-based,
    ''' hence the +1). It returns True when HKEY_CLASSES_ROOT has a subkey with that ProgID, without
    ''' starting the application.
    ''' </summary>
    Function OfficeAppInstalled(ByVal nComponent As MSOfficeComponent)
        'Prüft, ob die angegebene Office-Applikation installiert ist.
        'Benötigt "nComponent" vom Type: MSOfficeComponent
        Dim cApplication As String = Choose(nComponent + 1, "Access.Application", "Excel.Application", "Outlook.Application", "PowerPoint.Application", "Word.Application")
        Dim classesRoot As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot

        Return Not classesRoot.OpenSubKey(cApplication) Is Nothing

    End Function

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If OfficeAppInstalled(MSOfficeComponent.MSExcel) Then
            ' Excel is created late-bound here, before anything else runs, so the rest of the form
            ' can use it; without Excel the form closes and nothing below runs.
            Excel = CreateObject("Excel.Application")
        Else
            MsgBox("SelmeLin benötigt zur Rechnungserstellung MSExcel. Bitte installieren Sie MS Office bzw. MSExcel auf Ihrem PC.")
            Me.Close()
            Exit Sub
        End If

        ' Runs on first start and whenever the program folder, the folder of SelmeLin.exe whatever
        ' the working directory, has changed. It then overwrites every invoice, free-field and
        ' treadmill setting below with these defaults, not just the path.
        If GetSetting("pt4", "prog", "pfad", "fehler") = "fehler" Or GetSetting("pt4", "prog", "pfad", "fehler") <> My.Application.Info.DirectoryPath Then
            ' Every setting below is rewritten as one group, so a moved installation loses any
            ' customised invoice layout, free-field names and treadmill values.
            SaveSetting("pt4", "prog", "pfad", My.Application.Info.DirectoryPath)
            'Standart Register einträge für das Programm
            'Auswahl für die anzuzeigen des Eigebenörder in Rechnungserstellung
            SaveSetting("pt4", "rechnung", "datum", "true")
            SaveSetting("pt4", "rechnung", "nr", "true")
            ' Only the invoice-number setting is seeded here with this starting value.
            SaveSetting("pt4", "rechnung", "rechnr", "15367")
            SaveSetting("pt4", "rechnung", "steuer", "true")
            SaveSetting("pt4", "rechnung", "steuerval", "19")
            SaveSetting("pt4", "settings", "Feld1", "freies Feld 1")
            SaveSetting("pt4", "settings", "Feld2", "freies Feld 2")
            SaveSetting("pt4", "settings", "Feld3", "freies Feld 3")
            'rechnung druck settings
            SaveSetting("pt4", "rechnung", "XAnrede", "A8")
            ' These values have the shape of spreadsheet cell addresses (A8, B4), bare column
            ' letters (A, C, E) and a starting row (19).
            SaveSetting("pt4", "rechnung", "XArtikel", "A")
            SaveSetting("pt4", "rechnung", "XDatum", "B4")
            SaveSetting("pt4", "rechnung", "XMenge", "C")
            SaveSetting("pt4", "rechnung", "XName", "A9")
            SaveSetting("pt4", "rechnung", "XOrt", "A12")
            SaveSetting("pt4", "rechnung", "XPreis", "E")
            SaveSetting("pt4", "rechnung", "XRechnr", "E4")
            SaveSetting("pt4", "rechnung", "XStartzeile", "19")
            SaveSetting("pt4", "rechnung", "XStrasse", "A11")
            SaveSetting("pt4", "rechnung", "XVE", "B")
            'laufband settings:
            SaveSetting("pt4", "laufband", "auflösung", "200")
            ' Written with a comma as the decimal separator, so any numeric conversion of these
            ' strings depends on a culture that reads commas that way.
            SaveSetting("pt4", "laufband", "interval", "1,5")
            SaveSetting("pt4", "laufband", "vmax", "3,4")
        End If

        ' Everything after this builds paths from pfad, which was just made to match the program
        ' folder.
        pfad = GetSetting("pt4", "prog", "pfad", "reg-error")
        datensatz = GetSetting("pt4", "settings", "datensatz", pfad & "\Produkte\standart.pt4")
        vmax = GetSetting("pt4", "laufband", "vmax", "3,4")
        auflösung = GetSetting("pt4", "laufband", "auflösung", "200")

        ' New Bitmap throws if an image file is missing from the pic folder, which would abort the
        ' rest of Form1_Load.
        PictureBox2.Image = New Bitmap(IO.Path.Combine(pfad, "pic", "kundeon.bmp"))
        PictureBox3.Image = New Bitmap(IO.Path.Combine(pfad, "pic", "karteion.bmp"))
        PictureBox4.Image = New Bitmap(IO.Path.Combine(pfad, "pic", "laufbandon.bmp"))
        Label21.Text = GetSetting("pt4", "settings", "Feld1", "Freies Feld 1")
        Label22.Text = GetSetting("pt4", "settings", "Feld2", "Freies Feld 1")
        Label23.Text = GetSetting("pt4", "settings", "Feld3", "Freies Feld 1")
        GroupBox1.Visible = True
        GroupBox2.Visible = False
        GroupBox3.Visible = False

        CheckBox3.Text = GetSetting("pt4", "settings", "freierfilter", "freier Filter")

        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True

        Call produkte_laden()
        'prüfen ob aquapc blackbox vorhanden!
        If usbint.verbinden(0) = -1 Then
            laufband = False
            Dim seriennummer As String = GetSetting("pt4", "prog", "serial", " ")
            Form2.TextBox5.Text = seriennummer
            Try
                ' If the key is absent, the Nothing reference raises an exception on the next
                ' line, which the empty Catch swallows, leaving Demo unchanged.
                Dim aquaregdaz As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\USBSTOR\Enum", False)
                If Not aquaregdaz.GetValue("0") = Nothing Then
                    Dim serial As String
                    Dim stellen As String = "0"
                    Do
                        ' Takes the last 8 characters of the device entry, reads them as a
                        ' hexadecimal number and keeps at most 8 trailing digits of its decimal
                        ' form.
                        serial = Microsoft.VisualBasic.Right(CType(("&H" & Strings.Right(CType(aquaregdaz.GetValue(stellen), String), 8)), Long), 8)
                        ' The serial is valid when it equals the last 4 digits of three times that
                        ' number, a hyphen, and the first 4 digits of twice it; a match on any
                        ' enumerated device is enough.
                        If seriennummer = Microsoft.VisualBasic.Right(CLng(serial) * 3, 4) & "-" & Microsoft.VisualBasic.Left(CLng(serial) * 2, 4) Then
                            Demo = False
                            Form2.Label22.Text = "Vollversion über USB Dongle"
                        End If
                        stellen = CStr(CInt(stellen) + 1)
                    Loop While aquaregdaz.GetValue(stellen) <> Nothing
                    aquaregdaz.Close()
                End If
            Catch
            End Try
        Else
            usbint.CloseDevice()
            Demo = False
            Form2.Label22.Text = "Vollversion über AquaPC Blackbox"
            laufband = True
        End If

        Call kunden_laden()

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click


        GroupBox1.Visible = True
        GroupBox2.Visible = False
        GroupBox3.Visible = False
        Call kunden_laden()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Either missing selection blocks the view, because grafik_laden needs both a customer and
        ' a dog.
        If kundegewählt = False Or hund = "notset" Then
            MsgBox("Bitte wählen Sie erst einen Kunden bzw. Hund aus.")
        Else
            GroupBox2.Visible = True
            GroupBox1.Visible = False
            GroupBox3.Visible = False
            PictureBox7.Refresh()
            Call grafik_laden()
        End If
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        GroupBox3.Visible = True
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        ' GroupBox3 is shown even when the message appears and nothing is launched.
        If GetSetting("aquapc", "setup", "pfad", "error") = "error" Then
            MsgBox("Bitte installieren Sie die Software AquaPC.")
        Else
            ' The current directory is changed so aquapc.exe starts inside its own folder; this
            ' also changes the current directory for this program.
            ChDir(GetSetting("aquapc", "setup", "pfad", "error"))
            Shell(GetSetting("aquapc", "setup", "pfad", "error") & "\aquapc.exe", AppWinStyle.NormalFocus)
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim kunde As String

        ' Counts every file in Kunden, whatever its type. With 0 or 1 present a new customer is
        ' allowed, and with 2 or more demo mode refuses.
        If Not GetFiles(pfad & "\Kunden").GetLength(0) <= 1 And Demo = True Then
            MsgBox("Die Demoversion von SelmeLin ist auf 2 Kunden limitiert. Falls Sie das Programm bereits gekauft haben verwenden Sie bitte den gelieferten USB Stick und tragen die Seriennummer unter Programmeinstellungen ein...")
            Exit Sub
        End If

        ' In VB an empty string equals Nothing, so a blank box is caught; a box holding only
        ' spaces passes here and is trimmed to empty below.
        If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Then
            MsgBox("Bitte geben Sie Vor- und Nachname des neuen Kunden an.")
            Exit Sub
        End If

        ' The file name is Name,Vorname, which kunden_laden later reads back from inside the file
        ' rather than from the name.
        kunde = (pfad & "\Kunden\" & Trim(TextBox1.Text) & "," & Trim(TextBox2.Text) & ".ini")

        If File.Exists(kunde) Then
            MsgBox("Ein Kunde unter diesem Namen existiert bereits.")
        Else

            File.Copy(pfad & "\neu.knd", kunde)
            ' Only the .ini was checked for existence, so File.Copy throws if this .ktf is already
            ' present.
            File.Copy(pfad & "\neu.ktf", pfad & "\rtf\" & Trim(TextBox1.Text) & "," & Trim(TextBox2.Text) & ".ktf")
            IniFile.schreibe(kunde, "Kunde", "Name", Trim(TextBox1.Text))
            IniFile.schreibe(kunde, "Kunde", "Vorname", Trim(TextBox2.Text))

            If Not Directory.Exists(pfad & "\Kundendaten\" & Trim(TextBox1.Text) & "_" & Trim(TextBox2.Text)) Then
                Directory.CreateDirectory(pfad & "\Kundendaten\" & Trim(TextBox1.Text) & "_" & Trim(TextBox2.Text))
            End If
            ' Close releases the handle that File.Create opens, leaving an empty marker file.
            File.Create(pfad & "\Kundendaten\" & Trim(TextBox1.Text) & "_" & Trim(TextBox2.Text) & "\exist.pt").Close()
            TextBox1.Text = Nothing
            TextBox2.Text = Nothing
            Call kunden_laden()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ListBox1 from scratch with one "Name,Vorname" entry per file in Kunden, in the
    ''' order GetFiles returns. Missing keys show as "ini-error".
    ''' </summary>
    Sub kunden_laden()

        Dim i As Integer
        Dim j As Integer


        Dim kundendateien() As String = GetFiles(pfad & "\Kunden")
        j = kundendateien.GetLength(0)

        i = 0
        ListBox1.Items.Clear()
        For i = 1 To j
            ListBox1.Items.Add(IniFile.ReadValue(kundendateien(i - 1), "Kunde", "Name", "ini-error") & "," & IniFile.ReadValue(kundendateien(i - 1), "Kunde", "Vorname", "ini-error"))
        Next

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim i As Integer = 0
        'filters:
        Call kunden_laden()

        Dim j As Integer = ListBox1.Items.Count
        Dim k As Integer


        Dim filter As String = TextBox3.Text
        ' An empty filter leaves the full list in place.
        If filter = Nothing Then Exit Sub
        filter = UCase(filter)
        Dim filterlen As Integer = filter.Length
        ' k counts the original number of entries, while i is the current position. After a
        ' removal i is stepped back so the entry that moved into that slot is checked next.
        ' Example with filter "mü": Meier is removed (i returns to 0), Müller matches (i becomes
        ' 1), Schmidt is removed, leaving Müller.
        For k = 1 To j
            ' The match is on a case-insensitive prefix only, compared against the whole
            ' "Name,Vorname" text.
            If Strings.Left(UCase(ListBox1.Items(i)), filterlen) <> filter Then
                ListBox1.Items.RemoveAt(i)
                i = i - 1
            End If
            i = i + 1
        Next


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Clearing the selection exits here, so the three buttons keep whatever state they already
        ' had.
        If ListBox1.SelectedItem = Nothing Then Exit Sub

        Button3.Enabled = True
        Button6.Enabled = True
        Button8.Enabled = True
    End Sub


End Class
