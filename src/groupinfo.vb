''' <summary>
''' Pairs Groupkey with Simno, filled from the second constructor argument; the parameterless
''' constructor sets both to empty strings.
''' </summary>
Public Class groupinfo
    Public Groupkey As String
    Public Simno As String

    Public Sub New(groupkeyv As String, groupnamev As String)
        Groupkey = groupkeyv
        Simno = groupnamev
    End Sub
    Public Sub New()
        Groupkey = ""
        Simno = ""
    End Sub
End Class
