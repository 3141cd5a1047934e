Imports System.IO

Public Class StartTest
    Inherits Programmtest

    <Fact>
    Public Sub Start_listet_die_Kunden_und_die_Produkte()
        File.WriteAllText(Path.Combine(Ordner, "Kunden", "Huber,Eva.ini"), "[Kunde]" & vbCrLf & "Name=Huber" & vbCrLf & "Vorname=Eva" & vbCrLf)

        Dim f As Form1 = Starten()

        Assert.Equal(New Object() {"Huber,Eva"}, f.ListBox1.Items.Cast(Of Object).ToArray())
        Assert.Equal(New Object() {"Physiotherapie", "Unterwasserlaufband", "Gelenköl", "Anfahrt"}, f.ListBox2.Items.Cast(Of Object).ToArray())
        Assert.True(f.Visible)
    End Sub
End Class
