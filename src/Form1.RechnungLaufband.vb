' This code does two jobs. It builds invoices in an Excel workbook through late-bound calls, and
' it times a treadmill run from an analog speed reading. For an invoice, rechnung_öffnen copies a
' template into the customer folder, fills the header cells and sets excelline. Each Button20
' click then writes one product row and moves excelline on, and rechnungen_laden lists the
' folder's workbooks. For a run, Button24 arms Timer2, which starts Timer1 once the belt moves;
' Timer1 adds up distance, while Timer3 counts intervals through grossi and kleini, which share
' merke.
Imports System.IO
Partial Public Class Form1

    Public pfad As String
    Dim kundendatei As String
    Public datensatz As String
    ''' <summary>
    ''' Excel is used late-bound as an Object, so member names are resolved at run time. excelline
    ''' is the worksheet row that Button20 writes next.
    ''' </summary>
    Private Excel As Object, excelline As Integer, tspan As TimeSpan, tspani As TimeSpan, messbeginn As Date, intervallbeginn As Date
    Private vmax As Single
    Private auflösung As Single
    Private Distance As Single
    Private IntervalDistance As Single
    Private maxvi As Single
    ''' <summary>
    ''' merke is True while an interval above the threshold is open. grossi sets it and kleini
    ''' clears it, so each crossing is handled once.
    ''' </summary>
    Private merke As Boolean

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

    ''' <summary>
    ''' An empty filter reloads the full list through produkte_laden. Otherwise the filter only
    ''' removes items from the current list, so widening a filter needs that reload first.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If TextBox38.Text = Nothing Then
            produkte_laden()
        Else
            Dim i As Integer, n As Integer, z As Integer, text As String
            text = TextBox38.Text
            If text = Nothing Then Exit Sub
            text = UCase(text)
            n = text.Length

            i = ListBox2.Items.Count
            z = 0

            ' The loop runs once per original item. z steps back after each removal so that the
            ' item which shifted into slot z is checked next. Example: with items A, B, C and
            ' filter "B", A is removed at slot 0, B is kept at slot 0, and C is removed at slot 1.
            For x = 1 To i
                If Strings.Left(UCase(ListBox2.Items(z)), n) <> text Then
                    ListBox2.Items.RemoveAt(z)
                    z = z - 1
                End If

                z = z + 1
            Next
        End If
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Form3.Show()
        Form3.Refresh()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        produkte_laden()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        produkte_laden()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        produkte_laden()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' The unit label shows pieces when abrechnung is "0", otherwise "-" as produkte_laden does.
        If IniFile.ReadValue(datensatz, ListBox2.SelectedItem, "abrechnung", "0") = "0" Then
            Label88.Text = " Stck. :  "
        Else
            Label88.Text = "-"
        End If
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim zeile As String
        ' The text line uses the INI "text" entry and falls back to the item name, then adds the
        ' quantity and the unit label.
        RichTextBox14.AppendText(IniFile.ReadValue(datensatz, ListBox2.SelectedItem, "text", ListBox2.SelectedItem) & " " & NumericUpDown2.Value.ToString & " x " & Label88.Text & vbCr)
        ' From here on, Excel errors are skipped, for example when no workbook is open, and
        ' excelline still advances.
        On Error Resume Next

        ' Column letters come from registry settings, with defaults A, B, C and E. Each is joined
        ' with the row number to give an address such as "A12".
        zeile = GetSetting("pt4", "rechnung", "XArtikel", "A") & excelline
        Excel.range(zeile).value = IniFile.ReadValue(datensatz, ListBox2.SelectedItem, "text", "?")
        zeile = GetSetting("pt4", "rechnung", "XPreis", "B") & excelline
        Excel.range(zeile).value = IniFile.ReadValue(datensatz, ListBox2.SelectedItem, "preis", "1")
        zeile = GetSetting("pt4", "rechnung", "XMenge", "C") & excelline
        Excel.range(zeile).value = NumericUpDown2.Value
        zeile = GetSetting("pt4", "rechnung", "XVE", "E") & excelline
        Excel.range(zeile).value = Label88.Text

        excelline = excelline + 1

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The whole RichTextBox17 text is drawn at a fixed offset of 100, 25 in 10 pt Arial.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Using schrift As New Font("Arial", 10, FontStyle.Regular)
            e.Graphics.DrawString(RichTextBox17.Text, schrift, Brushes.Black, 100, 25)
        End Using

    End Sub

    ''' <summary>
    ''' Errors from quitting Excel are ignored so that the form still closes.
    ''' </summary>
    Private Sub Label90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label90.Click
        On Error Resume Next
        Excel.quit()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The folder name is built from Label19 and Label20 joined by an underscore. Only names ending
    ''' in "xls" are listed, so "a.xls" appears but "a.xlsx" does not.
    ''' </summary>
    Public Sub rechnungen_laden()
        Dim files() As String, anzahl As Integer, i As Integer

        files = Directory.GetFiles(pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\")
        anzahl = files.GetLength(0)
        i = 0
        ListBox3.Items.Clear()

        For i = 1 To anzahl
            If Strings.Right(files(i - 1), 3) = "xls" Then
                ListBox3.Items.Add(Path.GetFileName(files(i - 1)))
            End If
        Next

    End Sub

    ''' <summary>
    ''' The double-clicked file is opened from the same customer folder that rechnungen_laden
    ''' listed.
    ''' </summary>
    Private Sub ListBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        If ListBox3.SelectedItem = Nothing Then Exit Sub
        On Error Resume Next
        Excel.workbooks.Open(pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\" & ListBox3.SelectedItem.ToString)
        Excel.Visible = True
    End Sub

    ''' <summary>
    ''' The file is named after the current invoice number and today's short date. Any existing file
    ''' of that name is deleted first, because File.Copy without an overwrite flag fails when the
    ''' target exists.
    ''' </summary>
    Public Sub rechnung_öffnen()
        Dim rechnungsdatei As String, cell As String
        rechnungsdatei = pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\" & GetSetting("pt4", "rechnung", "rechnr", "1") & "_" & Date.Now.ToShortDateString() & ".xls"
        If File.Exists(rechnungsdatei) Then File.Delete(rechnungsdatei)
        System.IO.File.Copy(pfad & "\rechnung.xls", rechnungsdatei)

        Excel.workbooks.Open(rechnungsdatei, , False)
        Excel.Visible = True

        ' Each header cell address is read from the registry, so the template layout can change
        ' without changing the code.
        cell = GetSetting("pt4", "rechnung", "XAnrede", "-")
        Excel.range(cell).value = IniFile.ReadValue(kundendatei, "Kunde", "Anrede", "-")
        cell = GetSetting("pt4", "rechnung", "XName", "-")
        Excel.range(cell).value = IniFile.ReadValue(kundendatei, "Kunde", "Vorname", "-") & " " & IniFile.ReadValue(kundendatei, "Kunde", "Name", "-")
        cell = GetSetting("pt4", "rechnung", "XStrasse", "-")
        Excel.range(cell).value = IniFile.ReadValue(kundendatei, "Kunde", "Strasse", "-")
        cell = GetSetting("pt4", "rechnung", "XOrt", "-")
        Excel.range(cell).value = IniFile.ReadValue(kundendatei, "Kunde", "Ort", "-")
        cell = GetSetting("pt4", "rechnung", "XDatum", "-")
        ' The date and the number are written only when their registry flag converts to True.
        If GetSetting("pt4", "rechnung", "datum", "-") = True Then Excel.range(cell).value = Date.Now.ToShortDateString()
        cell = GetSetting("pt4", "rechnung", "XRechnr", "-")
        If GetSetting("pt4", "rechnung", "nr", "-") = True Then
            Excel.range(cell).value = GetSetting("pt4", "rechnung", "rechnr", "1")
        End If
        ' The number is raised after it is used. Stored 41 names this invoice 41 and leaves 42 for
        ' the next one.
        SaveSetting("pt4", "rechnung", "rechnr", CStr(CInt(GetSetting("pt4", "rechnung", "rechnr", "1")) + 1))
        ' Product rows written by Button20 start at the configured XStartzeile row.
        excelline = CInt(GetSetting("pt4", "rechnung", "XStartzeile", "-"))

    End Sub

    ''' <summary>
    ''' The list is refreshed after creating the invoice so that the new file shows up.
    ''' </summary>
    Private Sub Button16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        rechnung_öffnen()
        rechnungen_laden()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim v As Single
        tspan = Date.Now.Subtract(messbeginn)

        Label80.Text = Format(tspan.Hours, "00") & ":" + Format(tspan.Minutes, "00") & ":" & Format(tspan.Seconds, "00")
        ' Speed is the raw reading scaled by vmax / auflösung. With vmax 20 and auflösung 1000, a
        ' reading of 500 gives 10 km/h.
        v = vmax / auflösung * usbint.lese_analog(1)
        If MaxSpeed < v Then
            MaxSpeed = v
        End If
        ' Strings.Left cuts the number's text to three characters, so 10.25 shows as "10." and
        ' 9.87 as "9.8".
        Label103.Text = Strings.Left(MaxSpeed, 3) & " km/h"
        ' With CheckBox7 set, the timer stops below 0.5 km/h. With CheckBox6 also set, it stops
        ' below the registry interval threshold instead.
        If CheckBox7.Checked = True Then
            If v < 0.5 Then
                Timer1.Enabled = False
            End If
            If CheckBox6.Checked = True Then
                If v < GetSetting("pt4", "Laufband", "interval", "0") Then Timer1.Enabled = False
            End If
        End If
        Label81.Text = Strings.Left(v, 3) & " km/h"
        ' Dividing km/h by 3.6 gives m/s, and the 0.5 factor treats each tick as half a second. At
        ' 10.8 km/h a tick adds 1.5 m.
        Distance = Distance + v / 3.6 * 0.5
        Label83.Text = Format(Distance, "#") & " m"
        ' The average is kilometres divided by elapsed hours. 1500 m over 600 s gives 9.0 km/h.
        Label89.Text = Format(Distance / 1000 / (tspan.TotalSeconds / 3600), "0.0") & " km/h"
        Label91.Text = "Messung läuft"
    End Sub

    ''' <summary>
    ''' This pauses or resumes Timer1 without resetting the distance or the start time.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' This clears the run totals and the interval displays and closes any open interval, but it
    ''' leaves the timers as they are.
    ''' </summary>
    Private Sub Button22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Distance = 0
        messbeginn = Date.Now
        Label93.Text = "0"
        Label99.Text = "-"
        Label100.Text = "-"
        Label101.Text = "-"
        Label102.Text = "-"
        merke = False
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Distance = 0
        ' The start time is set again when Timer2 sees the belt moving, so elapsed time and
        ' average speed leave out the wait.
        messbeginn = Date.Now
        Timer1.Enabled = False
        Timer2.Enabled = True
        Label91.Text = "Warte auf anlaufen"
    End Sub

    ''' <summary>
    ''' The start threshold is the registry interval value when CheckBox5 is set, and 0.5 km/h
    ''' otherwise.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If CheckBox5.Checked = True Then
            If vmax / auflösung * usbint.lese_analog(1) > GetSetting("pt4", "Laufband", "interval", "0") Then
                messbeginn = Date.Now
                Timer1.Enabled = True
                Timer2.Enabled = False
            End If
        Else
            If vmax / auflösung * usbint.lese_analog(1) > 0.5 Then
                messbeginn = Date.Now
                Timer1.Enabled = True
                Timer2.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' A speed below the threshold closes an interval and a speed above it opens one. A speed
    ''' exactly at the threshold does neither.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim v As Single
        v = vmax / auflösung * usbint.lese_analog(1)
        If maxvi < v Then maxvi = v
        If v < GetSetting("pt4", "Laufband", "interval", "0") Then
            kleini()
        End If
        If v > GetSetting("pt4", "Laufband", "interval", "0") Then
            grossi()

        End If

        ' Distance adds up on every tick, open interval or not. Only kleini resets it, and maxvi
        ' behaves the same way.
        IntervalDistance = IntervalDistance + v / 3.6 * 0.5

    End Sub

    ''' <summary>
    ''' kleini closes an interval. It increments the counter in Label93 and shows the peak speed,
    ''' duration, distance and average speed. The merke guard makes repeated slow ticks count only
    ''' once.
    ''' </summary>
    Sub kleini()
        If merke = False Then Exit Sub
        Label93.Text = CInt(Label93.Text) + 1
        Label99.Text = Strings.Left(maxvi, 3) & " km/h"
        tspani = Date.Now.Subtract(intervallbeginn)
        Label101.Text = Format(tspani.Hours, "00") & ":" + Format(tspani.Minutes, "00") & ":" & Format(tspani.Seconds, "00")
        Label102.Text = Format(IntervalDistance, "#") & " m"
        Label100.Text = Format(IntervalDistance / 1000 / (tspani.TotalSeconds / 3600), "0.0") & " km/h"
        IntervalDistance = 0
        maxvi = 0
        merke = False
    End Sub

    ''' <summary>
    ''' grossi records intervallbeginn only on the first fast tick after an interval has closed.
    ''' </summary>
    Sub grossi()
        If merke Then Exit Sub
        merke = True
        intervallbeginn = Date.Now


    End Sub

    ''' <summary>
    ''' The button caption follows the state of Timer3, so the same button both starts and stops the
    ''' interval counter.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Timer3.Enabled = True Then
            Timer3.Enabled = False
            Button26.Text = "Intervallzähler starten"
        Else
            Timer3.Enabled = True
            Button26.Text = "Intervallzähler anhalten"

        End If
    End Sub


End Class
