''' <summary>
''' GPS fixes of vehicle 101 (SIM 0901). Times are given so that their text order is not their
''' time order.
''' </summary>
Public Class GpsTests
    Private ReadOnly db As DB

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with its own folder, data
    ''' files and DB.
    ''' </summary>
    Public Sub New()
        WriteData()
        db = New DB()
    End Sub

    Private Function Fix(ByVal time As String, ByVal sim As String, ByVal lat As String) As String()
        Return db.addgps({"2026/12/01 " & time, sim, lat, "139.2", "90", "30", "1"})
    End Function

    Private Shared Function Lats(ByVal rows() As DataRow) As String()
        Return rows.Select(Function(r) r("c緯度").ToString()).ToArray()
    End Function

    <Fact>
    Public Sub FixesGoToGpsOrExGpsByTheirSimAndAreShown()
        Using view As frmViewtable = ShowView(db)
            ' The last value is 1 only when the fix goes into GPS: an unknown SIM gives vehicle
            ' 000 and 0, an empty latitude gives "no" and 0.
            Assert.Equal({"101", "山田", "", "1"}, Fix("9:00:00", "0901", "35.1"))
            Assert.Equal({"000", "", "", "0"}, Fix("9:00:00", "0999", "35.1"))
            Assert.Equal({"101", "山田", "no", "0"}, Fix("9:00:00", "0901", ""))
            view.tabControl1.SelectedTab = view.tabPage3
            Pump(300)
            Assert.Equal({"101"}, Column(view.dataGridView1, "車輛番号"))
            view.tabControl1.SelectedTab = view.tabPage4
            Pump(300)
            ' The fix without a latitude shows up in ExGPS under its vehicle, after the unknown
            ' SIM's row with a blank vehicle.
            Assert.Equal({"", "101"}, Column(view.dataGridView2, "ex車輛番号"))
            Assert.Equal({"0999", "0901"}, Column(view.dataGridView2, "exSIM番号"))
        End Using
    End Sub

    <Fact>
    Public Sub LatestPreviousAndAllFixesOfAVehicle()
        Assert.Null(db.GPSrow("101"))
        Assert.Null(db.GPS2row("101"))
        Fix("9:00:00", "0901", "35.1")
        Dim one() As DataRow = db.GPS2row("101")
        ' With a single fix GPS2row returns that row as both latest and previous.
        Assert.Same(one(0), one(1))
        ' Added out of time order, so the latest must come from the time, not from insertion.
        Fix("11:00:00", "0901", "35.3")
        Fix("10:00:00", "0901", "35.2")
        Assert.Equal("35.3", db.GPSrow("101")("c緯度"))
        Assert.Equal({"35.3", "35.2"}, Lats(db.GPS2row("101")))
        ' As text 9:00:00 sorts after 11:00:00, so 35.1 coming last shows the sort is by time.
        Assert.Equal({"35.3", "35.2", "35.1"}, Lats(db.GPSrows("101")))
        Assert.Equal({"35.1", "35.2", "35.3"}, Lats(db.GPSrowsasc("101")))
        Assert.Null(db.GPSrows("102"))
    End Sub

    <Fact>
    Public Sub DisplayStringsOfTheLatestFix()
        Assert.Equal(Enumerable.Repeat("", 7), db.GPS4disp("101", "t"))
        Fix("9:00:00", "0901", "35.1")
        Fix("10:00:00", "0901", "35.2")
        Dim shown() As String = db.GPS4disp("101", "t")
        ' Index 2 holds the time and is checked as a date, so its text format does not matter.
        Assert.Equal({"101", "t", "35.2", "139.2", "90", "30"}, shown.Take(2).Concat(shown.Skip(3)))
        Assert.Equal(CDate("2026/12/01 10:00:00"), CDate(shown(2)))
    End Sub

    <Fact>
    Public Sub ClearKeepsExGpsAndSaveWritesBoth()
        Fix("9:00:00", "0901", "35.1")
        Fix("9:00:00", "0999", "35.1")
        Directory.CreateDirectory("xml")
        db.savegps()
        Assert.Single(Directory.GetFiles("xml", "GPS_*.xml"))
        Assert.Single(Directory.GetFiles("xml", "ExGPS_*.xml"))
        ' cleargps empties GPS only; ExGPS keeps the unknown SIM's fix.
        db.cleargps()
        Assert.Equal(0, db.getdset().Tables("GPS").Rows.Count)
        Assert.Equal(1, db.getdset().Tables("ExGPS").Rows.Count)
    End Sub
End Class
