' Sets the form's starting flags, empty coordinate strings and a new DB2 before
' InitializeComponent builds the controls.
Partial Public Class frmViewtable
    Inherits System.Windows.Forms.Form

    Public Sub New()
        firstFlg = 1
        setteiflg = 1
        _lat = ""
        _lng = ""
        dset2 = New DB2()
        areasavecheck = False
        InitializeComponent()
    End Sub

End Class
