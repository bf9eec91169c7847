Imports System.IO
Imports System.Text

''' <summary>
''' Reads and writes "key=value" lines in the "[section]"s of one INI file. Section and key names
''' are matched without regard to case, as in the Windows profile functions.
''' </summary>
Public Class clsIniDatei

    ''' <summary>
    ''' Full path of the INI file.
    ''' </summary>
    Public Pfad As String

    ''' <summary>
    ''' Returns the value of strKey in strSection, cut to at most intSize characters, or strDefault
    ''' when the file, the section or the key is missing.
    ''' </summary>
    Public Function WertLesen(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal intSize As Integer) As String
        Dim strValue As String = strDefault
        If File.Exists(Pfad) Then
            Dim strLines() As String = File.ReadAllLines(Pfad, Encoding.Default)
            Dim intLine As Integer = findKey(strLines, strSection, strKey)
            If intLine >= 0 Then
                strValue = strLines(intLine).Substring(strLines(intLine).IndexOf("="c) + 1).Trim()
            End If
        End If
        If strValue.Length > intSize Then strValue = strValue.Substring(0, intSize)
        Return strValue
    End Function

    ''' <summary>
    ''' Sets strKey in strSection to strValue: it replaces the key's line, adds the key at the end
    ''' of the section, or adds the section at the end of the file, which is created when absent.
    ''' Every other line stays as it was.
    ''' </summary>
    Public Sub WertSchreiben(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String)
        Dim lstLines As New List(Of String)
        If File.Exists(Pfad) Then lstLines.AddRange(File.ReadAllLines(Pfad, Encoding.Default))
        Dim strLine As String = strKey & "=" & strValue
        Dim intLine As Integer = findKey(lstLines.ToArray(), strSection, strKey)

        If intLine >= 0 Then
            lstLines(intLine) = strLine
        Else
            Dim intSection As Integer = lstLines.FindIndex(Function(s) isSection(s, strSection))
            If intSection >= 0 Then
                ' After the last non-blank line of the section.
                Dim intEnd As Integer = intSection
                For intI As Integer = intSection + 1 To lstLines.Count - 1
                    If isSection(lstLines(intI), Nothing) Then Exit For
                    If lstLines(intI).Trim() <> "" Then intEnd = intI
                Next
                lstLines.Insert(intEnd + 1, strLine)
            Else
                lstLines.Add("[" & strSection & "]")
                lstLines.Add(strLine)
            End If
        End If

        File.WriteAllLines(Pfad, lstLines, Encoding.Default)
    End Sub

    ''' <summary>
    ''' True when strLine is a section header, and it names strSection when that is given.
    ''' </summary>
    Private Shared Function isSection(ByVal strLine As String, ByVal strSection As String) As Boolean
        Dim strTrim As String = strLine.Trim()
        If Not (strTrim.StartsWith("[") And strTrim.EndsWith("]")) Then Return False
        Return strSection Is Nothing OrElse String.Equals(strTrim.Substring(1, strTrim.Length - 2).Trim(), strSection, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Index of the line of strKey in strSection, or -1.
    ''' </summary>
    Private Shared Function findKey(ByVal strLines() As String, ByVal strSection As String, ByVal strKey As String) As Integer
        Dim bolInSection As Boolean = False
        For intI As Integer = 0 To strLines.Length - 1
            If isSection(strLines(intI), Nothing) Then
                bolInSection = isSection(strLines(intI), strSection)
            ElseIf bolInSection And strLines(intI).Contains("=") Then
                If String.Equals(strLines(intI).Substring(0, strLines(intI).IndexOf("="c)).Trim(), strKey, StringComparison.OrdinalIgnoreCase) Then Return intI
            End If
        Next
        Return -1
    End Function

End Class
