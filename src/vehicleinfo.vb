''' <summary>
''' Holds a vehicle's Number, Charge and Comment as strings; the parameterless constructor sets all
''' three to empty strings, so none starts out null.
''' </summary>
Public Class vehicleinfo
    Public Number As String
    Public Charge As String
    Public Comment As String

    Public Sub New(num As String, chargep As String, commentv As String)
        Number = num
        Charge = chargep
        Comment = commentv
    End Sub
    Public Sub New()
        Number = ""
        Charge = ""
        Comment = ""
    End Sub
End Class
