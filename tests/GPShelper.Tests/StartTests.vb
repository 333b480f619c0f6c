''' <summary>
''' Runs Main on its own STA thread, waits for the vehicle grid to fill, adds a vehicle and an area
''' on the form's thread, closes both windows and checks that Main saved both on exit.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainLoadsTheDataOpensBothWindowsAndSavesOnClose()
        WriteData()
        Dim main As New Threading.Thread(AddressOf Program.Main)
        main.SetApartmentState(Threading.ApartmentState.STA)
        main.Start()
        Dim view As frmViewtable = Nothing
        ' A count above 1 means the data row is there besides the grid's new row.
        Pump(20000, Function()
                        view = Application.OpenForms.OfType(Of frmViewtable).FirstOrDefault()
                        Return view IsNot Nothing AndAlso view.dgv1_carlist.Rows.Count > 1
                    End Function)
        Assert.NotNull(view)
        Dim history As frmAvmGrid = Application.OpenForms.OfType(Of frmAvmGrid).Single()
        ' The forms belong to Main's thread, so they are used through Invoke.
        view.Invoke(Sub()
                        Assert.Equal({"101"}, Column(view.dgv1_carlist, "車輛番号"))
                        Assert.Equal({"本社"}, Column(view.dgv2_erea, "顧客名"))
                        Assert.Same(view.dset1, history.dset1)
                        view.dset1.Tables("carlist").Rows.Add(2, "102")
                        view.dset1.Tables("顧客リスト").Rows.Add("支店")
                        history.Close()
                        view.Close()
                    End Sub)
        Assert.True(main.Join(10000))
        Dim db As New DB()
        Assert.Equal(2, db.getcartable().Rows.Count)
        Assert.Equal(2, db.getshoptable().Rows.Count)
    End Sub
End Class
