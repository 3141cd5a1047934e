Imports Ionic.Zip

''' <summary>
''' Datensicherung: the program's data folders go into one zip file that the user chooses.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        sichern(SaveFileDialog1.FileName)
        MsgBox("Die Datensicherung wurde in " & SaveFileDialog1.FileName & " gespeichert.")
    End Sub

    Public Sub sichern(ByVal zipdatei As String)
        Using zip As New ZipFile(System.Text.Encoding.UTF8)
            For Each ordner As String In New String() {"Kunden", "Kundendaten", "Hundertf", "rtf", "Produkte"}
                zip.AddDirectory(Form1.pfad & "\" & ordner, ordner)
            Next
            zip.Save(zipdatei)
        End Using
    End Sub

End Class
