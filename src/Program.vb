Module Program
    <STAThread()> _
    Sub Main()
        ' Another copy is running; it is brought to the front instead.
        If MyProcess.ShowPrevProcess() Then Return
        Application.EnableVisualStyles()
        Dim db As New DB()
        Dim avm As New frmAvmGrid()
        avm.dset1 = db.getdset()
        avm.Show()
        Dim view As New frmViewtable()
        view.dset1 = avm.dset1
        Application.Run(view)
        db.savecar()
        db.saveshop()
    End Sub
End Module
