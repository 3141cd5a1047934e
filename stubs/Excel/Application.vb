' Stand-in for Microsoft Excel, which the program drives late-bound through
' CreateObject("Excel.Application"). It has only the members the program calls, and reads and
' writes the real .xls workbook with NPOI; as there is no Excel window to save from, each cell
' that is set is written back to the file at once.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.Util

<ProgId("Excel.Application")>
Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    ''' <summary>
    ''' A cell of the first sheet of the workbook opened last; fails while none is open.
    ''' </summary>
    Public Function Range(ByVal Address As String) As Range
        If Workbooks.Datei Is Nothing Then Throw New InvalidOperationException("Keine Arbeitsmappe geöffnet.")
        Return New Range(Workbooks, New CellReference(Address))
    End Function

    Public Sub Quit()
        Workbooks.Datei = Nothing
        Workbooks.Mappe = Nothing
    End Sub
End Class

Public Class Workbooks
    Friend Datei As String
    Friend Mappe As HSSFWorkbook

    Public Sub Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing)
        Using stream As New FileStream(Filename, FileMode.Open, FileAccess.Read)
            Mappe = New HSSFWorkbook(stream)
        End Using
        Datei = Filename
    End Sub
End Class

Public Class Range
    Private ReadOnly mappen As Workbooks
    Private ReadOnly zelle As CellReference

    Friend Sub New(ByVal mappen As Workbooks, ByVal zelle As CellReference)
        Me.mappen = mappen
        Me.zelle = zelle
    End Sub

    ''' <summary>
    ''' An empty cell reads as Nothing; numbers are stored as numbers, everything else as text.
    ''' </summary>
    Public Property Value As Object
        Get
            Dim zeile = mappen.Mappe.GetSheetAt(0).GetRow(zelle.Row)
            Dim z = If(zeile Is Nothing, Nothing, zeile.GetCell(zelle.Col))
            If z Is Nothing Then Return Nothing
            Select Case z.CellType
                Case NPOI.SS.UserModel.CellType.Numeric : Return z.NumericCellValue
                Case NPOI.SS.UserModel.CellType.String : Return If(z.StringCellValue = "", Nothing, z.StringCellValue)
                Case Else : Return Nothing
            End Select
        End Get
        Set(ByVal wert As Object)
            Dim blatt = mappen.Mappe.GetSheetAt(0)
            Dim zeile = If(blatt.GetRow(zelle.Row), blatt.CreateRow(zelle.Row))
            Dim z = If(zeile.GetCell(zelle.Col), zeile.CreateCell(zelle.Col))
            If wert Is Nothing Then
                z.SetCellType(NPOI.SS.UserModel.CellType.Blank)
            ElseIf IsNumeric(wert) AndAlso Not TypeOf wert Is String Then
                z.SetCellValue(CDbl(wert))
            Else
                z.SetCellValue(CStr(wert))
            End If
            Using stream As New FileStream(mappen.Datei, FileMode.Create, FileAccess.Write)
                mappen.Mappe.Write(stream)
            End Using
        End Set
    End Property
End Class
