''' <summary>
''' Links a Groupkey to a ServerKey; the parameterless constructor sets both fields to empty strings
''' rather than leaving them null.
''' </summary>
Public Class groupserver
    Public Groupkey As String
    Public ServerKey As String

    Public Sub New(groupkeyv As String, groupserverkey As String)
        Groupkey = groupkeyv
        ServerKey = groupserverkey
    End Sub
    Public Sub New()
        Groupkey = ""
        ServerKey = ""
    End Sub
End Class
