' Implements the client and dog screens of the main form, using one .ini file per client plus
' per-client and per-dog files under the folder in pfad. lade_kunde reads the client chosen in
' ListBox1 into the detail fields and sets kundendatei to that client's .ini path; later handlers
' read or write that file. Button5 opens a dog's record card by setting hund (the dog's section
' name in the .ini) before kundenkartei_laden runs. kundendatei_speichern writes the card back to
' the .ini and to the dog's .htf file. speicherstatus = False marks an open card whose changes may
' be unsaved, so switching client or dog first offers to save. Markers 1 to 5 are drawn by hand on
' PictureBox7 through the shared Graphics g, and their positions are stored as keys in the dog's
' section.
Partial Public Class Form1

    ' Kundenverwaltung

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Nothing selected means there is no client to derive file names from, so the handler
        ' stops before any file is touched.
        If ListBox1.SelectedItem = Nothing Then
            MsgBox("Sie haben keinen Kunden zum löschen ausgewählt")
            Exit Sub
        End If
        ' Cancel is the only way out after this point; the deletions below cannot be undone.
        If MsgBox("Alle Daten des ausgewählten Kunden löschen ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub


        ' The list entry is the base name of the client .ini file; Name and Vorname are then read
        ' from it, and "FEHLER" comes back for a missing key, which would then be used in every
        ' path below.
        Dim kundendatei As String = pfad + "\Kunden\" + ListBox1.SelectedItem + ".ini"
        ' The client .ini and .ktf deleted below use a path rebuilt as "Name,Vorname", so they
        ' match the selected list entry only when that entry has exactly this form.
        Dim kundenname As String = IniFile.ReadValue(kundendatei, "Kunde", "Name", "FEHLER")
        Dim kundenvorname As String = IniFile.ReadValue(kundendatei, "Kunde", "Vorname", "FEHLER")
        Dim daten As String()
        Dim datei As String
        Dim zaehler As Integer


        ' alle Hunde-Dateien des Kunden löschen
        daten = System.IO.Directory.GetFiles(pfad & "\Hundertf\")
        ' The prefix length equals the length of "Name,Vorname,". For Name "Meier" and Vorname
        ' "Anna", 5 + 4 + 2 = 11 characters are compared with "Meier,Anna,".
        For zaehler = 0 To daten.Length - 1
            ' the bare file name, e.g. "Name,Vorname,Hund.htf"
            datei = IO.Path.GetFileName(daten(zaehler))
            ' Dog files are named Name,Vorname,Hundename.htf by Button4, so every file whose name
            ' begins with "Name,Vorname," is treated as belonging to this client and deleted.
            If Strings.Left(datei, kundenname.Length + kundenvorname.Length + 2) = kundenname & "," & kundenvorname & "," Then System.IO.File.Delete(daten(zaehler))
        Next
        ' Kunden .ini löschen
        System.IO.File.Delete(pfad & "\Kunden\" & kundenname & "," & kundenvorname & ".ini")
        ' Kunden rtf löschen:
        System.IO.File.Delete(pfad & "\rtf\" & kundenname & "," & kundenvorname & ".ktf")
        ' alle Dateien aus dem Datenordner des Kunden löschen
        daten = System.IO.Directory.GetFiles(pfad & "\Kundendaten\" & kundenname & "_" & kundenvorname)
        ' The data folder uses an underscore ("Name_Vorname"), not a comma. Its files are removed
        ' first because Directory.Delete without the recursive flag throws on a folder that still
        ' has contents.
        For zaehler = 0 To daten.Length - 1
            System.IO.File.Delete(daten(zaehler))
        Next
        ' den Datenordner löschen
        System.IO.Directory.Delete(pfad & "\Kundendaten\" & kundenname & "_" & kundenvorname)
        ' Called only after every file and the folder are gone, so the client list is rebuilt from
        ' what is left on disk.
        kunden_laden()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        lade_kunde()
    End Sub

    ''' <summary>
    ''' Loads the selected client into the detail view. It also sets the shared kundendatei and
    ''' kundegewählt, which Button4, Button8 and the dog-card methods rely on.
    ''' </summary>
    Public Sub lade_kunde()
        ' prüfe ob speicherstatus = false IST (es besteht etwas zu speichern)
        If speicherstatus = False Then
            ' hund still names the previously opened dog here, so a Yes answer saves that dog's
            ' card to the previous kundendatei before it is replaced below.
            If MsgBox("Möchten Sie die Änderungen für den Hund : " & hund & " speichern ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                kundendatei_speichern()
            End If
        End If
        ' The pending-save flag is cleared whatever the answer was, so declining discards the open
        ' card's edits.
        speicherstatus = True
        Button5.Enabled = True
        ' The dog selection is cleared before the early exit below, so with no client selected the
        ' dog combo box is left empty.
        ComboBox1.Text = Nothing 'löschen der Text-Combobox
        If ListBox1.SelectedItem = Nothing Then Exit Sub
        ' Button4 and Button8 refuse to act until this flag is set, which only happens once a
        ' client is selected.
        kundegewählt = True  'kundegewählt auf TRUE

        Dim hundedaten As String()
        kundendatei = pfad + "\Kunden\" + ListBox1.SelectedItem + ".ini"


        Label19.Text = IniFile.ReadValue(kundendatei, "Kunde", "Name", "FEHLER")
        Label20.Text = IniFile.ReadValue(kundendatei, "Kunde", "Vorname", "FEHLER")
        ' Item 1 is treated as "Herr" and item 0 as "Frau". Any other stored value leaves the
        ' previous client's selection in place.
        If IniFile.ReadValue(kundendatei, "Kunde", "Anrede", Nothing) = "Herr" Then
            ComboBox2.SelectedItem = ComboBox2.Items.Item(1)
        ElseIf IniFile.ReadValue(kundendatei, "Kunde", "Anrede", Nothing) = "Frau" Then
            ComboBox2.SelectedItem = ComboBox2.Items.Item(0)
        End If
        TextBox8.Text = IniFile.ReadValue(kundendatei, "Kunde", "Strasse", Nothing)
        TextBox9.Text = IniFile.ReadValue(kundendatei, "Kunde", "Ort", Nothing)
        TextBox10.Text = IniFile.ReadValue(kundendatei, "Kunde", "Tel1", Nothing)
        TextBox7.Text = IniFile.ReadValue(kundendatei, "Kunde", "Tel2", Nothing)
        TextBox11.Text = IniFile.ReadValue(kundendatei, "Kunde", "email", Nothing)
        TextBox5.Text = IniFile.ReadValue(kundendatei, "Kunde", "frei1", Nothing)
        TextBox6.Text = IniFile.ReadValue(kundendatei, "Kunde", "frei2", Nothing)
        TextBox12.Text = IniFile.ReadValue(kundendatei, "Kunde", "frei3", Nothing)
        ' Name and Vorname are taken from the labels filled above, so the .ktf name matches the
        ' one used by Button8 and the delete handler. The file is expected to exist.
        RichTextBox1.LoadFile(pfad & "\rtf\" & Label19.Text & "," & Label20.Text & ".ktf")

        ComboBox1.Items.Clear()
        ' Only entries 1 through UBound - 1 of the returned array are added; the first and last
        ' entries are skipped. For an array with UBound 3, entries 1 and 2 become dogs. With fewer
        ' than three entries nothing is added.
        hundedaten = IniFile.schlüssel(kundendatei)
        Dim a As Integer
        For a = 1 To (UBound(hundedaten) - 1)
            ComboBox1.Items.Add(hundedaten(a))
        Next
        a = ComboBox1.Items.Count

        If a > 0 Then
            ' Selecting the last dog already raises SelectedIndexChanged, which runs
            ' hundlesenkurz. The explicit call below repeats the same read.
            ComboBox1.SelectedIndex = a - 1
            Button5.Enabled = True
            hundlesenkurz()
        End If

        rechnungen_laden()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If kundegewählt = False Then Exit Sub
        ' Name and Vorname are never written here, so the file names built from them (.ini, .ktf,
        ' .htf, data folder) stay valid.
        IniFile.schreibe(kundendatei, "kunde", "Anrede", ComboBox2.SelectedItem)
        IniFile.schreibe(kundendatei, "kunde", "Strasse", TextBox8.Text)
        IniFile.schreibe(kundendatei, "kunde", "Ort", TextBox9.Text)
        IniFile.schreibe(kundendatei, "kunde", "Tel1", TextBox10.Text)
        IniFile.schreibe(kundendatei, "kunde", "Tel2", TextBox7.Text)
        IniFile.schreibe(kundendatei, "kunde", "email", TextBox11.Text)
        IniFile.schreibe(kundendatei, "kunde", "frei1", TextBox5.Text)
        IniFile.schreibe(kundendatei, "kunde", "frei2", TextBox6.Text)
        IniFile.schreibe(kundendatei, "kunde", "frei3", TextBox12.Text)
        ' Same path as the load in lade_kunde, so the saved notes reappear on reload.
        RichTextBox1.SaveFile(pfad & "\rtf\" & Label19.Text & "," & Label20.Text & ".ktf", RichTextBoxStreamType.RichText)
        ' Reloading after the save refreshes every field and the dog list from the file just
        ' written.
        lade_kunde()
    End Sub


    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        Form2.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim email As New System.Diagnostics.ProcessStartInfo("Outlook.exe")
        ' Replacing FileName means the executable given to the constructor is not what gets
        ' started; the mailto: target built from the e-mail field is handed to Process.Start
        ' instead.
        email.FileName = "mailto:" & TextBox11.Text
        System.Diagnostics.Process.Start(email)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Needs both a dog name and a loaded client, because the dog becomes a new section in
        ' kundendatei named after the text.
        If TextBox4.Text = Nothing Then Exit Sub
        If kundegewählt = False Then
            Exit Sub
        End If
        ' A non-empty Name key under a section with this name counts as an existing dog, so the
        ' same name cannot be added twice for one client.
        If IniFile.ReadValue(kundendatei, TextBox4.Text, "Name", Nothing) <> Nothing Then
            MsgBox("Ein Hund unter diesem Namen existiert bereits.")
            Exit Sub
        End If
        ' einen Hund anlegen: 
        IniFile.schreibe(kundendatei, TextBox4.Text, "Name", TextBox4.Text)
        ' These defaults create the section. Sitzungen starts at "0" so that Button15 can later
        ' increment it numerically. Foto "no" makes the card show the placeholder picture.
        IniFile.schreibe(kundendatei, TextBox4.Text, "Alter", "-")
        IniFile.schreibe(kundendatei, TextBox4.Text, "Rasse", "-")
        IniFile.schreibe(kundendatei, TextBox4.Text, "anm_seit", Date.Now.ToShortDateString)
        IniFile.schreibe(kundendatei, TextBox4.Text, "Sitzungen", "0")
        IniFile.schreibe(kundendatei, TextBox4.Text, "Foto", "no")

        ' eine Hundertf kopieren von neu.htf nach Kundenname,Kundenvorname,Hundename.htf
        System.IO.File.Copy(pfad & "\neu.htf", pfad & "\Hundertf\" & IniFile.ReadValue(kundendatei, "Kunde", "Name", "fehler") & "," & IniFile.ReadValue(kundendatei, "Kunde", "Vorname", "fehler") & "," & TextBox4.Text & ".htf")
        ' File.Copy does not overwrite by default, so a leftover .htf with the same name throws
        ' there and the steps below do not run.
        TextBox4.Text = Nothing
        ComboBox1.Items.Clear()    ' alle Einträge löschen

        Dim hundedaten As String() ' alle Hunde in die Liste schreiben
        hundedaten = IniFile.schlüssel(kundendatei)
        Dim a As Integer
        ' Same range rule as in lade_kunde: entries 1 to UBound - 1 only.
        For a = 1 To (UBound(hundedaten) - 1)
            ComboBox1.Items.Add(hundedaten(a))
        Next

        a = ComboBox1.Items.Count
        ' The dog just added is expected to be the last entry, so selecting Count - 1 shows it
        ' straight away.
        ComboBox1.SelectedIndex = a - 1
        Button5.Enabled = True
        hundlesenkurz()

    End Sub

    ''' <summary>
    ''' Fills the short dog summary for whatever ComboBox1.Text names. Missing keys show "-".
    ''' </summary>
    Public Sub hundlesenkurz()

        Label26.Text = IniFile.ReadValue(kundendatei, ComboBox1.Text, "Name", "-")
        Label28.Text = IniFile.ReadValue(kundendatei, ComboBox1.Text, "alt", "-")
        Label30.Text = IniFile.ReadValue(kundendatei, ComboBox1.Text, "Rasse", "-")
        Label32.Text = IniFile.ReadValue(kundendatei, ComboBox1.Text, "anm_seit", "-")
        Label34.Text = IniFile.ReadValue(kundendatei, ComboBox1.Text, "Sitzungen", "-")

        'Bild aus Datei laden
        If IniFile.ReadValue(kundendatei, ComboBox1.Text, "Foto", "no") = "no" Then
            ' The previous Bitmap is disposed before being replaced; a Bitmap created from a file
            ' keeps that file open until it is disposed.
            If PictureBox5.Image IsNot Nothing Then PictureBox5.Image.Dispose()
            PictureBox5.Image = New Bitmap(IO.Path.Combine(pfad, "pic", "hundnoimg.jpg"))
            Label35.Text = "Kein Foto ausgewählt ..."
        Else
            Label35.Text = "Bild:"
            ' The "no" case was handled above, so here the key holds something else, normally the
            ' full path of a picture file.
            Dim foto As String = IniFile.ReadValue(kundendatei, ComboBox1.Text, "Foto", "-")

            ' A stored value of "fehler" is reset to "no" and the method returns without changing
            ' the picture, so the placeholder appears on the next call.
            If foto = "fehler" Then
                IniFile.schreibe(kundendatei, ComboBox1.Text, "Foto", "no")
                Exit Sub
            End If

            If IO.File.Exists(foto) Then
                If PictureBox5.Image IsNot Nothing Then PictureBox5.Image.Dispose()
                PictureBox5.Image = New Bitmap(foto)
            Else
                ' A stored path that no longer exists is reset to "no". The currently shown
                ' picture stays until the next load.
                IniFile.schreibe(kundendatei, ComboBox1.Text, "Foto", "no")

            End If

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        hundlesenkurz()
    End Sub

    ''' <summary>
    ''' Opens the record card of the dog named in ComboBox1. The order matters: the old dog is
    ''' saved, then hund is switched, then the card is loaded.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ComboBox1.Text = Nothing Then Exit Sub
        ' prüfen ob noch gespeichert werden muss ...
        If speicherstatus = False Then
            ' hund still holds the previously opened dog at this point, so this offers to save
            ' that dog, not the one being opened.
            If MsgBox("Möchten Sie die Änderungen für den Hund : " & hund & " speichern ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                kundendatei_speichern()
            End If
        End If
        ' speicherstatus auf FALSE, da datei gleich neu geladen wird
        speicherstatus = False
        ' kundenkartei_laden, kundendatei_speichern and the marker handlers all address the
        ' section named by hund, so it must be set before the card is loaded.
        hund = ComboBox1.Text       ' Kenntlich machen das ein Hund aktiv ist
        GroupBox2.Visible = True    ' Kundenkartei einblenden
        GroupBox1.Visible = False   ' Kunden-Details ausblenden
        GroupBox3.Visible = False

        kundenkartei_laden()
        ' The caption reads, for example, "Bello von Anna Meier" for dog Bello of client Vorname
        ' Anna, Name Meier.
        Label79.Text = hund & " von " & IniFile.ReadValue(kundendatei, "kunde", "Vorname", "-") & " " & IniFile.ReadValue(kundendatei, "kunde", "Name", "-")


    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Appends the picked date as short-date text at the current end of the client notes.
        RichTextBox1.AppendText(DateTimePicker1.Value.ToShortDateString)
    End Sub

    ' Kundenkartei

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' grastatus = 0 blocks placing a marker.
        If grastatus = 0 Then
            MsgBox("Bitte löschen Sie zunächst eine Markierung")
            Exit Sub
        End If
        ' The default of 5 remains when none of RadioButton1 to RadioButton4 is checked, so marker
        ' 5 is the fallback.
        Dim a As Integer = 5
        ' Turns the screen cursor position into a position on PictureBox7 by subtracting the form,
        ' picture box and group box locations and a fixed offset. Example: cursor X 500, form 100,
        ' picture box 50, group box 20 gives 500 - 100 - 50 - 20 - 10 = 320.
        Dim x As Single = System.Windows.Forms.Cursor.Position.X - Me.Location.X - PictureBox7.Location.X - GroupBox2.Location.X - 10
        Dim y As Single = System.Windows.Forms.Cursor.Position.Y - Me.Location.Y - PictureBox7.Location.Y - GroupBox2.Location.Y - 25
        If RadioButton1.Checked = True Then a = 1
        If RadioButton2.Checked = True Then a = 2
        If RadioButton3.Checked = True Then a = 3
        If RadioButton4.Checked = True Then a = 4

        ' g must already exist; grafik_laden creates it when kundenkartei_laden runs.
        g.FillRectangle(Brushes.Red, x, y, 12, 12)
        Using schrift As New Font("Arial", 9, FontStyle.Bold)
            g.DrawString(a, schrift, Brushes.White, x, y)
        End Using
        ' Each marker number has one slot in the section: placing a marker again overwrites the
        ' stored position of the same number.
        IniFile.schreibe(kundendatei, hund, "gra" & a, "true")
        IniFile.schreibe(kundendatei, hund, "gra" & a & "posx", x)
        IniFile.schreibe(kundendatei, hund, "gra" & a & "posy", y)

        ' Redraws all stored markers, so the one just placed appears together with the others.
        grafik_laden()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Only the flag is set to "false"; the stored position keys stay in the file.
        IniFile.schreibe(kundendatei, hund, "gra1", "false")
        ' Anything drawn through CreateGraphics is not kept, so Refresh wipes every marker and
        ' grafik_laden repaints the ones still flagged "true". The same pattern is used in
        ' Button10 to Button13 for markers 2 to 5.
        PictureBox7.Refresh()
        grafik_laden()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        IniFile.schreibe(kundendatei, hund, "gra2", "false")
        PictureBox7.Refresh()
        grafik_laden()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        IniFile.schreibe(kundendatei, hund, "gra3", "false")
        PictureBox7.Refresh()
        grafik_laden()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        IniFile.schreibe(kundendatei, hund, "gra4", "false")
        PictureBox7.Refresh()
        grafik_laden()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        IniFile.schreibe(kundendatei, hund, "gra5", "false")
        PictureBox7.Refresh()
        grafik_laden()
    End Sub

    Public Sub grafik_laden()
        ' zeichnet alle gespeicherten Markierungen 1 bis 5 des Hundes auf PictureBox7
        g = PictureBox7.CreateGraphics()
        ' Creates a fresh Graphics for PictureBox7 on each call and stores it in g, which
        ' PictureBox7_Click then draws on.
        Dim a As Integer
        Using schrift As New Font("Arial", 9, FontStyle.Bold)
            For a = 1 To 5
                ' Only markers whose flag reads exactly "true" are drawn. A missing flag defaults
                ' to "false".
                If IniFile.ReadValue(kundendatei, hund, "gra" & a, "false") = "true" Then
                    ' The stored text is converted implicitly to Single. A missing position falls
                    ' back to "0", the top-left corner.
                    Dim x As Single = IniFile.ReadValue(kundendatei, hund, "gra" & a & "posx", "0")
                    Dim y As Single = IniFile.ReadValue(kundendatei, hund, "gra" & a & "posy", "0")
                    g.FillRectangle(Brushes.Red, x, y, 12, 12)
                    ' The marker number a is passed where text is expected and is converted
                    ' implicitly.
                    g.DrawString(a, schrift, Brushes.White, x, y)
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Fills the dog record card from section hund of kundendatei and from the dog's .htf file.
    ''' hund must be set first.
    ''' </summary>
    Public Sub kundenkartei_laden()
        ' Repainting the group box clears markers of a previously shown dog before grafik_laden
        ' draws this dog's markers.
        GroupBox2.Refresh()
        grafik_laden()
        If IniFile.ReadValue(kundendatei, hund, "Foto", "no") = "no" Then
            If PictureBox6.Image IsNot Nothing Then PictureBox6.Image.Dispose()
            PictureBox6.Image = New Bitmap(IO.Path.Combine(pfad, "pic", "hundnoimg.jpg"))
        Else
            ' If the stored picture file is missing, the previous picture stays.
            If IO.File.Exists(IniFile.ReadValue(kundendatei, hund, "Foto", "error")) Then
                If PictureBox6.Image IsNot Nothing Then PictureBox6.Image.Dispose()
                PictureBox6.Image = New Bitmap(IniFile.ReadValue(kundendatei, hund, "Foto", "error"))
            End If
        End If

        Label5.Text = IniFile.ReadValue(kundendatei, hund, "Name", "-")
        Label76.Text = IniFile.ReadValue(kundendatei, hund, "anm_seit", "-")
        Label77.Text = IniFile.ReadValue(kundendatei, hund, "Sitzungen", "-")

        TextBox13.Text = IniFile.ReadValue(kundendatei, hund, "gra1text", "-")
        TextBox14.Text = IniFile.ReadValue(kundendatei, hund, "gra2text", "-")
        TextBox15.Text = IniFile.ReadValue(kundendatei, hund, "gra3text", "-")
        TextBox16.Text = IniFile.ReadValue(kundendatei, hund, "gra4text", "-")
        TextBox17.Text = IniFile.ReadValue(kundendatei, hund, "gra5text", "-")

        TextBox20.Text = IniFile.ReadValue(kundendatei, hund, "rasse", "-")
        TextBox22.Text = IniFile.ReadValue(kundendatei, hund, "gebdatum", "-")
        TextBox18.Text = IniFile.ReadValue(kundendatei, hund, "alt", "-")
        TextBox23.Text = IniFile.ReadValue(kundendatei, hund, "farbe", "-")
        TextBox24.Text = IniFile.ReadValue(kundendatei, hund, "gewicht", "-")
        TextBox25.Text = IniFile.ReadValue(kundendatei, hund, "gross", "-")
        TextBox26.Text = IniFile.ReadValue(kundendatei, hund, "ezustand", "-")
        TextBox27.Text = IniFile.ReadValue(kundendatei, hund, "narben", "-")
        TextBox28.Text = IniFile.ReadValue(kundendatei, hund, "sport", "-")
        TextBox29.Text = IniFile.ReadValue(kundendatei, hund, "gassi", "-")
        TextBox30.Text = IniFile.ReadValue(kundendatei, hund, "futter", "-")
        TextBox31.Text = IniFile.ReadValue(kundendatei, hund, "arzt", "-")
        TextBox32.Text = IniFile.ReadValue(kundendatei, hund, "gymnast", "-")

        ' Only "1" or "0" changes the check box. A missing key returns "fehler" and leaves the
        ' state of the previously shown dog.
        If IniFile.ReadValue(kundendatei, hund, "kastriert", "fehler") = "1" Then CheckBox8.Checked = True
        If IniFile.ReadValue(kundendatei, hund, "kastriert", "fehler") = "0" Then CheckBox8.Checked = False

        ' The radio buttons are set only for the stored codes 7 to 12. Any other value leaves the
        ' previous selection.
        If IniFile.ReadValue(kundendatei, hund, "sex", "fehler") = "7" Then RadioButton7.Checked = True
        If IniFile.ReadValue(kundendatei, hund, "sex", "fehler") = "8" Then RadioButton8.Checked = True
        If IniFile.ReadValue(kundendatei, hund, "lbedingung", "fehler") = "9" Then RadioButton9.Checked = True
        If IniFile.ReadValue(kundendatei, hund, "lbedingung", "fehler") = "10" Then RadioButton10.Checked = True
        If IniFile.ReadValue(kundendatei, hund, "lbedingung", "fehler") = "11" Then RadioButton11.Checked = True
        If IniFile.ReadValue(kundendatei, hund, "lbedingung", "fehler") = "12" Then RadioButton12.Checked = True


        TextBox33.Text = IniFile.ReadValue(kundendatei, hund, "befunddatum", "-")
        TextBox34.Text = IniFile.ReadValue(kundendatei, hund, "röntgen", "-")
        TextBox35.Text = IniFile.ReadValue(kundendatei, hund, "ausland", "-")
        TextBox36.Text = IniFile.ReadValue(kundendatei, hund, "verhalten", "-")


        ' laden der HTF Datei ...
        RichTextBox16.LoadFile(pfad & "\Hundertf\" & IniFile.ReadValue(kundendatei, "Kunde", "Name", "fehler") & "," & IniFile.ReadValue(kundendatei, "Kunde", "Vorname", "fehler") & "," & hund & ".htf")

        Dim start, ende As Integer

        ' Each section is the text between two markers. start skips the marker itself: 5
        ' characters for ##1## to ##9##, 6 for ##10## and ##11##. For "##1##" & vbLf & "abc" &
        ' vbLf & "##2##", start is 5 and ende is 10, so the selected 5 characters trim to "abc".
        ' Each marker has to occur once and in order, or the ranges shift.
        start = RichTextBox16.Find("##1##") + 5
        ende = RichTextBox16.Find("##2##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox4.Text = RichTextBox16.SelectedText
        RichTextBox4.Text = RichTextBox4.Text.Trim

        start = RichTextBox16.Find("##2##") + 5
        ende = RichTextBox16.Find("##3##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox5.Text = RichTextBox16.SelectedText
        RichTextBox5.Text = RichTextBox5.Text.Trim

        start = RichTextBox16.Find("##3##") + 5
        ende = RichTextBox16.Find("##4##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox6.Text = RichTextBox16.SelectedText
        RichTextBox6.Text = RichTextBox6.Text.Trim

        start = RichTextBox16.Find("##4##") + 5
        ende = RichTextBox16.Find("##5##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox7.Text = RichTextBox16.SelectedText
        RichTextBox7.Text = RichTextBox7.Text.Trim

        start = RichTextBox16.Find("##5##") + 5
        ende = RichTextBox16.Find("##6##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox8.Text = RichTextBox16.SelectedText
        RichTextBox8.Text = RichTextBox8.Text.Trim

        start = RichTextBox16.Find("##6##") + 5
        ende = RichTextBox16.Find("##7##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox10.Text = RichTextBox16.SelectedText
        RichTextBox10.Text = RichTextBox10.Text.Trim

        start = RichTextBox16.Find("##7##") + 5
        ende = RichTextBox16.Find("##8##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox11.Text = RichTextBox16.SelectedText
        RichTextBox11.Text = RichTextBox11.Text.Trim

        start = RichTextBox16.Find("##8##") + 5
        ende = RichTextBox16.Find("##9##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox12.Text = RichTextBox16.SelectedText
        RichTextBox12.Text = RichTextBox12.Text.Trim

        start = RichTextBox16.Find("##9##") + 5
        ende = RichTextBox16.Find("##10##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox13.Text = RichTextBox16.SelectedText
        RichTextBox13.Text = RichTextBox13.Text.Trim

        start = RichTextBox16.Find("##10##") + 6
        ende = RichTextBox16.Find("##11##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox14.Text = RichTextBox16.SelectedText
        RichTextBox14.Text = RichTextBox14.Text.Trim

        start = RichTextBox16.Find("##11##") + 6
        ende = RichTextBox16.Find("##12##")
        RichTextBox16.Select(start, ende - start)
        RichTextBox15.Text = RichTextBox16.SelectedText
        RichTextBox15.Text = RichTextBox15.Text.Trim

        ' RichTextBox16 is only a scratch buffer for parsing and is emptied once all sections are
        ' copied out.
        RichTextBox16.Clear()

        ' A timestamp line is appended to this section every time the card is opened, and it
        ' becomes part of the file on the next save.
        RichTextBox14.AppendText(vbLf & vbLf & "Aufruf am : " & Date.Now.ToString & vbLf & vbLf)

    End Sub

    ''' <summary>
    ''' Writes the open card back to section hund of kundendatei and rebuilds the .htf file. The key
    ''' names must match those read in kundenkartei_laden.
    ''' </summary>
    Public Sub kundendatei_speichern()

        IniFile.schreibe(kundendatei, hund, "gra1text", TextBox13.Text)
        IniFile.schreibe(kundendatei, hund, "gra2text", TextBox14.Text)
        IniFile.schreibe(kundendatei, hund, "gra3text", TextBox15.Text)
        IniFile.schreibe(kundendatei, hund, "gra4text", TextBox16.Text)
        IniFile.schreibe(kundendatei, hund, "gra5text", TextBox17.Text)

        IniFile.schreibe(kundendatei, hund, "rasse", TextBox20.Text)
        IniFile.schreibe(kundendatei, hund, "gebdatum", TextBox22.Text)
        IniFile.schreibe(kundendatei, hund, "alt", TextBox18.Text)
        IniFile.schreibe(kundendatei, hund, "farbe", TextBox23.Text)
        IniFile.schreibe(kundendatei, hund, "gewicht", TextBox24.Text)
        IniFile.schreibe(kundendatei, hund, "gross", TextBox25.Text)
        IniFile.schreibe(kundendatei, hund, "ezustand", TextBox26.Text)
        IniFile.schreibe(kundendatei, hund, "narben", TextBox27.Text)
        IniFile.schreibe(kundendatei, hund, "sport", TextBox28.Text)
        IniFile.schreibe(kundendatei, hund, "gassi", TextBox29.Text)
        IniFile.schreibe(kundendatei, hund, "futter", TextBox30.Text)
        IniFile.schreibe(kundendatei, hund, "arzt", TextBox31.Text)
        IniFile.schreibe(kundendatei, hund, "gymnast", TextBox32.Text)

        IniFile.schreibe(kundendatei, hund, "befunddatum", TextBox33.Text)
        IniFile.schreibe(kundendatei, hund, "röntgen", TextBox34.Text)
        IniFile.schreibe(kundendatei, hund, "ausland", TextBox35.Text)
        IniFile.schreibe(kundendatei, hund, "verhalten", TextBox36.Text)

        ' Both states are written, so the key always ends as "1" or "0".
        If CheckBox8.Checked = True Then IniFile.schreibe(kundendatei, hund, "kastriert", "1")
        If CheckBox8.Checked = False Then IniFile.schreibe(kundendatei, hund, "kastriert", "0")

        ' Only a checked radio button is written, so with none checked the previous stored value
        ' remains.
        If RadioButton7.Checked = True Then IniFile.schreibe(kundendatei, hund, "sex", "7")
        If RadioButton8.Checked = True Then IniFile.schreibe(kundendatei, hund, "sex", "8")
        If RadioButton9.Checked = True Then IniFile.schreibe(kundendatei, hund, "lbedingung", "9")
        If RadioButton10.Checked = True Then IniFile.schreibe(kundendatei, hund, "lbedingung", "10")
        If RadioButton11.Checked = True Then IniFile.schreibe(kundendatei, hund, "lbedingung", "11")
        If RadioButton12.Checked = True Then IniFile.schreibe(kundendatei, hund, "lbedingung", "12")

        ' The marker layout and box order here must match the parsing in kundendatei_speichern's
        ' counterpart kundenkartei_laden; only plain .Text is taken, so formatting inside the
        ' section boxes is not kept, and the vbLf around each section is removed again by Trim on
        ' load.
        RichTextBox16.Text = "##1##" & vbLf & RichTextBox4.Text & vbLf & "##2##" & vbLf & RichTextBox5.Text & vbLf & "##3##" & vbLf & RichTextBox6.Text & vbLf & "##4##" & vbLf & RichTextBox7.Text & vbLf & "##5##" & vbLf & RichTextBox8.Text & vbLf & "##6##" & vbLf & RichTextBox10.Text & vbLf & "##7##" & vbLf & RichTextBox11.Text & vbLf & "##8##" & vbLf & RichTextBox12.Text & vbLf & "##9##" & vbLf & RichTextBox13.Text & vbLf & "##10##" & vbLf & RichTextBox14.Text & vbLf & "##11##" & vbLf & RichTextBox15.Text & vbLf & "##12##" & vbLf
        ' Saves to the same file name that kundenkartei_laden opens. The content is plain marker
        ' text wrapped in rich-text format.
        RichTextBox16.SaveFile(pfad & "\Hundertf\" & IniFile.ReadValue(kundendatei, "Kunde", "Name", "fehler") & "," & IniFile.ReadValue(kundendatei, "Kunde", "Vorname", "fehler") & "," & hund & ".htf", RichTextBoxStreamType.RichText)

    End Sub


    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        ' Any result other than OK leaves the picture and the stored path unchanged.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim path As String = OpenFileDialog1.FileName

        If path = "OpenFileDialog1" Then Exit Sub

        MsgBox(path)
        PictureBox6.Image = New Bitmap(path)
        ' The absolute path of the chosen file is stored. hundlesenkurz and kundenkartei_laden
        ' check later that it still exists.
        IniFile.schreibe(kundendatei, hund, "Foto", path)
        PictureBox6.Refresh()

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Always saves the card and clears the pending-save flag, even when the session is not
        ' counted.
        kundendatei_speichern()
        speicherstatus = True
        If CheckBox4.Checked = True Then
            ' Increments the stored session count, e.g. "3" becomes "4". A missing key counts as
            ' "0"; a non-numeric value makes CInt throw.
            IniFile.schreibe(kundendatei, hund, "Sitzungen", CStr(CInt(IniFile.ReadValue(kundendatei, hund, "Sitzungen", "0")) + 1))
            ' Counting a session also closes the card and returns to the client view.
            GroupBox1.Visible = True    ' Kunden-Details einblenden
            GroupBox2.Visible = False   'Kundenkartei ausblenden
            GroupBox3.Visible = False
            kunden_laden()
        End If
    End Sub

    ''' <summary>
    ''' Lists the entries of the .ini file named by datensatz, filtered by type. The first entry is
    ''' then preselected and the buttons that act on the selection are enabled.
    ''' </summary>
    Public Sub produkte_laden()
        ListBox2.Items.Clear()
        Label88.Text = "-"
        ' Shows datensatz with the pfad prefix removed. With pfad "C:\D" (4 characters) and
        ' datensatz "C:\D\p.ini" (10), the rightmost 6 characters give "\p.ini".
        Label86.Text = Strings.Right(datensatz, datensatz.Length - pfad.Length)

        Dim produkte() As String
        Dim zaehler As Integer

        produkte = IniFile.schlüssel(datensatz)
        ' Same range as the dog lists: entries 1 to UBound - 1 of the returned array.
        For zaehler = 1 To UBound(produkte) - 1
            ' A missing "art" key counts as type 1. Types 1, 2 and 3 are shown only while
            ' CheckBox1, CheckBox2 or CheckBox3 is checked, and other types are never listed.
            If IniFile.ReadValue(datensatz, produkte(zaehler), "art", "1") = "1" And CheckBox1.Checked = True Then
                ListBox2.Items.Add(produkte(zaehler))
            End If
            If IniFile.ReadValue(datensatz, produkte(zaehler), "art", "1") = "2" And CheckBox2.Checked = True Then
                ListBox2.Items.Add(produkte(zaehler))
            End If
            If IniFile.ReadValue(datensatz, produkte(zaehler), "art", "1") = "3" And CheckBox3.Checked = True Then
                ListBox2.Items.Add(produkte(zaehler))
            End If
        Next zaehler

        If ListBox2.Items.Count > 0 Then
            ListBox2.SelectedIndex = 0
            Button20.Enabled = True
            Button23.Enabled = True
            ' Label88 is set to the piece label only when "abrechnung" is "0" or missing;
            ' otherwise it keeps the "-" set at the start.
            If IniFile.ReadValue(datensatz, ListBox2.SelectedItem, "abrechnung", "0") = "0" Then Label88.Text = " Stck. :"
        End If

    End Sub

End Class
