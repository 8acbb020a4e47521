Module iofunk1
    ''' <summary>
    ''' Lines are stored from index 1, so index 0 stays unused and at most 9999999 lines fit.
    ''' </summary>
    Public txtline(9999999) As String 'Array der Textzeilen
    Public zeilen As Long 'Anzahl der Zeilen

    Public Sub readfile(ByVal filename As String)
        Dim zeile As String
        ' Reads with the system's default ANSI code page.
        Dim reader As New System.IO.StreamReader(filename, System.Text.Encoding.Default)
        zeile = reader.ReadLine
        zeilen = 0
        ' An empty file leaves zeilen at 0.
        Do Until zeile Is Nothing
            zeilen += 1
            txtline(zeilen) = zeile
            'line-by-line readin
            zeile = reader.ReadLine()
        Loop
        reader.Close()
    End Sub
    Public Sub writefile(ByVal filename As String)
        Dim i As Long
        ' Writes with the same ANSI code page that readfile reads.
        Using sw As System.IO.StreamWriter = New System.IO.StreamWriter(filename, False, System.Text.Encoding.Default)
            For i = 1 To zeilen
                sw.WriteLine(txtline(i))
            Next
            sw.Close()
        End Using
    End Sub
End Module
