Imports System.IO
Imports System.Reflection
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.Util

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in the program folder that the build lays out beside SelmeLin.exe, with empty
''' data folders and the stand-ins registered as the README's start command registers them;
''' Starten then creates Form1 as My.Application does.
''' </summary>
Public MustInherit Class Programmtest
    Implements IDisposable

    Protected ReadOnly Ordner As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    Private ReadOnly produkte() As Byte = File.ReadAllBytes(Path.Combine(Ordner, "Produkte", "standart.pt4"))

    Protected Sub New()
        For Each unterordner As String In New String() {"Kunden", "Kundendaten", "Hundertf", "rtf"}
            If Directory.Exists(Path.Combine(Ordner, unterordner)) Then Directory.Delete(Path.Combine(Ordner, unterordner), True)
            Directory.CreateDirectory(Path.Combine(Ordner, unterordner))
        Next
        File.Delete(Path.Combine(Ordner, "analog.txt"))
        Directory.SetCurrentDirectory(Ordner)
        ' Every test starts as the first start in its folder: no settings left from another test.
        For Each programm As String In {"pt4", "aquapc"}
            Try
                DeleteSetting(programm)
            Catch ex As ArgumentException
            End Try
        Next
        Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("Excel.Application").Close()
        Environment.SetEnvironmentVariable("K8055_ANALOG", Path.Combine(Ordner, "analog.txt"))
    End Sub

    Protected Function Starten() As Form1
        Dim f As Form1 = Global.SelmeLin.My.MyProject.Forms.Form1
        f.Show()
        Assert.False(f.IsDisposed)
        Return f
    End Function

    ''' <summary>A client file with its notes and data folder; zeilen follow the [Kunde] keys.</summary>
    Protected Sub Kunde(ByVal name As String, ByVal vorname As String, ParamArray zeilen() As String)
        File.WriteAllText(Path.Combine(Ordner, "Kunden", name & "," & vorname & ".ini"), "[Kunde]" & vbCrLf & "Name=" & name & vbCrLf & "Vorname=" & vorname & vbCrLf & String.Join(vbCrLf, zeilen) & vbCrLf)
        File.Copy(Path.Combine(Ordner, "neu.ktf"), Path.Combine(Ordner, "rtf", name & "," & vorname & ".ktf"))
        Directory.CreateDirectory(Path.Combine(Ordner, "Kundendaten", name & "_" & vorname))
    End Sub

    Protected Shared Sub Wählen(ByVal f As Form1, ByVal eintrag As String)
        f.ListBox1.SelectedItem = eintrag
        f.Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' Starts with the client Huber,Eva chosen; zeilen follow her [Kunde] keys and hold her dog
    ''' Bello, whose record file gets the sections given.
    ''' </summary>
    Protected Function Huber_mit_Bello(ByVal abschnitte() As String, ParamArray zeilen() As String) As Form1
        Kunde("Huber", "Eva", zeilen)
        Hundekartei("Huber,Eva,Bello", abschnitte)
        Dim f As Form1 = Starten()
        Wählen(f, "Huber,Eva")
        Return f
    End Function

    ''' <summary>A dog's record file with the sections given, between the markers ##1## to ##12##.</summary>
    Protected Sub Hundekartei(ByVal datei As String, ParamArray abschnitte() As String)
        Dim rtf As String = "{\rtf1\ansi "
        For i As Integer = 1 To 12
            rtf &= "##" & i & "##\par " & If(i <= abschnitte.Length, abschnitte(i - 1) & "\par ", "")
        Next
        File.WriteAllText(Path.Combine(Ordner, "Hundertf", datei & ".htf"), rtf & "}")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.SelmeLin.My.MyProject.Forms.Form1 = Nothing
        Global.SelmeLin.My.MyProject.Forms.Form2 = Nothing
        Global.SelmeLin.My.MyProject.Forms.Form3 = Nothing
        Global.SelmeLin.My.MyProject.Forms.Form4 = Nothing
        File.WriteAllBytes(Path.Combine(Ordner, "Produkte", "standart.pt4"), produkte)
    End Sub

    ''' <summary>Raises an event of a control or timer the way Windows Forms raises it, e.g. "OnClick".</summary>
    Protected Shared Sub Auslösen(ByVal ziel As Object, ByVal methode As String)
        ziel.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(ziel, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs aktion and answers every message box or dialog that it opens with antwort, so that no
    ''' test waits on one; returns how many were answered. OK is given as a user gives it, through
    ''' the accept button: Mono's file dialog returns OK only that way, and only once it has drawn
    ''' its pictures' thumbnails (hence the pause before an answer).
    ''' </summary>
    Protected Shared Function Beantworten(ByVal antwort As DialogResult, ByVal aktion As Action) As Integer
        Dim anzahl As Integer = 0
        Dim uhr As New Timer With {.Interval = 200}
        AddHandler uhr.Tick, Sub()
                                 For Each fenster As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                     If fenster.Modal And fenster.Visible Then
                                         If antwort = DialogResult.OK AndAlso fenster.AcceptButton IsNot Nothing Then fenster.AcceptButton.PerformClick() Else fenster.DialogResult = antwort
                                         anzahl += 1
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            uhr.Dispose()
        End Try
        Return anzahl
    End Function

    ''' <summary>Shows the treadmill panel through its picture, with no AquaPC registered.</summary>
    Protected Shared Sub Laufband(ByVal f As Form1)
        Assert.Equal(1, Beantworten(DialogResult.OK, Sub() Auslösen(f.PictureBox4, "OnClick")))
    End Sub

    Protected Sub Analogwert(ByVal wert As Integer)
        File.WriteAllText(Path.Combine(Ordner, "analog.txt"), CStr(wert))
    End Sub

    ''' <summary>Reads one cell of the first sheet of a workbook, as the Excel stand-in writes it.</summary>
    Protected Shared Function Zelle(ByVal datei As String, ByVal adresse As String) As String
        Using stream As New FileStream(datei, FileMode.Open, FileAccess.Read)
            Dim z As New CellReference(adresse)
            Dim zeile = New HSSFWorkbook(stream).GetSheetAt(0).GetRow(z.Row)
            Return If(zeile Is Nothing OrElse zeile.GetCell(z.Col) Is Nothing, Nothing, zeile.GetCell(z.Col).ToString())
        End Using
    End Function
End Class
