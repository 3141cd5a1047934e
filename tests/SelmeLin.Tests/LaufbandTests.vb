''' <summary>
''' The treadmill panel with the card stand-in's reading: the default settings scale a reading of
''' 100 to 3,4 / 200 * 100 = 1,7 km/h, and an interval opens above 1,5 km/h.
''' </summary>
Public Class LaufbandTests
    Inherits Programmtest

    ''' <summary>
    ''' Panel starts the program and opens the treadmill view, answering the one message that
    ''' Laufband expects.
    ''' </summary>
    Private Function Panel() As Form1
        Dim f As Form1 = Starten()
        Laufband(f)
        Return f
    End Function

    <Fact>
    Public Sub Bild_zeigt_das_Laufband_und_verlangt_AquaPC()
        Dim f As Form1 = Panel()

        Assert.True(f.GroupBox3.Visible And Not f.GroupBox1.Visible And Not f.GroupBox2.Visible)
    End Sub

    <Fact>
    Public Sub Messung_beginnt_wenn_das_Band_anläuft()
        Dim f As Form1 = Panel()
        f.Button24.PerformClick()
        Assert.Equal("Warte auf anlaufen", f.Label91.Text)

        ' With the default scale, 20 reads as 3,4 / 200 * 20 = 0,34 km/h and does not start; 40
        ' reads as 0,68 km/h and passes control from the waiting Timer2 to the measuring Timer1.
        Analogwert(20)
        Auslösen(f.Timer2, "OnTick")
        Assert.True(f.Timer2.Enabled And Not f.Timer1.Enabled)

        Analogwert(40)
        Auslösen(f.Timer2, "OnTick")
        Assert.True(f.Timer1.Enabled And Not f.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub Mit_Intervallstart_beginnt_die_Messung_erst_über_dem_Intervall()
        Dim f As Form1 = Panel()
        f.CheckBox5.Checked = True
        f.Button24.PerformClick()

        ' With interval start, 80 reads as 1,36 km/h, below the interval, and 100 as 1,7 km/h,
        ' above it.
        Analogwert(80)
        Auslösen(f.Timer2, "OnTick")
        Assert.False(f.Timer1.Enabled)

        Analogwert(100)
        Auslösen(f.Timer2, "OnTick")
        Assert.True(f.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Messung_zeigt_Geschwindigkeit_Höchstwert_und_Strecke()
        Dim f As Form1 = Panel()
        f.Button24.PerformClick()

        ' Three readings of 3,4 km/h, then one of 1,7: the current speed shows the last reading
        ' and the top speed shows the highest.
        For Each wert As Integer In {200, 200, 200, 100}
            Analogwert(wert)
            Auslösen(f.Timer1, "OnTick")
        Next

        Assert.Equal("1,7 km/h", f.Label81.Text)
        Assert.Equal("3,4 km/h", f.Label103.Text)
        Assert.Equal("2 m", f.Label83.Text)
        Assert.Equal("00:00:00", f.Label80.Text)
        Assert.Equal("Messung läuft", f.Label91.Text)
    End Sub

    <Fact>
    Public Sub Automatischer_Halt_unter_0_5_oder_mit_Intervallhalt_unter_dem_Intervall()
        Dim f As Form1 = Panel()
        f.CheckBox7.Checked = True
        f.Timer1.Enabled = True

        ' 60 reads as 1,02 km/h: above 0,5 the measurement keeps running, but with CheckBox6 it is
        ' below the 1,5 interval and stops.
        Analogwert(60)
        Auslösen(f.Timer1, "OnTick")
        Assert.True(f.Timer1.Enabled)
        f.CheckBox6.Checked = True
        Auslösen(f.Timer1, "OnTick")
        Assert.False(f.Timer1.Enabled)

        f.Timer1.Enabled = True
        f.CheckBox6.Checked = False
        ' 20 reads as 0,34 km/h, below 0,5, which stops the measurement even without interval
        ' stop.
        Analogwert(20)
        Auslösen(f.Timer1, "OnTick")
        Assert.False(f.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Pause_Fortsetzen_und_Zurücksetzen()
        Dim f As Form1 = Panel()
        f.Button24.PerformClick()
        Analogwert(200)
        Auslösen(f.Timer2, "OnTick")
        Auslösen(f.Timer1, "OnTick")
        Auslösen(f.Timer1, "OnTick")

        ' Button25 pauses and resumes by switching Timer1 off and on.
        f.Button25.PerformClick()
        Assert.False(f.Timer1.Enabled)
        f.Button25.PerformClick()
        Assert.True(f.Timer1.Enabled)

        f.Label93.Text = "3"
        ' Button22 resets the counters; the tick after it shows them as 0 and -, with a distance
        ' that has no number.
        f.Button22.PerformClick()
        Auslösen(f.Timer1, "OnTick")
        Assert.Equal(New String() {"0", "-", "-", "-", "-"}, {f.Label93.Text, f.Label99.Text, f.Label100.Text, f.Label101.Text, f.Label102.Text})
        Assert.Equal(" m", f.Label83.Text)
    End Sub

    <Fact>
    Public Sub Intervall_wird_einmal_gezählt_wenn_es_endet()
        Dim f As Form1 = Panel()
        f.Button26.PerformClick()
        Assert.True(f.Timer3.Enabled)
        Assert.Equal("Intervallzähler anhalten", f.Button26.Text)

        ' 3,4 and 1,7 km/h lie above the interval and 0,85 below it, so the interval ends at the
        ' first 50 and the second 50 does not count it again.
        For Each wert As Integer In {200, 100, 50, 50}
            Analogwert(wert)
            Auslösen(f.Timer3, "OnTick")
        Next

        Assert.Equal(New String() {"1", "3,4 km/h", "1 m", "00:00:00"}, {f.Label93.Text, f.Label99.Text, f.Label102.Text, f.Label101.Text})
        f.Button26.PerformClick()
        Assert.False(f.Timer3.Enabled)
    End Sub
End Class
