' Stand-in for AquaPC, the outside program that SelmeLin starts from the folder in the setting
' aquapc/setup/pfad (the treadmill picture). It only opens a window that says what it is.
Module AquaPC
    Sub Main()
        Dim fenster As New Form
        fenster.Text = "AquaPC"
        fenster.Width = 450
        fenster.Controls.Add(New Label With {.Text = "Platzhalter: Dieses Programm steht hier für AquaPC.", .AutoSize = True, .Left = 20, .Top = 20})
        Application.Run(fenster)
    End Sub
End Module
