''' <summary>
''' The vehicle list, the area list and the service table of the 情報 window.
''' </summary>
Public Class ListTests
    <Fact>
    Public Sub VehiclesAreShownAddedSavedAndReadBack()
        WriteData()
        Dim db As New DB()
        Using view As frmViewtable = ShowView(db)
            Assert.Equal({"101"}, Column(view.dgv1_carlist, "車輛番号"))
            ' A row added through the grid's DataSource reaches the table that savecar writes, as
            ' the read-back shows.
            CType(view.dgv1_carlist.DataSource, DataTable).Rows.Add(2, "102")
            db.addcar({"3", "103", "0903", "佐藤", "", ""})
            db.savecar()
        End Using
        Assert.Equal({"101", "102", "103"}, New DB().getcartable().Rows.Cast(Of DataRow).Select(Function(r) r("車輛番号").ToString()))
    End Sub

    <Fact>
    Public Sub DuplicateOrEmptyVehicleNumbersAreRefused()
        WriteData()
        Dim db As New DB()
        ' The vehicle number must be unique and may not be empty; neither refused row stays in the
        ' table.
        Assert.Throws(Of ConstraintException)(Sub() db.addcar({"2", "101"}))
        Assert.Throws(Of NoNullAllowedException)(Sub() db.addcar({"3"}))
        Assert.Equal(1, db.getcartable().Rows.Count)
    End Sub

    <Fact>
    Public Sub ScaleIsMappedByItsFirstTwoCharactersTheLastMatchWinning()
        WriteData()
        Dim db As New DB()
        db.addcar({"2", "102", "", "", "", "ab1"})
        db.addcar({"3", "103", "", "", "", "ab"})
        ' 102's "ab1" shares "ab" with ab5 and ab9 and takes the last, ab9; 103's "ab" is left as
        ' it was.
        db.setscale4car(New ArrayList From {"ab5", "cd1", "ab9"})
        Assert.Equal("ab9", db.getcartable().Rows.Find("102")("縮尺"))
        Assert.Equal("ab", db.getcartable().Rows.Find("103")("縮尺"))
    End Sub

    <Fact>
    Public Sub AreasAreShownAndSavedWithTheirBackup()
        WriteData()
        Dim db As New DB()
        Using view As frmViewtable = ShowView(db)
            Assert.Equal({"本社"}, Column(view.dgv2_erea, "顧客名"))
            db.addshop({"支店"})
            db.saveshop()
        End Using
        ' Reading 2 rows after the main file is deleted shows saveshop also wrote the backup
        ' 顧客back.xml.
        Assert.Contains("支店", File.ReadAllText("顧客リスト.xml"))
        File.Delete("顧客リスト.xml")
        Assert.Equal(2, New DB().getshoptable().Rows.Count)
    End Sub

    <Fact>
    Public Sub AnEmptyAreaListOverwritesNeitherFile()
        WriteData()
        Dim db As New DB()
        ' With no rows saveshop writes nothing, so neither file loses its data.
        db.getshoptable().Clear()
        db.saveshop()
        Assert.Contains("本社", File.ReadAllText("顧客リスト.xml"))
        Assert.False(File.Exists("顧客back.xml"))
    End Sub

    <Fact>
    Public Sub TheBackupIsLoadedWhenTheAreaListCannotBeRead()
        WriteData()
        ' The good list becomes the backup and the main file is made unreadable; DB must fall back
        ' to the backup and still report OK_status.
        File.Move("顧客リスト.xml", "顧客back.xml")
        File.WriteAllText("顧客リスト.xml", "<broken")
        Dim db As New DB()
        Assert.True(db.OK_status)
        Assert.Equal("本社", db.getshoptable().Rows(0)("顧客名"))
    End Sub

    <Fact>
    Public Sub WithoutTheVehicleFileNoAreasAreLoaded()
        WriteData()
        ' Without the vehicle file OK_status is False and the area list is not read at all.
        File.Delete("車輛.xml")
        Dim db As New DB()
        Assert.False(db.OK_status)
        Assert.Equal(0, db.getshoptable().Rows.Count)
    End Sub

    <Fact>
    Public Sub TheServiceTableIsShownFromItsFile()
        WriteData()
        ' The XML has one サービス設定 row whose six elements are the columns DB2 creates.
        File.WriteAllText("サービス設定.xml", "<NewDataSet><サービス設定><Address>127.0.0.1</Address><port>8080</port><service>gps</service><id>u</id><pass>p</pass><key>k</key></サービス設定></NewDataSet>")
        Using view As frmViewtable = ShowView(New DB())
            Assert.Equal({"127.0.0.1", "8080", "gps", "u", "p", "k"}, {"Address", "port", "service", "id", "pass", "key"}.Select(Function(c) Column(view.DataGridView3, c).Single()))
        End Using
    End Sub
End Class
