''' <summary>
''' Programmeinstellungen: each text box names its setting of "pt4" in Tag as
''' "Abschnitt/Schlüssel", the names under which Form1 reads it.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A setting not yet saved shows what Form1 uses in its place.
        TextBox6.Text = Form1.datensatz
        For Each feld As Control In Me.Controls
            If TypeOf feld Is TextBox Then
                feld.Text = GetSetting("pt4", Split(feld.Tag, "/")(0), Split(feld.Tag, "/")(1), feld.Text)
            End If
        Next
        CheckBox1.Checked = GetSetting("pt4", "rechnung", "datum", "true")
        CheckBox2.Checked = GetSetting("pt4", "rechnung", "nr", "true")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each feld As Control In Me.Controls
            If TypeOf feld Is TextBox Then
                SaveSetting("pt4", Split(feld.Tag, "/")(0), Split(feld.Tag, "/")(1), feld.Text)
            End If
        Next
        SaveSetting("pt4", "rechnung", "datum", LCase(CheckBox1.Checked))
        SaveSetting("pt4", "rechnung", "nr", LCase(CheckBox2.Checked))
        Me.Close()
    End Sub

End Class
