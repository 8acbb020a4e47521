' Holds the form's shared state, which is three ten-million-slot buffers, 27-slot character tables
' and 26-slot tables of flags, singles and counts, and frees designer components on disposal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound is the top index, so this allocates 10,000,000 entries when each form is created.
    ''' </summary>
    Dim txtline(9999999) As String
    ''' <summary>
    ''' 27 slots, indices 0 to 26, one more than the tables below.
    ''' </summary>
    Dim stdchr(26) As Char
    Dim enc(26) As Char
    Dim dec(26) As Char
    Dim stdchrset(25) As Boolean
    Dim statproz(25) As Single
    Dim statcount(25) As Long

    Dim bigrammcount(9999999) As Long
    Dim dif(9999999) As Long
    Dim difmod(100) As Long
    Dim fadeout As Boolean = False
    Dim fade As Double = 1
    Dim oktoclose As Boolean = False
    Dim zeile As Long
    Dim anzahl As Long
    Dim schleif As Long
    Dim startline As Long
    Dim dualzahl As String
    Dim teiler As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only when Dispose is called explicitly and the designer created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.

End Class
