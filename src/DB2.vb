Imports System.IO
''' <summary>
''' The service table of the サービス設定 tab, read from サービス設定.xml in the current directory when
''' that file is there.
''' </summary>
Public Class DB2
    Inherits DataSet

    Public Sub New()
        Dim service As DataTable = Tables.Add("サービス設定")
        For Each col As String In New String() {"Address", "port", "service", "id", "pass", "key"}
            service.Columns.Add(col)
        Next
        If File.Exists("サービス設定.xml") Then service.ReadXml("サービス設定.xml")
    End Sub
End Class
