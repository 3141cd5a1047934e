' Holds the form's state fields and, on disposal, releases the designer's component container
' before disposing the base form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim kundegewählt As Boolean = False
    Dim hund As String = "notset"
    Dim grastatus As Single = 1
    Dim g As Graphics
    Dim speicherstatus As Boolean = True
    Dim laufband As Boolean = False
    Dim MaxSpeed As Single = 0
    Dim Demo As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only when disposing is true and designer components were
        ' actually created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
End Class
