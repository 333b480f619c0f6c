''' <summary>
''' AVM history, settings and state, and the message window.
''' </summary>
Public Class AvmTests
    ''' <summary>
    ''' Row 102 is added second with a time an hour earlier and is still listed first, so the
    ''' history's order does not follow the time value.
    ''' </summary>
    <Fact>
    Public Sub HistoryIsSavedShownNewestFirstAndTheWindowShrinksAndExpands()
        WriteData()
        Dim db As New DB()
        db.addavmlist({"1", "101", "食事", "0901", "2026/12/01 10:00:00", "111110", "62"})
        db.addavmlist({"2", "102", "休憩", "0902", "2026/12/01 9:00:00", "111101", "61"})
        db.saveavm()
        ' The test never creates the avm folder, yet saveavm must leave exactly one AVMlist_ file
        ' in it.
        Assert.Single(Directory.GetFiles("avm", "AVMlist_*.xml"))
        Using history As New frmAvmGrid()
            history.dset1 = db.getdset()
            history.Show()
            Pump(300)
            Assert.Equal({"102", "101"}, Column(history.dgv5_avm, "AVMname"))
            ' The size is kept so that button2's restore can be compared with the size the window
            ' had before button1 shrank it.
            Dim size As Drawing.Size = history.Size
            history.button1.PerformClick()
            Assert.Equal(New Drawing.Size(120, 65), history.Size)
            Assert.True(history.button2.Visible)
            history.button2.PerformClick()
            Assert.Equal(size, history.Size)
            Assert.False(history.button2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsAreReadFromTheIniFileRightToLeft()
        NewFolder()
        ' The [other] section also has avmonevent=111111 and must be ignored; section and key
        ' names match without case and are trimmed, as " AVMOFFMSG1 = one off " shows.
        File.WriteAllLines("avm.ini", {"[other]", "avmonevent=111111", "[avmstatus]", "avmonevent=000101", "avmoffevent=100000",
                                       "alarmevent=000011", "alarmoffevent=110000", "timerevent=000001", "avmsoundloop=000100",
                                       "avmoffsoundloop=001000", "avmonmsg2=two on", " AVMOFFMSG1 = one off ", "avmsoundon3=on3.wav"})
        Dim st As New AVMStatus("avm.ini")
        Dim buttons = Enumerable.Range(1, AVMStatus.MAX_COUNT)
        ' Flags are read from the right, so avmonevent=000101 reversed is 101000, giving buttons 1
        ' to 6 the values 1,0,1,0,0,0; six values also pin MAX_COUNT at six.
        Assert.Equal({1, 0, 1, 0, 0, 0}, buttons.Select(Function(i) st.getDlgFlag(i, 1)))
        Assert.Equal({0, 0, 0, 0, 0, 1}, buttons.Select(Function(i) st.getDlgFlag(i, 0)))
        Assert.Equal({1, 1, 0, 0, 0, 0}, buttons.Select(Function(i) st.getAlertDlgFlag(i, 1)))
        Assert.Equal({0, 0, 0, 0, 1, 1}, buttons.Select(Function(i) st.getAlertDlgFlag(i, 0)))
        Assert.Equal({0, 0, 1, 0, 0, 0}, buttons.Select(Function(i) st.getLoopDlgFlag(i, 1)))
        Assert.Equal({0, 0, 0, 1, 0, 0}, buttons.Select(Function(i) st.getLoopDlgFlag(i, 0)))
        Assert.Equal({1, 0, 0, 0, 0, 0}, buttons.Select(Function(i) st.getDlgFlagt(i)))
        ' Keys absent from the file fall back to a default text for each button's messages and to
        ' an empty string for sounds.
        Assert.Equal({"1番が押されました", "two on"}, {st.getMessage(1, 1), st.getMessage(2, 1)})
        Assert.Equal({"one off", "2番が離されました"}, {st.getMessage(1, 0), st.getMessage(2, 0)})
        Assert.Equal({"on3.wav", "", ""}, {st.getSound(3, 1), st.getSound(4, 1), st.getSound(3, 0)})
    End Sub

    <Fact>
    Public Sub AMissingFileGivesTheDefaultsAndAShortFlagStringStopsTheLoad()
        NewFolder()
        Dim st As New AVMStatus("none.ini")
        Assert.Equal("6番が離されました", st.getMessage(6, 0))
        Assert.Equal(0, st.getDlgFlag(6, 1))
        ' timerevent has two characters for six buttons, and that is what stops the load.
        File.WriteAllLines("short.ini", {"[AVMSTATUS]", "avmonevent=111111", "timerevent=11"})
        ' The load shows the error in a message box; the timer closes it.
        Using closer As New Timer With {.Interval = 300, .Enabled = True}
            ' The message box is found by its caption, the file name; the ?. makes ticks before it
            ' opens do nothing.
            AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "short.ini")?.Close()
            st = New AVMStatus("short.ini")
        End Using
        ' Button 3 still gets its on flag and default message while button 4 keeps flag 0 and the
        ' bare text "4", so the load stops at button 3's missing timer character.
        Assert.Equal({1, 1, 1, 0}, {st.getDlgFlag(1, 1), st.getDlgFlagt(2), st.getDlgFlag(3, 1), st.getDlgFlag(4, 1)})
        Assert.Equal({"3番が押されました", "4"}, {st.getMessage(3, 1), st.getMessage(4, 1)})
    End Sub

    <Fact>
    Public Sub TheLowestChangedBitGivesTheKeyASetBitIsAReleaseAndAClearedBitAPress()
        Dim st As New AVMStatus("")
        ' From &H3F, the value the untouched number 8 reports, &H33 clears bits 2 and 3; the
        ' lowest, bit 2, gives key 3, and being cleared it is a press, flag 1.
        st.setAVMStatus(&H33, 7)
        Assert.Equal({3, 1}, {st.LastKeyNo(7), st.LastOnOffFlag(7)})
        st.setAVMStatus(&H33, 7)
        Assert.Equal({3, 1}, {st.LastKeyNo(7), st.LastOnOffFlag(7)})
        st.setAVMStatus(&H3B, 7)
        Assert.Equal({4, 0}, {st.LastKeyNo(7), st.LastOnOffFlag(7)})
        ' &H3B to &H7B sets only bit 6, which is reported as key 9 and, being set, as release.
        st.setAVMStatus(&H7B, 7)
        Assert.Equal({9, 0}, {st.LastKeyNo(7), st.LastOnOffFlag(7)})
        Assert.Equal({0, &H3F}, {st.LastKeyNo(8), st.LastValue(8)})
    End Sub

    <Fact>
    Public Sub TheMessageShowsVehicleAndStatusAndClosesItselfByTimer()
        NewFolder()
        Dim message As New frmAvmMes()
        message.msgtaxi("食事中", "101号車", 0, 1, "", 0)
        message.Show()
        Assert.Equal({"101号車", "食事中"}, {message.label1.Text, message.label2.Text})
        ' The window must still be open after 4.5 seconds and close itself within the next 3.
        Pump(4500)
        Assert.False(message.IsDisposed)
        Pump(3000, Function() message.IsDisposed)
        Assert.True(message.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheAlarmPlaysTheWaveFileFromSoundOnlyWhenItIsThere()
        NewFolder()
        Directory.CreateDirectory("sound")
        File.WriteAllBytes("sound\a.wav", Wave())
        ' player is private, so reflection shows whether a sound was started: only with a third
        ' argument of 1 and a file present under sound.
        Dim player = GetType(frmAvmMes).GetField("player", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c In {({1, "a.wav"}, True), ({0, "a.wav"}, False), ({1, "b.wav"}, False)}
            Using message As New frmAvmMes()
                message.msgtaxi("s", "n", c.Item1(0), 0, c.Item1(1), 1)
                message.Show()
                Assert.Equal(c.Item2, player.GetValue(message) IsNot Nothing)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' A tenth of a second of silence, 8 kHz, 8 bits, mono.
    ''' </summary>
    Private Shared Function Wave() As Byte()
        Dim ms As New MemoryStream()
        Dim w As New BinaryWriter(ms)
        ' The RIFF size is the file length less 8: the 36 remaining header bytes plus 800 data
        ' bytes.
        w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + 800) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
        w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
        ' 800 bytes of 128, the midpoint of unsigned 8-bit samples, at 8000 bytes a second make
        ' the tenth of a second.
        w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(800) : w.Write(Enumerable.Repeat(CByte(128), 800).ToArray())
        Return ms.ToArray()
    End Function
End Class
