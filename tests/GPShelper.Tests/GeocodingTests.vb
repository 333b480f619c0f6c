''' <summary>
''' Checks two parts of frmCallAddress: JsToCs2.SerchAdd splits a "(lat, lng)" reply at the comma
''' into My.Settings, keeping the leading space, and sets jact to ON, while an empty reply clears
''' both; gkey is KEY from map.ini's [SETTING] section, or "0" without the file.
''' </summary>
Public Class GeocodingTests
    <Fact>
    Public Sub ThePageResultIsStoredInTheSettings()
        Dim host As New frmCallAddress.JsToCs2()
        host.SerchAdd("(35.1, 139.2)", "東京都")
        Assert.Equal({"35.1", " 139.2", "東京都", "ON"}, {GPShelper.My.Settings.jlat, GPShelper.My.Settings.jlng, GPShelper.My.Settings.jadd, GPShelper.My.Settings.jact})
        host.SerchAdd("", "")
        Assert.Equal({"", ""}, {GPShelper.My.Settings.jlat, GPShelper.My.Settings.jlng})
    End Sub

    <Fact>
    Public Sub TheMapKeyComesFromMapIni()
        Dim gkey = GetType(frmCallAddress).GetField("gkey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        NewFolder()
        Assert.Equal("0", gkey.GetValue(New frmCallAddress()))
        File.WriteAllLines("map.ini", {"[SETTING]", "KEY=abc"})
        Assert.Equal("abc", gkey.GetValue(New frmCallAddress()))
    End Sub
End Class
