' Two independent helpers live here. MyProcess looks for another running process with the current
' process's name and brings that process's main window to the front. dbac reads and inserts rows
' in an Access database through one OleDb connection held per instance. Each dbac method opens
' that connection and closes it in a Finally block.
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Public Class MyProcess
  '↓以下はSetForegroundWindow APIで必要
  Private Const SW_NORMAL As Integer = 1
  <DllImport("user32.dll", SetLastError:=True)> _
  Public Shared Function BringWindowToTop(ByVal hWnd As IntPtr) As Boolean
  End Function

  <DllImport("USER32.DLL", CharSet:=CharSet.Auto)> _
  Public Shared Function SetForegroundWindow(ByVal hWnd As IntPtr) As Boolean
  End Function

  <DllImport("USER32.DLL", CharSet:=CharSet.Auto)> _
  Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Integer
  End Function

  '事前のプロセスがあるか確認する関数
  Public Shared Function ShowPrevProcess() As Boolean
    '現在のプロセスを得る()
    Dim curProcess As Process = Process.GetCurrentProcess()
    '現在のプロセスと同じ実行ファイル名のプロセスをすべて取得する
    Dim ps As Process() = Process.GetProcessesByName(curProcess.ProcessName)
    '現在のプロセスのIDを取得
    Dim ncurId As Integer = curProcess.Id()
    Dim p As Process
    For Each p In ps
      ''自分自身のプロセスのIDは無視する
      If p.Id() <> ncurId Then
        ''取得できたプロセスを最前面に表示する
        ''（最小化や別のデスクトップにある時は無理っぽい）
        ShowWindow(p.MainWindowHandle, SW_NORMAL)
        ' ShowWindow with 1 restores the window to normal size before it is made foreground.
        SetForegroundWindow(p.MainWindowHandle)
        Return True
      End If
    Next p
    Return False
  End Function


End Class

Class dbac
  ''' <summary>
  ''' Both methods share this single connection, so one call must finish before the next one opens
  ''' it.
  ''' </summary>
  Private cnn As New OleDb.OleDbConnection(
        "Provider=Microsoft.ACE.OLEDB.12.0;" +
        "Data Source=|DataDirectory|\GPSdb1.accdb")


  Public Function getdt(tablename As String) As String()
    ' データベースに接続する
    ' SELECT文
    Dim cmd As New OleDbCommand("SELECT * FROM " + tablename, cnn)
    ' データベース接続を開く
    cnn.Open()
    Try
      ' Reader
      Dim reader As OleDbDataReader = cmd.ExecuteReader()
      Dim ret As New ArrayList
      Dim i As Integer = 0
      ' すべてのレコードを読み取る
      While reader.Read = True
        ' Each row becomes "key:cname:datetime", for example key 5 and cname A give "5:A:"
        ' followed by the datetime text.
        ret.Add(reader.Item("key").ToString + ":" + reader.Item("cname").ToString + ":" + reader.Item("datetime").ToString)
        MessageBox.Show(ret(i).ToString)
        i += 1
      End While
      ' With zero rows the bound is -1, which yields an empty array.
      Dim a(ret.Count - 1) As String
      Array.Copy(ret.ToArray, a, ret.Count)
      Return a
    Finally
      ' データベース接続を閉じる
      cnn.Close()
    End Try
  End Function

  Public Function setdt(gd As String()) As String
    MessageBox.Show("insert into GPSdate ([datetime],[key],cname,ido,keido) value(" + gd(0).ToString + "," + gd(1).ToString + "," + gd(2).ToString + "," + gd(3).ToString + "," + gd(4).ToString + ")")
    ' OleDb binds the ? placeholders by position, so the AddWithValue order below must match the
    ' column list.
    Dim cmd As New OleDbCommand("insert into GPSdate ([datetime],[key],cname,ido,keido) values(?,?,?,?,?)", cnn)
    cmd.Parameters.AddWithValue("@datetime", gd(0).ToString)
    cmd.Parameters.AddWithValue("@key", gd(1).ToString)
    cmd.Parameters.AddWithValue("@cname", gd(2).ToString)
    cmd.Parameters.AddWithValue("@ido", gd(3).ToString)
    cmd.Parameters.AddWithValue("@keido", gd(4).ToString)
    ' DBを開く
    cnn.Open()

    ' INSERT文を実行する
    Dim r As Integer
    Try
      r = cmd.ExecuteNonQuery
    Finally
      ' DBを閉じる
      cnn.Close()
    End Try
    MessageBox.Show(r.ToString)
    Dim out As String = ""
    For Each b In gd
      out += b + vbLf
    Next
    MessageBox.Show(out)

    ' Success returns "OK". If ExecuteNonQuery fails, its exception escapes after the connection
    ' is closed.
    Return "OK"
  End Function

End Class
