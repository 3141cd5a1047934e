Imports System.IO

''' <summary>The INI rules the program rests on, through IniFile's own functions.</summary>
Public Class IniFileTests
    Implements IDisposable

    ''' <summary>
    ''' The GUID in the name gives each test its own file in the temp folder, and Dispose deletes it
    ''' afterwards.
    ''' </summary>
    Private ReadOnly ini As String = Path.Combine(Path.GetTempPath(), "SelmeLin-" & Guid.NewGuid().ToString("N") & ".ini")

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(ini)
    End Sub

    <Fact>
    Public Sub Abschnitte_in_Dateireihenfolge_neue_am_Ende()
        ' A missing file yields a single empty string, and the lists below show the empty entry
        ' after the section names as well.
        Assert.Equal(New String() {""}, IniFile.schlüssel(ini))
        IniFile.schreibe(ini, "Kunde", "Name", "Huber")
        IniFile.schreibe(ini, "Bärli", "Name", "Bärli")
        IniFile.schreibe(ini, "Anton", "Name", "Anton")
        ' Writing to an existing section changes it in place, so Kunde stays first though it was
        ' written to last.
        IniFile.schreibe(ini, "Kunde", "Vorname", "Eva")

        Assert.Equal(New String() {"Kunde", "Bärli", "Anton", ""}, IniFile.schlüssel(ini))
        Assert.Equal("Eva", IniFile.ReadValue(ini, "Kunde", "Vorname", "-"))
    End Sub

    <Fact>
    Public Sub Namen_ohne_Gross_und_Kleinschreibung_Wert_ersetzt_Standard_wenn_fehlend()
        Assert.Equal("fehlt", IniFile.ReadValue(ini, "Kunde", "Name", "fehlt"))
        ' Section and key names match regardless of case: the second write replaces the value, and
        ' the section keeps its first spelling, kunde.
        IniFile.schreibe(ini, "kunde", "NAME", "Huber")
        IniFile.schreibe(ini, "Kunde", "Name", "Maier")

        Assert.Equal("Maier", IniFile.ReadValue(ini, "KUNDE", "name", "-"))
        Assert.Equal(New String() {"kunde", ""}, IniFile.schlüssel(ini))
        Assert.Equal("fehlt", IniFile.ReadValue(ini, "Kunde", "Ort", "fehlt"))
        ' A Nothing default reads back as an empty string, and a default of 2000 characters comes
        ' back cut to 1023.
        Assert.Equal("", IniFile.ReadValue(ini, "Kunde", "Ort", Nothing))
        Assert.Equal(1023, IniFile.ReadValue(ini, "Kunde", "Ort", New String("x"c, 2000)).Length)
    End Sub

    <Fact>
    Public Sub Löschen_entfernt_den_Abschnitt_und_Nothing_den_Schlüssel()
        IniFile.schreibe(ini, "Kunde", "Name", "Huber")
        IniFile.schreibe(ini, "Bello", "Name", "Bello")
        IniFile.schreibe(ini, "Bello", "Rasse", "Dackel")
        IniFile.schreibe(ini, "Rex", "Name", "Rex")

        Assert.True(IniFile.löschen(ini, "Bello"))
        ' Writing Nothing removes the key but not the section, so Rex stays listed with no Name.
        IniFile.schreibe(ini, "Rex", "Name", Nothing)

        Assert.Equal(New String() {"Kunde", "Rex", ""}, IniFile.schlüssel(ini))
        Assert.Equal("-", IniFile.ReadValue(ini, "Bello", "Rasse", "-"))
        Assert.Equal("-", IniFile.ReadValue(ini, "Rex", "Name", "-"))
        Assert.Equal("Huber", IniFile.ReadValue(ini, "Kunde", "Name", "-"))
    End Sub
End Class
