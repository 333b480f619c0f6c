Imports System.IO
Imports System.Text
''' <summary>
''' Reads INI files in place of kernel32's GetPrivateProfileString, which is not to be had here.
''' </summary>
Public Class IniFileHandler
    ''' <summary>
    ''' Copies the value of key under [section] into ret, at most size - 1 characters, or def when
    ''' the file, the section or the key is missing. Names are compared without case. Returns the
    ''' number of characters copied.
    ''' </summary>
    Public Shared Function GetPrivateProfileString(ByVal section As String, ByVal key As String, ByVal def As String, ByVal ret As StringBuilder, ByVal size As UInt32, ByVal fileName As String) As UInt32
        Dim value As String = def
        If File.Exists(fileName) Then
            Dim insection As Boolean = False
            For Each line As String In File.ReadAllLines(fileName)
                Dim s As String = line.Trim()
                Dim eq As Integer = s.IndexOf("=")
                If s.StartsWith("[") AndAlso s.EndsWith("]") Then
                    insection = String.Compare(s.Substring(1, s.Length - 2).Trim(), section, True) = 0
                ElseIf insection AndAlso eq > 0 Then
                    If String.Compare(s.Substring(0, eq).Trim(), key, True) = 0 Then
                        value = s.Substring(eq + 1).Trim()
                        Exit For
                    End If
                End If
            Next
        End If
        If value.Length > size - 1 Then value = value.Substring(0, size - 1)
        ret.Length = 0
        ret.Append(value)
        Return value.Length
    End Function
End Class
