''' <summary>
''' Keeps per-button settings read from an INI file (messages, sound names and single-digit flags)
''' and tracks, for each car number, the last six-bit status value so it can tell which button
''' changed and in which direction. The constructor loads the file when a name is given and sets
''' every car to all six bits on. setAVMStatus then stores the changed button in LastKeyNo and the
''' direction in LastOnOffFlag. Callers can pass those two values as btnId and onFlag to the getters
''' to look up the matching message, sound or flag. Every table spans indexes 0 to 9: buttons 1 to 6
''' are filled from the file, and index 9 is used for an unrecognized signal.
''' </summary>
Class AVMStatus
    Dim avmonloopdlg(9) As Integer
    Dim avmoffloopdlg(9) As Integer
    Dim avmoffdlg(9) As Integer
    ''' <summary>
    ''' Entries 1 to 6 are overwritten by loadIniFile, while entry 9 is the text returned for key
    ''' number 9, which getKeyNo gives when none of the six low bits changed.
    ''' </summary>
    Dim avmoffmsg() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "予定外の信号"}
    Dim avmondlg(9) As Integer
    Dim avmonmsg() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "予定外の信号"}
    Dim alarmdlg(9) As Integer
    Dim alarmfmsg() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "予定外の信号"}
    Dim timerdlg(9) As Integer
    Dim timermsg() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "予定外の信号"}
    Dim alertondlg(9) As Integer
    Dim avmonsound() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "予定外の信号"}
    Dim alertoffdlg(9) As Integer
    Dim avmoffsound() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "予定外の信号"}

    Dim iniFile As String = ""
    ''' <summary>
    ''' Indexed by car number 0 to 9999 and written only by setAVMStatus.
    ''' </summary>
    Public LastKeyNo(MAX_CAR_COUNT - 1) As Integer
    Public LastOnOffFlag(MAX_CAR_COUNT - 1) As Integer
    Public LastValue(MAX_CAR_COUNT - 1) As Integer
    Const MAX_CAR_COUNT As Integer = 10000
    Public Const MAX_COUNT As Integer = 6
    Sub New(ByVal src As String)
        iniFile = src
        If iniFile.Length > 0 Then
            loadIniFile()
        End If

        For i As Integer = 0 To MAX_CAR_COUNT - 1
            ' &H3F sets all six button bits, so the first value a car reports is compared against
            ' every bit set.
            LastValue(i) = &H3F
            LastKeyNo(i) = 0
            LastOnOffFlag(i) = 0
        Next
    End Sub
    ''' <summary>
    ''' onFlag 1 picks the on table and any other value picks the off table; btnId must lie in 0 to
    ''' 9 or the array access throws.
    ''' </summary>
    Function getDlgFlag(ByVal btnId As Integer, onFlag As Integer) As Integer
        Dim ret As Integer
        If onFlag = 1 Then
            ret = avmondlg(btnId)
        Else
            ret = avmoffdlg(btnId)
        End If
        Return ret
    End Function
    Function getAlertDlgFlag(ByVal btnId As Integer, onFlag As Integer) As Integer
        Dim ret As Integer
        If onFlag = 1 Then
            ret = alertondlg(btnId)
        Else
            ret = alertoffdlg(btnId)
        End If
        Return ret

    End Function
    Function getLoopDlgFlag(ByVal btnId As Integer, onFlag As Integer) As Integer
        Dim ret As Integer
        If onFlag = 1 Then
            ret = avmonloopdlg(btnId)
        Else
            ret = avmoffloopdlg(btnId)
        End If
        Return ret

    End Function
    ''' <summary>
    ''' Timer flags have no on/off pair, so only the button number is used.
    ''' </summary>
    Function getDlgFlagt(ByVal btnId As Integer) As Integer
        Return timerdlg(btnId)
    End Function
    ''' <summary>
    ''' Maps the lowest set bit among the six low bits to a button number 1 to 6; if bits 2 and 8
    ''' are both set, bit 2 wins and the result is 2. If none of those bits is set, 9 is returned,
    ''' which matches the spare slot in the tables.
    ''' </summary>
    Private Function getKeyNo(ByVal src As Integer) As Integer
        Dim ret As Integer

        If (1 And src) = 1 Then
            ret = 1
        ElseIf (2 And src) = 2 Then
            ret = 2
        ElseIf (4 And src) = 4 Then
            ret = 3
        ElseIf (8 And src) = 8 Then
            ret = 4
        ElseIf (16 And src) = 16 Then
            ret = 5
        ElseIf (32 And src) = 32 Then
            ret = 6
        Else
            ret = 9
        End If
        Return ret
    End Function
    Function getMessage(ByVal btnId As Integer, onFlag As Integer) As String
        Dim ret As String
        If onFlag = 1 Then
            ret = avmonmsg(btnId)
        Else
            ret = avmoffmsg(btnId)
        End If
        Return ret
    End Function
    Function getSound(ByVal btnId As Integer, onFlag As Integer) As String
        Dim ret As String
        If onFlag = 1 Then
            ret = avmonsound(btnId)
        Else
            ret = avmoffsound(btnId)
        End If
        Return ret
    End Function
    Public Sub loadIniFile()
        ' The single buffer is reused for every read, so each result is copied out with ToString
        ' before the next call overwrites it.
        Dim sData As New System.Text.StringBuilder(256)

        Try

            ' The path is relative to the current working directory, and the default "000000"
            ' gives six zero flags when the key is absent.
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "avmonevent", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim avmon_event As String = sData.ToString
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "avmoffevent", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim avmoff_event As String = sData.ToString

            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "alarmevent", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim alarm_event As String = sData.ToString
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "timerevent", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim timer_event As String = sData.ToString
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "avmsoundloop", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim avmon_loop_event As String = sData.ToString
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "avmoffsoundloop", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim avmoff_loop_event As String = sData.ToString

            ' This reads the same key as alarm_event, so alertondlg and alarmdlg receive identical
            ' digits.
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "alarmevent", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim alert_on_event As String = sData.ToString
            IniFileHandler.GetPrivateProfileString("AVMSTATUS", "alarmoffevent", "000000", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
            Dim alert_off_event As String = sData.ToString


            ' Index 0 and indexes 7 to 9 are never loaded here and keep their initial values.
            For i = 1 To MAX_COUNT
                Dim keyname As String = "avmonmsg" + i.ToString
                IniFileHandler.GetPrivateProfileString("AVMSTATUS", keyname, i.ToString + "番が押されました", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
                avmonmsg(i) = sData.ToString

                keyname = "avmoffmsg" + i.ToString
                IniFileHandler.GetPrivateProfileString("AVMSTATUS", keyname, i.ToString + "番が離されました", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
                avmoffmsg(i) = sData.ToString

                keyname = "avmsoundon" + i.ToString
                IniFileHandler.GetPrivateProfileString("AVMSTATUS", keyname, "", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
                avmonsound(i) = sData.ToString

                keyname = "avmsoundoff" + i.ToString
                IniFileHandler.GetPrivateProfileString("AVMSTATUS", keyname, "", sData, Convert.ToUInt32(sData.Capacity), ".\" + iniFile)
                avmoffsound(i) = sData.ToString

                ' A flag string shorter than six characters, or a non-digit character, throws
                ' here. The Catch then shows the error and stops loading, and buttons not yet read
                ' keep their earlier values.
                avmonloopdlg(i) = Integer.Parse(avmon_loop_event.Substring(avmon_loop_event.Length - i, 1))
                ' Digits are read from the right: button i uses the i-th character from the end,
                ' so for "000101" button 1 gets 1, button 2 gets 0 and button 3 gets 1.
                avmoffloopdlg(i) = Integer.Parse(avmoff_loop_event.Substring(avmoff_loop_event.Length - i, 1))

                alertondlg(i) = Integer.Parse(alert_on_event.Substring(alert_on_event.Length - i, 1))
                alertoffdlg(i) = Integer.Parse(alert_off_event.Substring(alert_off_event.Length - i, 1))
                avmondlg(i) = Integer.Parse(avmon_event.Substring(avmon_event.Length - i, 1))
                avmoffdlg(i) = Integer.Parse(avmoff_event.Substring(avmoff_event.Length - i, 1))
                alarmdlg(i) = Integer.Parse(alarm_event.Substring(alarm_event.Length - i, 1))
                timerdlg(i) = Integer.Parse(timer_event.Substring(timer_event.Length - i, 1))
            Next

        Catch ex As Exception
            ' The dialog title is the INI file name.
            MessageBox.Show(ex.Message, iniFile)
        End Try

    End Sub
    ''' <summary>
    ''' carno must be 0 to 9999; when fl equals the stored value nothing is updated, and the
    ''' previous key number and flag remain.
    ''' </summary>
    Sub setAVMStatus(ByVal fl As Integer, ByVal carno As Integer)
        If fl <> LastValue(carno) Then
            Dim chbits As Integer
            chbits = fl Xor LastValue(carno)
            LastKeyNo(carno) = getKeyNo(chbits)

            ' A smaller new value gives flag 1, which the getters treat as on; going from &H3F to
            ' &H3E the XOR is 1, so LastKeyNo becomes 1 and LastOnOffFlag becomes 1. When several
            ' bits change at once, the direction comes from comparing the whole values, not from
            ' the bit that getKeyNo chose.
            If (fl > LastValue(carno)) Then
                LastOnOffFlag(carno) = 0
            Else
                LastOnOffFlag(carno) = 1
            End If
            LastValue(carno) = fl


        End If


    End Sub
End Class
