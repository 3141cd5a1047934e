''' <summary>
''' Shows the product chosen in Form1's product list; a new name saves a new product into
''' Form1.datensatz.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form1.ListBox2.SelectedItem = Nothing Then Exit Sub
        TextBox1.Text = Form1.ListBox2.SelectedItem
        TextBox2.Text = IniFile.ReadValue(Form1.datensatz, TextBox1.Text, "art", "1")
        TextBox3.Text = IniFile.ReadValue(Form1.datensatz, TextBox1.Text, "text", "")
        TextBox4.Text = IniFile.ReadValue(Form1.datensatz, TextBox1.Text, "preis", "")
        ' A missing "abrechnung" key shows "0", the value for which Form1 labels the unit as
        ' pieces.
        TextBox5.Text = IniFile.ReadValue(Form1.datensatz, TextBox1.Text, "abrechnung", "0")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = Nothing Then Exit Sub
        ' The product's section is the text in TextBox1, so a changed name writes a new section
        ' and nothing here removes the one under the old name.
        IniFile.schreibe(Form1.datensatz, TextBox1.Text, "art", TextBox2.Text)
        IniFile.schreibe(Form1.datensatz, TextBox1.Text, "text", TextBox3.Text)
        IniFile.schreibe(Form1.datensatz, TextBox1.Text, "preis", TextBox4.Text)
        IniFile.schreibe(Form1.datensatz, TextBox1.Text, "abrechnung", TextBox5.Text)
        ' Reloading Form1's list makes a new or renamed product appear there.
        Form1.produkte_laden()
        Me.Close()
    End Sub

End Class
