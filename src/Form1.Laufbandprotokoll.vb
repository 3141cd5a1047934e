' Both buttons need a chosen customer and dog. They build a workbook path from pfad, the folder
' Label19.Text_Label20.Text and hund, copy laufband.xls there on first use, and open it in the
' visible Excel instance. Button21 also appends the current label values and today's date as a new
' row, while Button17 only opens the workbook and reports any failure.
Partial Public Class Form1

    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Either no customer chosen or hund still at "notset" stops here, before any path is built
        ' from them.
        If kundegewählt = False Or hund = "notset" Then
            MsgBox("Bitte wählen Sie erst einen Kunden bzw. Hund aus.")
            Exit Sub
        End If

        ' The template is copied only when the file is missing, so earlier rows are never
        ' replaced.
        If System.IO.File.Exists(pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\laufband_" & hund & "_APC.xls") = False Then
            System.IO.File.Copy(pfad & "\laufband.xls", pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\laufband_" & hund & "_APC.xls")
        End If
        Excel.workbooks.Open(pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\laufband_" & hund & "_APC.xls", , False) 'open file
        Excel.Visible = True
        Dim i As Integer = 8
        ' The scan starts at row 8 and stops at the first empty cell in column A; for example,
        ' data in A8:A10 gives i = 11.
        Do Until Excel.range("A" & i).value = Nothing
            i = i + 1
        Loop
        ' Columns A–E and H of that row are filled, and F and G are left untouched.
        Excel.range("A" & i).value = Label103.Text
        Excel.range("B" & i).value = Label83.Text
        Excel.range("C" & i).value = Label89.Text
        Excel.range("D" & i).value = Label80.Text
        Excel.range("E" & i).value = Label93.Text
        ' The date is written as short-date text in the current culture.
        Excel.range("H" & i).value = Date.Now.ToShortDateString
    End Sub

    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If kundegewählt = False Or hund = "notset" Then
            MsgBox("Bitte wählen Sie erst einen Kunden bzw. Hund aus.")
            Exit Sub
        End If
        ' From here, a failed copy or open is skipped, and a message at the end tells of it.
        On Error Resume Next
        If System.IO.File.Exists(pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\laufband_" & hund & "_APC.xls") = False Then
            System.IO.File.Copy(pfad & "\laufband.xls", pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\laufband_" & hund & "_APC.xls")
        End If
        Excel.workbooks.Open(pfad & "\Kundendaten\" & Label19.Text & "_" & Label20.Text & "\laufband_" & hund & "_APC.xls", , False) 'open file
        Excel.visible = True
        ' Err holds the latest error from the copy or the open, so one message covers either.
        If Err.Number <> 0 Then MsgBox("Das Laufbandprotokoll konnte nicht geöffnet werden: " & Err.Description)
    End Sub


    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        My.Forms.Form5.Show()
    End Sub


    Private Sub Label104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label104.Click
        My.Forms.Form4.Show()
    End Sub

    Private Sub PictureBox7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox7.Paint

    End Sub

    Private Sub Label87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label87.Click

    End Sub

    Public Enum MSOfficeComponent As Integer
        MSAccess = 0
        MSExcel = 1
        MSOutlook = 2
        MSPowerPoint = 3
        MSWord = 4
    End Enum
End Class
