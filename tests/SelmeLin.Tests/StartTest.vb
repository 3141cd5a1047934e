Imports System.IO

Public Class StartTest
    Inherits Programmtest

    <Fact>
    Public Sub Start_listet_die_Kunden_und_die_Produkte()
        ' Only the file name without ".ini" appears in ListBox1.
        File.WriteAllText(Path.Combine(Ordner, "Kunden", "Huber,Eva.ini"), "[Kunde]" & vbCrLf & "Name=Huber" & vbCrLf & "Vorname=Eva" & vbCrLf)
        ' started before in its folder, now from another working directory
        SaveSetting("pt4", "prog", "pfad", Ordner)
        ' A preset counter that startup must leave as it is.
        SaveSetting("pt4", "rechnung", "rechnr", "20000")
        Directory.SetCurrentDirectory(Path.GetTempPath())

        Dim f As Form1 = Starten()

        Assert.Equal(New Object() {"Huber,Eva"}, f.ListBox1.Items.Cast(Of Object).ToArray())
        ' The product list is expected in exactly this order.
        Assert.Equal(New Object() {"Physiotherapie", "Unterwasserlaufband", "Gelenköl", "Anfahrt"}, f.ListBox2.Items.Cast(Of Object).ToArray())
        Assert.True(f.Visible)
        Assert.Equal("20000", GetSetting("pt4", "rechnung", "rechnr"))
    End Sub
End Class
