<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program reads and writes its files in the current directory, so each test starts in a new
''' empty folder, and forms are shown on the test's thread.
''' </summary>
Module Work
    Sub NewFolder()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "GPShelper" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
    End Sub

    ''' <summary>
    ''' Writes one vehicle, 101 with SIM 0901 and person 山田, and one area, 本社.
    ''' </summary>
    Sub WriteData()
        NewFolder()
        File.WriteAllText("車輛.xml", "<GPSDataSet><carlist><seq>1</seq><車輛番号>101</車輛番号><SIM>0901</SIM><担当者>山田</担当者></carlist></GPSDataSet>")
        File.WriteAllText("顧客リスト.xml", "<GPSDataSet><顧客リスト><顧客名>本社</顧客名></顧客リスト></GPSDataSet>")
    End Sub

    Function ShowView(ByVal db As DB) As frmViewtable
        Dim view As New frmViewtable()
        view.dset1 = db.getdset()
        view.Show()
        Pump(300)
        Return view
    End Function

    ''' <summary>
    ''' Handles the thread's window messages until done returns True or ms milliseconds pass.
    ''' </summary>
    Sub Pump(ByVal ms As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' The values of one column in the rows of the grid's table. Mono's grid adds a pending row of its
    ''' own when its tab is shown; that row and the grid's new row are left out.
    ''' </summary>
    Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) TypeOf r.DataBoundItem Is DataRowView AndAlso Not CType(r.DataBoundItem, DataRowView).IsNew).Select(Function(r) r.Cells(name).Value.ToString()).ToArray()
    End Function
End Module
