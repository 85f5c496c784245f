Imports System.IO

''' <summary>
''' One language file in INI form: [SECTION] header lines and KEY=Text lines. Keys before the
''' first header are global. A lookup of a key that the file lacks throws.
''' </summary>
Public Class Language
    Private ReadOnly Texts As New Dictionary(Of String, String)

    Public Sub New(ByVal FileName As String)
        Dim Section As String = ""
        For Each Line As String In File.ReadAllLines(FileName)
            Line = Line.Trim()
            If Line.StartsWith("[") And Line.EndsWith("]") Then
                Section = Line.Substring(1, Line.Length - 2)
            ElseIf Line.Contains("=") Then
                Dim Pos As Integer = Line.IndexOf("=")
                Texts(Section & "/" & Line.Substring(0, Pos).Trim()) = Line.Substring(Pos + 1).Trim()
            End If
        Next
    End Sub

    Public Function GetString(ByVal Key As String) As String
        Return GetString2("", Key)
    End Function

    Public Function GetString2(ByVal Section As String, ByVal Key As String) As String
        Return Texts(Section & "/" & Key)
    End Function

    Public Function GetBoolean(ByVal Key As String) As Boolean
        Return Boolean.Parse(GetString(Key))
    End Function
End Class
