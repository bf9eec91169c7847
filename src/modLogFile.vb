' Appends a line of text to a file, creating the file when absent, and reads a whole file back as
' one string; each call opens and closes the file itself.
Imports System.IO

Module modLogFile

    Public Sub writeTextToFile(ByVal strPath As String, ByVal strText As String)
        If (File.Exists(strPath)) Then
            Using w As StreamWriter = File.AppendText(strPath)
                w.WriteLine(strText)
                ' Update the underlying file.
                w.Flush()
            End Using
        Else
            Using sw As StreamWriter = File.CreateText(strPath)
                sw.WriteLine(strText)
                ' Update the underlying file.
                sw.Flush()
            End Using
        End If
    End Sub

    Public Function readTextFromFile(ByVal strPath As String) As String
        Dim strRead As String = ""

        ' Open the file to read from.
        Using sr As StreamReader = File.OpenText(strPath)
            ' Peek returns -1 at end of stream, so an empty file returns an empty string.
            Do While sr.Peek() >= 0
                ' Every line, the last included, gets CRLF appended, so "a\nb" comes back as
                ' "a\r\nb\r\n".
                strRead = strRead & sr.ReadLine() & vbCrLf
            Loop
        End Using
        Return strRead
    End Function
End Module
