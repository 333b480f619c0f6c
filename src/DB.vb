Imports System.ComponentModel
Imports System.IO

''' <summary>
''' Wraps one DataSet, dataSet1, whose tables InitializeComponent builds: carlist keyed by 車輛番号,
''' 顧客リスト keyed by 顧客名, GPS keyed by an auto-numbered SEQ, ExGPS for rejected fixes, and avmList.
''' Callers add rows with the add methods, read them through the lookup and get methods, and write
''' them out with the save methods. Every file path is relative to the current directory.
''' </summary>
Public Class DB
    Inherits Component

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal container As IContainer)
        ' The component joins the container before its tables are built and the XML files are
        ' read.
        container.Add(Me)

        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Only dataSet1_Initialized assigns this, so it reflects the load at construction, and later
    ''' add or save calls never change it.
    ''' </summary>
    Public OK_status As Boolean
    Public ang As Double

    ''' <summary>
    ''' Every public method reads or writes only this DataSet, always looking tables up by name.
    ''' </summary>
    Private dataSet1 As DataSet
    Private carlist As DataTable
    Private seqcar As DataColumn
    Private 番号 As DataColumn
    Private SIM As DataColumn
    Private 担当者 As DataColumn
    Private memo As DataColumn
    Private 縮尺car As DataColumn
    Private 拠点リスト As DataTable
    Private 顧客名 As DataColumn
    Private 住所１ As DataColumn
    Private 住所２ As DataColumn
    Private 電話 As DataColumn
    Private 緯度 As DataColumn
    Private 経度 As DataColumn
    Private 縮尺 As DataColumn
    Private GPS As DataTable
    Private SEQ As DataColumn
    Private 車輛番号 As DataColumn
    Private SIM電話 As DataColumn
    Private 取得日 As DataColumn
    Private 車輛緯度 As DataColumn
    Private 車輛経度 As DataColumn
    Private 方位 As DataColumn
    Private 速度 As DataColumn
    Private AVM As DataColumn
    Private 担当者名 As DataColumn
    Private 対象外GPS As DataTable
    Private exseq As DataColumn
    Private ex車輛番号 As DataColumn
    Private exＳＩＭ番号 As DataColumn
    Private 取得日時 As DataColumn
    Private ex緯度 As DataColumn
    Private ex経度 As DataColumn
    Private ex方位 As DataColumn
    Private ex速度 As DataColumn

    ''' <summary>
    ''' Runs when dataSet1 finishes EndInit inside InitializeComponent, so the files load during
    ''' construction, relative to the current directory. If the vehicle file cannot be read, the
    ''' customer list is not loaded either and OK_status stays False.
    ''' </summary>
    Private Sub dataSet1_Initialized(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            dataSet1.Tables("carlist").ReadXml("車輛.xml")
            Try
                ' The inner Try lets a bad or missing 顧客リスト.xml fall back to 顧客back.xml, which
                ' saveshop writes as a second copy of the same table.
                dataSet1.Tables("顧客リスト").ReadXml("顧客リスト.xml")
            Catch ex As Exception
                ' If the backup also fails to read, the outer handler sets OK_status to False.
                If File.Exists("顧客back.xml") Then
                    dataSet1.Tables("顧客リスト").ReadXml("顧客back.xml")
                End If
            End Try
            ' This is reached even when neither customer file exists, so True only promises that
            ' 車輛.xml was read.
            OK_status = True
        Catch ex As Exception
            OK_status = False
            Console.WriteLine(ex.Message)
        End Try

    End Sub

    Private dataSet2 As DataSet
    Private carlist2 As DataTable
    Private seqcar2 As DataColumn
    Private 番号2 As DataColumn
    Private SIM2 As DataColumn
    Private 担当者2 As DataColumn
    Private memo2 As DataColumn
    Private 縮尺2 As DataColumn
    Private GPS2 As DataTable
    Private SEQ2 As DataColumn
    Private 車輛番号2 As DataColumn
    Private SIM電話2 As DataColumn
    Private 取得日2 As DataColumn
    Private 車輛緯度2 As DataColumn
    Private 車輛経度2 As DataColumn
    Private 方位2 As DataColumn
    Private 速度2 As DataColumn
    Private dataTable1 As DataTable
    ''' <summary>
    ''' Its AVMseq column numbers rows by itself, starting at 1, so addavmlist never sets it.
    ''' </summary>
    Private AVMlist As DataTable
    Private aSEQ As DataColumn
    Private a1234 As DataColumn
    Private aName As DataColumn
    Private aNickName As DataColumn
    Private aTelphone As DataColumn
    Private aTime As DataColumn
    Private aFlag As DataColumn
    Private aValue As DataColumn

    ''' <summary>
    ''' Items are taken in column order: seq, 車輛番号, SIM, 担当者, memo, 縮尺. 車輛番号 is the primary key, so
    ''' a duplicate or empty number throws.
    ''' </summary>
    Public Sub addcar(ByVal cardt() As String)
        ' Rows.Add converts each string to its column's type, so the first item must convert to an
        ' Integer for seq.
        dataSet1.Tables("carlist").Rows.Add(cardt)
    End Sub
    Public Sub savecar()
        ' The whole table replaces 車輛.xml, even when the table is empty, and unlike saveshop no
        ' backup copy is written.
        dataSet1.Tables("carlist").WriteXml("車輛.xml")
    End Sub
    ''' <summary>
    ''' scl holds candidate scale names. Each row's stored 縮尺 is swapped for an entry that starts
    ''' with the same two characters, and rows with no match keep their value. Changes stay in
    ''' memory until savecar is called.
    ''' </summary>
    Public Sub setscale4car(ByVal scl As ArrayList)
        Dim i As Integer
        For i = 0 To dataSet1.Tables("carlist").Rows.Count - 1
            Dim tmp As String = dataSet1.Tables("carlist").Rows(i).Item("縮尺").ToString
            Console.WriteLine("[" & tmp & "]")
            ' Only values longer than two characters are matched, by their first two characters.
            ' The loop does not stop at a match, so the last one wins: "ab1" with {"ab5", "ab9"}
            ' becomes "ab9".
            If tmp.Length > 2 Then
                Dim tmp2 As String = tmp.Substring(0, 2)
                For Each sc As Object In scl
                    If sc.ToString.StartsWith(tmp2) Then dataSet1.Tables("carlist").Rows(i).Item("縮尺") = sc.ToString
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' This returns the live table, so a caller's edits are what savecar later writes.
    ''' </summary>
    Public Function getcartable() As DataTable
        Return dataSet1.Tables("carlist")
    End Function
    ''' <summary>
    ''' 顧客名 is the primary key, so a duplicate or empty name throws.
    ''' </summary>
    Public Sub addshop(ByVal shopdt() As String)
        dataSet1.Tables("顧客リスト").Rows.Add(shopdt)
    End Sub
    ''' <summary>
    ''' This applies the same prefix replacement as setscale4car to the customer list. For example,
    ''' a stored "ab1" with {"ab5", "cd2"} becomes "ab5", while "ab" is left as it is because its
    ''' length is only 2.
    ''' </summary>
    Public Sub setscale4area(ByVal scl As ArrayList)
        Dim i As Integer
        For i = 0 To dataSet1.Tables("顧客リスト").Rows.Count - 1
            Dim tmp As String = dataSet1.Tables("顧客リスト").Rows(i).Item("縮尺").ToString
            Console.WriteLine("[" & tmp & "]")
            If tmp.Length > 2 Then
                Dim tmp2 As String = tmp.Substring(0, 2)
                For Each sc As Object In scl
                    If sc.ToString.StartsWith(tmp2) Then dataSet1.Tables("顧客リスト").Rows(i).Item("縮尺") = sc.ToString
                Next
            End If
        Next
    End Sub
    Public Sub saveshop()
        ' An empty customer list never overwrites either file, so the backup still holds the last
        ' non-empty list.
        If dataSet1.Tables("顧客リスト").Rows.Count > 0 Then
            dataSet1.Tables("顧客リスト").WriteXml("顧客リスト.xml")
            dataSet1.Tables("顧客リスト").WriteXml("顧客back.xml")
        End If
    End Sub
    ''' <summary>
    ''' This returns the live table, so a caller's edits are what saveshop later writes.
    ''' </summary>
    Public Function getshoptable() As DataTable
        Return dataSet1.Tables("顧客リスト")
    End Function
    ''' <summary>
    ''' tableは未選択
    ''' </summary>
    Public Sub addavmlist(ByVal avm() As String)
        ' "avmlist" finds the table named "avmList" because table lookup by name ignores case when
        ' only one table matches.
        Dim r As DataRow = dataSet1.Tables("avmlist").NewRow
        ' Items go to columns by name rather than by position, so avm(0) lands in AVM1234 no
        ' matter where that column sits in the table.
        r.Item("AVM1234") = avm(0)
        r.Item("AVMname") = avm(1)
        r.Item("AVMnick") = avm(2)
        r.Item("AVMtel") = avm(3)
        ' AVMtime is a Date column, so avm(4) must convert to a date. avm needs at least seven
        ' items.
        r.Item("AVMtime") = avm(4)
        r.Item("AVMflag") = avm(5)
        r.Item("AVMvalue") = avm(6)
        dataSet1.Tables("avmlist").Rows.Add(r)
    End Sub

    Public Sub saveavm()
        ' Nothing is written for an empty list. No method clears this table, so each save writes
        ' every row added since construction.
        If dataSet1.Tables("avmlist").Rows.Count > 0 Then
            If Directory.Exists("avm") = False Then Directory.CreateDirectory("avm")
            ' File names change only once per second, so two saves within the same second write to
            ' the same file.
            dataSet1.Tables("avmlist").WriteXml("avm\AVMlist_" & Date.Now.ToString("yyyy-MM-dd_HHmm-ss") & ".xml")
        End If
    End Sub

    ''' <summary>
    ''' Only saveavm creates its own folder, so the xml folder must already exist under the current
    ''' directory. Each table is written only when it has rows, and the two files share the same
    ''' timestamp format.
    ''' </summary>
    Public Sub savegps()
        If dataSet1.Tables("GPS").Rows.Count > 0 Then
            dataSet1.Tables("GPS").WriteXml("xml\GPS_" & Date.Now.ToString("yyyy-MM-dd_HHmm-ss") & ".xml")
        End If
        If dataSet1.Tables("ExGPS").Rows.Count > 0 Then
            dataSet1.Tables("ExGPS").WriteXml("xml\ExGPS_" & Date.Now.ToString("yyyy-MM-dd_HHmm-ss") & ".xml")
        End If
    End Sub

    ''' <summary>
    ''' Only accepted fixes are cleared; ExGPS keeps its rows.
    ''' </summary>
    Public Sub cleargps()
        dataSet1.Tables("GPS").Clear()
    End Sub

    ''' <summary>
    ''' This returns the latest fix for carno, or Nothing when the vehicle has none.
    ''' </summary>
    Public Function GPSrow(ByVal carno As String) As DataRow
        Dim result As DataRow
        ' Quotes are doubled so a quote in the number cannot break the filter. Because 取得日 is a
        ' Date column, the descending sort puts the latest fix first.
        Dim dr() As DataRow = dataSet1.Tables("GPS").Select("車輛番号='" & Replace(carno, "'", "''") & "'", "取得日 desc")
        If dr.Length > 0 Then
            result = dr(0)
        Else
            result = Nothing
        End If

        Return result
    End Function
    ''' <summary>
    ''' This returns all fixes for carno, newest first. No match gives Nothing rather than an empty
    ''' array, so callers must test for Nothing.
    ''' </summary>
    Public Function GPSrows(ByVal carno As String) As DataRow()
        Dim result() As DataRow
        Dim dr() As DataRow = dataSet1.Tables("GPS").Select("車輛番号='" & Replace(carno, "'", "''") & "'", "取得日 desc")
        If dr.Length > 0 Then
            result = dr
        Else
            result = Nothing
        End If

        Return result
    End Function
    ''' <summary>
    ''' This uses the same filter as GPSrows but orders the fixes oldest first. No match also gives
    ''' Nothing.
    ''' </summary>
    Public Function GPSrowsasc(ByVal carno As String) As DataRow()
        Dim result() As DataRow
        Dim dr() As DataRow = dataSet1.Tables("GPS").Select("車輛番号='" & Replace(carno, "'", "''") & "'", "取得日 asc")
        If dr.Length > 0 Then
            result = dr
        Else
            result = Nothing
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns the latest and the previous fix. With one fix, both entries are the same row. With
    ''' none, it returns Nothing.
    ''' </summary>
    Public Function GPS2row(ByVal carno As String) As DataRow()
        Dim result() As DataRow
        ' Dim x(1) declares two elements, at indices 0 and 1.
        Dim syuturyokuresult(1) As DataRow

        Dim dr() As DataRow = dataSet1.Tables("GPS").Select("車輛番号='" & Replace(carno, "'", "''") & "'", "取得日 desc")
        If dr.Length > 0 Then
            If dr.Length = 1 Then
                syuturyokuresult(0) = dr(0)
                syuturyokuresult(1) = syuturyokuresult(0)

                result = syuturyokuresult
            Else
                syuturyokuresult(0) = dr(0)
                syuturyokuresult(1) = dr(1)
                result = syuturyokuresult
            End If
        Else
            result = Nothing
        End If

        Return result
    End Function
    ''' <summary>
    ''' tname is copied into the second slot unchanged, and the other six slots come from the latest
    ''' fix. For example, a fix for carno "12" yields {"12", tname, date text, latitude, longitude,
    ''' angle, speed}.
    ''' </summary>
    Public Function GPS4disp(ByVal carno As String, ByVal tname As String) As String()
        ' Seven empty strings are returned when the vehicle has no fix.
        Dim result() As String = {"", "", "", "", "", "", ""}
        '検索
        Dim dr() As DataRow = dataSet1.Tables("GPS").Select("車輛番号='" & Replace(carno, "'", "''") & "'", "取得日 desc")
        If dr.Length > 0 Then
            ' Reads by column position: 1 vehicle number, 3 date, 4 and 5 latitude and longitude,
            ' 6 angle, 7 speed. Reordering the GPS columns changes this output.
            result(0) = dr(0).Item(1).ToString
            result(1) = tname
            result(2) = dr(0).Item(3).ToString
            result(3) = dr(0).Item(4).ToString
            result(4) = dr(0).Item(5).ToString
            result(5) = dr(0).Item(6).ToString
            result(6) = dr(0).Item(7).ToString
        End If

        Return result
    End Function
    ''' <summary>
    ''' gpsdt holds date, SIM, latitude, longitude, angle, speed and AVM, in that order. A fix from
    ''' an unknown SIM, or one with an empty coordinate, goes to ExGPS. The result is {vehicle
    ''' number, person, kariban, seqid}; an unknown SIM gives {"000", "", "", "0"}.
    ''' </summary>
    Public Function addgps(ByVal gpsdt() As String) As String()
        ' These defaults are returned for an unknown SIM. kariban stays empty for an accepted fix
        ' and becomes "no" only for a known SIM whose fix is rejected.
        Dim syaryoubangou As String = "000"
        Dim tantou As String = ""
        Dim kariban As String = ""
        Dim seqid As String = "0"
        ' Only the first row that Select returns is used, so if vehicles share a SIM just one of
        ' them receives the fix.
        Dim dr() As DataRow = dataSet1.Tables("carlist").Select("SIM='" & Replace(gpsdt(1), "'", "''") & "'")

        ' Coordinates are only checked for being non-empty, so any other text is stored unchanged
        ' in the string columns c緯度 and c経度.
        If dr.Length > 0 AndAlso gpsdt(2) <> "" AndAlso gpsdt(3) <> "" Then
            ' By carlist column order, Item(0) is seq, Item(1) is 車輛番号 and Item(3) is 担当者, so
            ' reordering carlist's columns changes these values.
            seqid = dr(0).Item(0).ToString
            syaryoubangou = dr(0).Item(1).ToString
            tantou = dr(0).Item(3).ToString

            Dim row As DataRow = dataSet1.Tables("GPS").NewRow
            ' The vehicle number is copied from carlist rather than taken from gpsdt, so a fix can
            ' be matched to its vehicle only through the SIM.
            row.Item("車輛番号") = dr(0).Item(1)
            row.Item("SIMtel") = gpsdt(1)
            ' 取得日 is a Date column, so gpsdt(0) must convert to a date or the assignment throws.
            row.Item("取得日") = gpsdt(0)
            row.Item("c緯度") = gpsdt(2)
            row.Item("c経度") = gpsdt(3)
            row.Item("angle") = gpsdt(4)
            row.Item("speed") = gpsdt(5)
            row.Item("AVM") = gpsdt(6)
            row.Item("担当者") = tantou
            dataSet1.Tables("GPS").Rows.Add(row)
        Else
            Dim exrow As DataRow = dataSet1.Tables("ExGPS").NewRow
            If dr.Length > 0 Then
                ' A rejected fix from a known SIM still records the vehicle number and returns its
                ' person, so the caller can tell which vehicle sent it.
                exrow.Item("ex車輛番号") = dr(0).Item(1)
                syaryoubangou = dr(0).Item(1).ToString
                tantou = dr(0).Item(3).ToString
                kariban = "no"
                seqid = "0"
            End If
            exrow.Item("exSIM番号") = gpsdt(1)
            ' ex取得日時 has no date type, so the text is stored as it arrives, while GPS requires
            ' text that converts to a date. gpsdt(6), the AVM value, has no column here.
            exrow.Item("ex取得日時") = gpsdt(0)
            exrow.Item("ex緯度") = gpsdt(2)
            exrow.Item("ex経度") = gpsdt(3)
            exrow.Item("ex_angle") = gpsdt(4)
            exrow.Item("ex_speed") = gpsdt(5)
            dataSet1.Tables("ExGPS").Rows.Add(exrow)
        End If

        Dim result() As String = {syaryoubangou, tantou, kariban, seqid}
        Return result

    End Function
    ''' <summary>
    ''' This exposes dataSet1 itself, so callers can see and change every table, including ExGPS and
    ''' avmList.
    ''' </summary>
    Public Function getdset() As DataSet
        Return dataSet1
    End Function
#Region "Windows フォーム デザイナで使用します (コンポーネント デザイナで変更できます)  "

    Private components As IContainer

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on an explicit Dispose, not from a finalizer, before
        ' the base Component cleans up.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dataSet1 = New System.Data.DataSet
        Me.carlist = New System.Data.DataTable
        Me.seqcar = New System.Data.DataColumn
        Me.番号 = New System.Data.DataColumn
        Me.SIM = New System.Data.DataColumn
        Me.担当者 = New System.Data.DataColumn
        Me.memo = New System.Data.DataColumn
        Me.縮尺car = New System.Data.DataColumn
        Me.拠点リスト = New System.Data.DataTable
        Me.顧客名 = New System.Data.DataColumn
        Me.住所１ = New System.Data.DataColumn
        Me.住所２ = New System.Data.DataColumn
        Me.電話 = New System.Data.DataColumn
        Me.緯度 = New System.Data.DataColumn
        Me.経度 = New System.Data.DataColumn
        Me.縮尺 = New System.Data.DataColumn
        Me.GPS = New System.Data.DataTable
        Me.SEQ = New System.Data.DataColumn
        Me.車輛番号 = New System.Data.DataColumn
        Me.SIM電話 = New System.Data.DataColumn
        Me.取得日 = New System.Data.DataColumn
        Me.車輛緯度 = New System.Data.DataColumn
        Me.車輛経度 = New System.Data.DataColumn
        Me.方位 = New System.Data.DataColumn
        Me.速度 = New System.Data.DataColumn
        Me.AVM = New System.Data.DataColumn
        Me.担当者名 = New System.Data.DataColumn
        Me.対象外GPS = New System.Data.DataTable
        Me.exseq = New System.Data.DataColumn
        Me.ex車輛番号 = New System.Data.DataColumn
        Me.exＳＩＭ番号 = New System.Data.DataColumn
        Me.取得日時 = New System.Data.DataColumn
        Me.ex緯度 = New System.Data.DataColumn
        Me.ex経度 = New System.Data.DataColumn
        Me.ex方位 = New System.Data.DataColumn
        Me.ex速度 = New System.Data.DataColumn
        Me.dataSet2 = New System.Data.DataSet
        Me.carlist2 = New System.Data.DataTable
        Me.seqcar2 = New System.Data.DataColumn
        Me.番号2 = New System.Data.DataColumn
        Me.SIM2 = New System.Data.DataColumn
        Me.担当者2 = New System.Data.DataColumn
        Me.memo2 = New System.Data.DataColumn
        Me.縮尺2 = New System.Data.DataColumn
        Me.GPS2 = New System.Data.DataTable
        Me.SEQ2 = New System.Data.DataColumn
        Me.車輛番号2 = New System.Data.DataColumn
        Me.SIM電話2 = New System.Data.DataColumn
        Me.取得日2 = New System.Data.DataColumn
        Me.車輛緯度2 = New System.Data.DataColumn
        Me.車輛経度2 = New System.Data.DataColumn
        Me.方位2 = New System.Data.DataColumn
        Me.速度2 = New System.Data.DataColumn
        Me.dataTable1 = New System.Data.DataTable
        Me.AVMlist = New System.Data.DataTable
        Me.aSEQ = New System.Data.DataColumn
        Me.a1234 = New System.Data.DataColumn
        Me.aName = New System.Data.DataColumn
        Me.aNickName = New System.Data.DataColumn
        Me.aTelphone = New System.Data.DataColumn
        Me.aTime = New System.Data.DataColumn
        Me.aFlag = New System.Data.DataColumn
        Me.aValue = New System.Data.DataColumn
        CType(Me.dataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.拠点リスト, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.対象外GPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carlist2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AVMlist, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'dataSet1
        '
        Me.dataSet1.DataSetName = "GPSDataSet"
        Me.dataSet1.Tables.AddRange(New System.Data.DataTable() {Me.carlist, Me.拠点リスト, Me.GPS, Me.対象外GPS, Me.dataTable1, Me.AVMlist})
        AddHandler Me.dataSet1.Initialized, AddressOf Me.dataSet1_Initialized
        '
        'carlist
        '
        Me.carlist.Columns.AddRange(New System.Data.DataColumn() {Me.seqcar, Me.番号, Me.SIM, Me.担当者, Me.memo, Me.縮尺car})
        Me.carlist.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"車輛番号"}, True)})
        Me.carlist.PrimaryKey = New System.Data.DataColumn() {Me.番号}
        Me.carlist.TableName = "carlist"
        '
        'seqcar
        '
        Me.seqcar.Caption = "SEQ"
        Me.seqcar.ColumnName = "seq"
        Me.seqcar.DataType = GetType(Integer)
        '
        '番号
        '
        Me.番号.AllowDBNull = False
        Me.番号.Caption = "番号"
        Me.番号.ColumnName = "車輛番号"
        Me.番号.MaxLength = 20
        '
        'SIM
        '
        Me.SIM.Caption = "SIM"
        Me.SIM.ColumnName = "SIM"
        Me.SIM.MaxLength = 20
        '
        '担当者
        '
        Me.担当者.Caption = "担当者"
        Me.担当者.ColumnName = "担当者"
        Me.担当者.MaxLength = 20
        '
        'memo
        '
        Me.memo.ColumnName = "memo"
        '
        '縮尺car
        '
        Me.縮尺car.ColumnName = "縮尺"
        '
        '拠点リスト
        '
        Me.拠点リスト.Columns.AddRange(New System.Data.DataColumn() {Me.顧客名, Me.住所１, Me.住所２, Me.電話, Me.緯度, Me.経度, Me.縮尺})
        Me.拠点リスト.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"顧客名"}, True)})
        Me.拠点リスト.MinimumCapacity = 100
        Me.拠点リスト.PrimaryKey = New System.Data.DataColumn() {Me.顧客名}
        Me.拠点リスト.TableName = "顧客リスト"
        '
        '顧客名
        '
        Me.顧客名.AllowDBNull = False
        Me.顧客名.Caption = "顧客名"
        Me.顧客名.ColumnName = "顧客名"
        '
        '住所１
        '
        Me.住所１.Caption = "住所１"
        Me.住所１.ColumnName = "住所１"
        '
        '住所２
        '
        Me.住所２.Caption = "住所２"
        Me.住所２.ColumnName = "住所２"
        '
        '電話
        '
        Me.電話.Caption = "電話"
        Me.電話.ColumnName = "電話"
        '
        '緯度
        '
        Me.緯度.Caption = "緯度"
        Me.緯度.ColumnName = "緯度"
        '
        '経度
        '
        Me.経度.Caption = "経度"
        Me.経度.ColumnName = "経度"
        '
        '縮尺
        '
        Me.縮尺.ColumnName = "縮尺"
        '
        'GPS
        '
        Me.GPS.Columns.AddRange(New System.Data.DataColumn() {Me.SEQ, Me.車輛番号, Me.SIM電話, Me.取得日, Me.車輛緯度, Me.車輛経度, Me.方位, Me.速度, Me.AVM, Me.担当者名})
        Me.GPS.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"SEQ"}, True)})
        Me.GPS.PrimaryKey = New System.Data.DataColumn() {Me.SEQ}
        Me.GPS.TableName = "GPS"
        '
        'SEQ
        '
        Me.SEQ.AllowDBNull = False
        Me.SEQ.AutoIncrement = True
        Me.SEQ.AutoIncrementSeed = 1
        Me.SEQ.Caption = "SEQ"
        Me.SEQ.ColumnName = "SEQ"
        Me.SEQ.DataType = GetType(Integer)
        '
        '車輛番号
        '
        Me.車輛番号.AllowDBNull = False
        Me.車輛番号.Caption = "車輛番号"
        Me.車輛番号.ColumnName = "車輛番号"
        Me.車輛番号.MaxLength = 20
        '
        'SIM電話
        '
        Me.SIM電話.AllowDBNull = False
        Me.SIM電話.Caption = "SIM"
        Me.SIM電話.ColumnName = "SIMtel"
        '
        '取得日
        '
        Me.取得日.AllowDBNull = False
        Me.取得日.Caption = "取得日"
        Me.取得日.ColumnName = "取得日"
        Me.取得日.DataType = GetType(Date)
        '
        '車輛緯度
        '
        Me.車輛緯度.Caption = "c緯度"
        Me.車輛緯度.ColumnName = "c緯度"
        '
        '車輛経度
        '
        Me.車輛経度.Caption = "c経度"
        Me.車輛経度.ColumnName = "c経度"
        '
        '方位
        '
        Me.方位.ColumnName = "angle"
        '
        '速度
        '
        Me.速度.ColumnName = "speed"
        '
        'AVM
        '
        Me.AVM.Caption = "AVM"
        Me.AVM.ColumnName = "AVM"
        '
        '担当者名
        '
        Me.担当者名.Caption = "担当者"
        Me.担当者名.ColumnName = "担当者"
        '
        '対象外GPS
        '
        Me.対象外GPS.Columns.AddRange(New System.Data.DataColumn() {Me.exseq, Me.ex車輛番号, Me.exＳＩＭ番号, Me.取得日時, Me.ex緯度, Me.ex経度, Me.ex方位, Me.ex速度})
        Me.対象外GPS.TableName = "ExGPS"
        '
        'exseq
        '
        Me.exseq.AutoIncrement = True
        Me.exseq.ColumnName = "exseq"
        Me.exseq.DataType = GetType(Integer)
        '
        'ex車輛番号
        '
        Me.ex車輛番号.Caption = "exno"
        Me.ex車輛番号.ColumnName = "ex車輛番号"
        '
        'exＳＩＭ番号
        '
        Me.exＳＩＭ番号.Caption = "extel"
        Me.exＳＩＭ番号.ColumnName = "exSIM番号"
        '
        '取得日時
        '
        Me.取得日時.Caption = "exdate"
        Me.取得日時.ColumnName = "ex取得日時"
        '
        'ex緯度
        '
        Me.ex緯度.Caption = "exido"
        Me.ex緯度.ColumnName = "ex緯度"
        '
        'ex経度
        '
        Me.ex経度.Caption = "exkeido"
        Me.ex経度.ColumnName = "ex経度"
        '
        'ex方位
        '
        Me.ex方位.ColumnName = "ex_angle"
        '
        'ex速度
        '
        Me.ex速度.ColumnName = "ex_speed"
        '
        'dataSet2
        '
        Me.dataSet2.DataSetName = "GPSDataSet"
        Me.dataSet2.Tables.AddRange(New System.Data.DataTable() {Me.carlist2, Me.GPS2})
        '
        'carlist2
        '
        Me.carlist2.Columns.AddRange(New System.Data.DataColumn() {Me.seqcar2, Me.番号2, Me.SIM2, Me.担当者2, Me.memo2, Me.縮尺2})
        Me.carlist2.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"車輛番号"}, False)})
        Me.carlist2.TableName = "carlist"
        '
        'seqcar2
        '
        Me.seqcar2.Caption = "SEQ"
        Me.seqcar2.ColumnName = "seq"
        '
        '番号2
        '
        Me.番号2.Caption = "番号"
        Me.番号2.ColumnName = "車輛番号"
        Me.番号2.MaxLength = 20
        '
        'SIM2
        '
        Me.SIM2.Caption = "SIM"
        Me.SIM2.ColumnName = "SIM"
        Me.SIM2.MaxLength = 20
        '
        '担当者2
        '
        Me.担当者2.Caption = "担当者"
        Me.担当者2.ColumnName = "担当者"
        Me.担当者2.MaxLength = 20
        '
        'memo2
        '
        Me.memo2.Caption = "memo"
        Me.memo2.ColumnName = "memo"
        '
        '縮尺2
        '
        Me.縮尺2.Caption = "縮尺"
        Me.縮尺2.ColumnName = "縮尺"
        '
        'GPS2
        '
        Me.GPS2.Columns.AddRange(New System.Data.DataColumn() {Me.SEQ2, Me.車輛番号2, Me.SIM電話2, Me.取得日2, Me.車輛緯度2, Me.車輛経度2, Me.方位2, Me.速度2})
        Me.GPS2.TableName = "GPS"
        '
        'SEQ2
        '
        Me.SEQ2.AutoIncrement = True
        Me.SEQ2.AutoIncrementSeed = 1
        Me.SEQ2.Caption = "SEQ"
        Me.SEQ2.ColumnName = "SEQ"
        Me.SEQ2.DataType = GetType(Integer)
        '
        '車輛番号2
        '
        Me.車輛番号2.Caption = "車輛番号"
        Me.車輛番号2.ColumnName = "車輛番号"
        Me.車輛番号2.MaxLength = 20
        '
        'SIM電話2
        '
        Me.SIM電話2.Caption = "SIM"
        Me.SIM電話2.ColumnName = "SIMtel"
        '
        '取得日2
        '
        Me.取得日2.Caption = "取得日"
        Me.取得日2.ColumnName = "取得日"
        Me.取得日2.DataType = GetType(Date)
        '
        '車輛緯度2
        '
        Me.車輛緯度2.Caption = "c緯度"
        Me.車輛緯度2.ColumnName = "c緯度"
        '
        '車輛経度2
        '
        Me.車輛経度2.Caption = "c経度"
        Me.車輛経度2.ColumnName = "c経度"
        '
        '方位2
        '
        Me.方位2.Caption = "angle"
        Me.方位2.ColumnName = "angle"
        '
        '速度2
        '
        Me.速度2.Caption = "speed"
        Me.速度2.ColumnName = "speed"
        '
        'dataTable1
        '
        Me.dataTable1.TableName = "Table1"
        '
        'AVMlist
        '
        Me.AVMlist.Columns.AddRange(New System.Data.DataColumn() {Me.aSEQ, Me.a1234, Me.aName, Me.aNickName, Me.aTelphone, Me.aTime, Me.aFlag, Me.aValue})
        Me.AVMlist.TableName = "avmList"
        '
        'aSEQ
        '
        Me.aSEQ.AllowDBNull = False
        Me.aSEQ.AutoIncrement = True
        Me.aSEQ.AutoIncrementSeed = 1
        Me.aSEQ.Caption = "avmseq"
        Me.aSEQ.ColumnName = "AVMseq"
        Me.aSEQ.DataType = GetType(Integer)
        '
        'a1234
        '
        Me.a1234.Caption = "avm1234"
        Me.a1234.ColumnName = "AVM1234"
        '
        'aName
        '
        Me.aName.Caption = "avmname"
        Me.aName.ColumnName = "AVMname"
        '
        'aNickName
        '
        Me.aNickName.Caption = "avmnick"
        Me.aNickName.ColumnName = "AVMnick"
        '
        'aTelphone
        '
        Me.aTelphone.Caption = "avmtelnum"
        Me.aTelphone.ColumnName = "AVMtel"
        '
        'aTime
        '
        Me.aTime.Caption = "avmtime"
        Me.aTime.ColumnName = "AVMtime"
        Me.aTime.DataType = GetType(Date)
        '
        'aFlag
        '
        Me.aFlag.Caption = "avmflag"
        Me.aFlag.ColumnName = "AVMflag"
        '
        'aValue
        '
        Me.aValue.Caption = "avmvalue"
        Me.aValue.ColumnName = "AVMvalue"
        CType(Me.dataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.拠点リスト, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.対象外GPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carlist2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AVMlist, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
