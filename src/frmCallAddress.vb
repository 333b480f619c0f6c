' Lets the user pick a geocoded location for an address in an embedded WebView2 page and passes
' the choice back through application settings. On load the form registers a JsToCs2 host object,
' then builds and navigates to a page whose script geocodes strParam with the Google Maps
' JavaScript API and lists the results. Script calls SerchAdd on a pick, a cancel, a status other
' than OK, or a single result. SerchAdd stores coordinates and address in My.Settings and sets
' jact to "ON". Timer1 polls that flag, copies the values into the address, strlat and strlng
' properties and closes the form.
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Text
<ComVisible(True)> _
<PermissionSet(SecurityAction.Demand, Name:="FullTrust")> _
Public Class frmCallAddress
    Dim gver As String = My.Settings.gmailver
    ''' <summary>
    ''' Maps API key from the SETTING section of map.ini, or "0" when the file is missing; it is
    ''' spliced into the script URL in html().
    ''' </summary>
    Dim gkey As String = getinistr("KEY", "")

    ''' <summary>
    ''' Page script reaches this as chrome.webview.hostObjects.JsToCs2; COM visibility and a dual
    ''' class interface let WebView2 marshal script calls into it.
    ''' </summary>
    <ComVisible(True)>
    <ClassInterface(ClassInterfaceType.AutoDual)>
    Public Class JsToCs2

        ''' <summary>
        ''' latlng arrives as LatLng text such as "(35.1, 139.2)": the parentheses are dropped and
        ''' the comma split gives jlat "35.1" and jlng " 139.2", with the leading space kept. Cancel
        ''' sends "(0,0)", giving "0", "0" and address "cancel". Text without a comma, such as "",
        ''' becomes two empty strings, and parts after the second are ignored.
        ''' </summary>
        Public Sub SerchAdd(ByVal latlng As String, ByVal addr As String)
            Dim aa As String = latlng.Replace("(", "").Replace(")", "")
            Dim sp = aa.Split(",")
            If sp.Length < 2 Then sp = New String() {"", ""}
            ' Setting jact to "ON" is the signal TimerJudge polls for, and Save also persists the
            ' values to the user settings.
            My.Settings.jlat = sp(0) : My.Settings.jlng = sp(1) : My.Settings.jadd = addr : My.Settings.jact = "ON"
            My.Settings.Save()
        End Sub
    End Class
    ''' <summary>
    ''' The first three hold the result the caller reads after the form closes; _strAddress holds
    ''' the address to look up.
    ''' </summary>
    Friend _add As String, _lat As String, _lng As String, _strAddress As String
    Property address() As String
        Set(ByVal Value As String)
            _add = Value
        End Set
        Get
            Return _add
        End Get
    End Property
    Property strlat() As String
        Set(ByVal Value As String)
            _lat = Value
        End Set
        Get
            Return _lat
        End Get
    End Property
    Property strlng() As String
        Set(ByVal Value As String)
            _lng = Value
        End Set
        Get
            Return _lng
        End Get
    End Property
    ''' <summary>
    ''' Address to geocode; set it before the form loads, because html() reads it once during load.
    ''' </summary>
    Property strParam() As String
        Set(ByVal Value As String)
            _strAddress = Value
        End Set
        Get
            Return _strAddress
        End Get
    End Property
    ''' <summary>
    ''' Runs from load until the form closes, checking for a result on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TimerJudge()
    End Sub
    Private Sub TimerJudge()
        ' jact is not cleared here, so if it is already "ON" when the form opens, the first tick
        ' closes the form with the stored values.
        If My.Settings.jact = "ON" Then
            _lat = My.Settings.jlat
            _lng = My.Settings.jlng
            _add = My.Settings.jadd

            Me.Close()
        End If
    End Sub
    Private Sub html()
        ' Escapes for a double-quoted JavaScript literal, backslashes first so the ones added
        ' before quotes are not doubled: a"b\c becomes a\"b\\c.
        Dim add As String = Replace(Replace(_strAddress, "\", "\\"), """", "\""")
        ' The script replaces the placeholder select with one option per result, valued with the
        ' LatLng text and with the first preselected. When exactly one result comes back it
        ' reports it at once; the buttons report the selection or a cancel through SerchAdd.
        Dim text As String = "<!DOCTYPE html>
<html><head>
    <meta name=""viewport"" content=""initial-scale=1.0, user-scalable=no"">
    <meta charset=""utf-8"">
    <title>Geocoding service</title>
    <script src=""https://maps.googleapis.com/maps/api/js?v=quarterly&key=" & gkey & "&callback=initialize"" async defer></script>
    <script>
var geocoder;
var map;
var str="""";
var latlng = """";
var lat;
var lng;
var k=0;
function initialize() {
  geocoder = new google.maps.Geocoder();
  geocoder.geocode( { 'address': """ & add & """}, function(results, status) {
    if (status == google.maps.GeocoderStatus.OK) {
       str =  ""<select size='6' multiple name='addr2' id='ad2'>""
       var sel = ""selected"";
      for (var i in results) {
        if (results[i].geometry) {
          // 緯度経度を取得
          latlng = results[i].geometry.location;
          // 住所を取得(日本の場合だけ「日本, 」を削除)
          var address9 = results[i].formatted_address.replace(/^日本, /, '');
          // 検索結果地が含まれるように範囲を拡大
          str = str + ""<option ""+ sel +"" value='""+latlng+""'>""+address9+""</option>"";
           sel="""";
        }
        k=k+1;
      }
       str = str + ""</select>"";
         if(k==1){
         //window.external.c_sharp_func2(latlng, address9);
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;
chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
	         }
    } else if (status == google.maps.GeocoderStatus.ERROR) {
      alert(""サーバとの通信時に何らかのエラーが発生sしました！"");
      //window.external.c_sharp_func2(""(,)"", """");
  const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    } else if (status == google.maps.GeocoderStatus.INVALID_REQUEST) {
      alert(""リクエストに問題アリ！geocode()に渡すGeocoderRequestを確認下さい！！"");
      //window.external.c_sharp_func2(""(,)"", """");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    } else if (status == google.maps.GeocoderStatus.OVER_QUERY_LIMIT) {
      alert(""短時間にクエリが集中しました！オーバフローです！！"");
      //window.external.c_sharp_func2(""(,)"", """");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    } else if (status == google.maps.GeocoderStatus.REQUEST_DENIED) {
      alert(""このページではジオコーダの利用が許可されていません！・・・なぜ！？"");
      //window.external.c_sharp_func2(""(,)"", """");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    } else if (status == google.maps.GeocoderStatus.UNKNOWN_ERROR) {
      alert(""サーバ側でなんらかのトラブルが発生しました。時間を置いて試してください。"");
      //window.external.c_sharp_func2(""(,)"", """");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    } else if (status == google.maps.GeocoderStatus.ZERO_RESULTS) {
      alert(""指定の住所では見つかりませんでした。"");
      //window.external.c_sharp_func2(""(,)"", """");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    } else {
      alert(""不明のエラーが発生しました。"");
      //window.external.c_sharp_func2(""(,)"", """");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(latlng, address9);
    }
   document.getElementById('ad2').outerHTML=str;
  });
}
//window.addEventListener('load', initialize);//google.maps.event.addDomListener(window, 'load', initialize);
function selone(){
  var ll=document.getElementById('ad2').value;
  var ad=(document.getElementById('ad2').selectedOptions[0]||{}).text;
  if(ll==null){ll=""0"";ad=""0"";}
  //window.external.c_sharp_func2(ll, ad);
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(ll, ad);
}
function cancel(){
  //window.external.c_sharp_func2(""(0,0)"", ""cancel"");
const JsToCs2 = chrome.webview.hostObjects.JsToCs2;chrome.webview.hostObjects.JsToCs2.SerchAdd(""(0,0)"", ""cancel"");
}
    </script>
  </head>
  <body>
   <div id=""panel2"">
   <form>
   <select size='6' multiple name='addr2' id='ad2'>
   <option value=''></option>
   </select>
      <input type=""button"" value=""選択実行"" onclick=""selone();"">
      <input type=""button"" value=""取　消"" onclick=""cancel();"">
    </form>
    </div>
    <div id=""map-canvas""></div>
  </body>
</html>
"
        WebView21.NavigateToString(text)
    End Sub

    Private Async Sub frmCallAddress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The timer starts before the WebView is ready; early ticks find no flag unless one was
        ' left set.
        Timer1.Start()
        ' Must finish before html(), because NavigateToString needs CoreWebView2 and the host
        ' object must be registered before page script calls it.
        Await InitializeAsync()
        Call html()
    End Sub

    Private Async Function InitializeAsync() As Task
        Await WebView21.EnsureCoreWebView2Async(Nothing)
        WebView21.CoreWebView2.Settings.AreDevToolsEnabled = False
        ' Registered under the name the page script looks up.
        Me.WebView21.CoreWebView2.AddHostObjectToScript("JsToCs2", New JsToCs2())
    End Function
    ''' <summary>
    ''' Reads key from section, or from SETTING when section is empty, in map.ini in the working
    ''' directory. It returns "0" when the key is absent or the file does not exist, and values
    ''' longer than the 256-character buffer are cut short.
    ''' </summary>
    Private Function getinistr(ByVal key As String, ByVal section As String) As String
        Dim sb As New StringBuilder(256)
        If System.IO.File.Exists("map.ini") Then
            If section = "" Then
                IniFileHandler.GetPrivateProfileString("SETTING", key, "0", sb, Convert.ToUInt32(sb.Capacity), ".\map.ini")
            Else
                IniFileHandler.GetPrivateProfileString(section, key, "0", sb, Convert.ToUInt32(sb.Capacity), ".\map.ini")
            End If
        Else
            sb.Append("0")
        End If
        Return sb.ToString
    End Function
End Class
