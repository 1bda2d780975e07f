''' <summary>
''' Reads a settings file of [SECTION] headers and KEY=VALUE lines, such as CFG_MULTISERVER.INI.
''' Section and key names match without regard to case; lines starting with ; or # are comments.
''' </summary>
Public Class IniFile
    Private ReadOnly iniPath As String
    Private ReadOnly values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal path As String)
        iniPath = path
        If Not IsCFGFileExit Then
            Return
        End If
        Dim section As String = ""
        For Each rawLine As String In System.IO.File.ReadAllLines(iniPath)
            Dim line As String = rawLine.Trim()
            If line = "" OrElse line.StartsWith(";") OrElse line.StartsWith("#") Then
                Continue For
            End If
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                section = line.Substring(1, line.Length - 2).Trim()
                Continue For
            End If
            Dim eq As Integer = line.IndexOf("="c)
            If eq <= 0 Then
                Continue For
            End If
            Dim key As String = line.Substring(0, eq).Trim()
            Dim value As String = line.Substring(eq + 1).Trim()
            ' A value written in quotes is read without them.
            If value.Length >= 2 AndAlso value.StartsWith("""") AndAlso value.EndsWith("""") Then
                value = value.Substring(1, value.Length - 2)
            End If
            ' The first occurrence of a key in a section wins.
            If Not values.ContainsKey(section & vbNullChar & key) Then
                values.Add(section & vbNullChar & key, value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' True when the settings file exists.
    ''' </summary>
    Public ReadOnly Property IsCFGFileExit As Boolean
        Get
            Return System.IO.File.Exists(iniPath)
        End Get
    End Property

    ''' <summary>
    ''' The key's value in the section, or defaultValue when the section or key is absent.
    ''' </summary>
    Public Function GetString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        Dim value As String = Nothing
        If values.TryGetValue(section & vbNullChar & key, value) Then
            Return value
        End If
        Return defaultValue
    End Function
End Class
