' Stand-in for the insurer's portal sign-in page (/nxui/index.do) and its certificate dialog: a plain
' HTML page with the element ids the program's browser automation drives; credentials are checked here.
Module Portal
    Private _pendingToken As String

    Private Const Form1 As String = "mainframe.VFrameSet.frameLogin.form.div_main.form.div_login.form.tab_main.tab_main_tpg_1.form.tab_sub_1.sub1_tpg1.form."
    Private Const TopMenu As String = "mainframe.VFrameSet.frameTop.form.div_topBtn.form.mnu_menu.item0:text"

    Function Page() As String
        Dim subjects = New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(Setting("CERT_SUBJECT").Split("|"c))
        Return "<!DOCTYPE html>
<html><head><meta charset=""utf-8""><title>NHIS portal (stand-in)</title>
<style>tr.sel{background:#cde} td{border:1px solid #999;padding:2px 6px} .hide{display:none}</style></head>
<body>
<div id=""login"">
  <label>아이디 <input id=""" & Form1 & "Edit01:input"" type=""text""></label>
  <label>비밀번호 <input id=""" & Form1 & "Edit00:input"" type=""password""></label>
  <button id=""" & Form1 & "Button00"" type=""button"" onclick=""step1()"">로그인</button>
</div>
<div id=""dialog""></div>
<div id=""top""></div>
<div id=""msg""></div>
<script>
var SUBJECTS = " & subjects & ";
var token = '', subject = '';
function $(id) { return document.getElementById(id); }
function post(url, data, done) {
  var x = new XMLHttpRequest();
  x.open('POST', url);
  x.setRequestHeader('Content-Type', 'application/x-www-form-urlencoded');
  x.onload = function () { done(x.status, x.responseText); };
  x.send(Object.keys(data).map(function (k) { return encodeURIComponent(k) + '=' + encodeURIComponent(data[k]); }).join('&'));
}
function step1() {
  post('login.do', { id: $('" & Form1 & "Edit01:input').value, password: $('" & Form1 & "Edit00:input').value }, function (st, t) {
    if (st != 200) { $('msg').textContent = t; return; }
    token = t;
    $('dialog').innerHTML = '<button id=""xwup_media_hdd"" type=""button"">하드디스크</button>' +
      '<table><tbody id=""xwup_certlist""></tbody></table>' +
      '인증서 암호 <input id=""xwup_certselect_tek_input1"" type=""password""> <button id=""xwup_OkButton"" type=""button"">확인</button>';
    $('xwup_media_hdd').onclick = listCerts;
    $('xwup_OkButton').onclick = step2;
  });
}
function listCerts() {
  var body = $('xwup_certlist');
  body.innerHTML = '';
  SUBJECTS.forEach(function (s) {
    var tr = document.createElement('tr');
    tr.setAttribute('subject', s);
    tr.innerHTML = '<td></td>';
    tr.firstChild.textContent = s;
    tr.onclick = function () {
      Array.prototype.forEach.call(body.children, function (r) { r.className = ''; });
      tr.className = 'sel'; subject = s;
    };
    body.appendChild(tr);
  });
}
function step2() {
  post('cert.do', { token: token, subject: subject, password: $('xwup_certselect_tek_input1').value }, function (st, t) {
    if (st != 200) { $('msg').textContent = t; return; }
    $('login').className = 'hide'; $('dialog').innerHTML = ''; $('msg').textContent = '';
    $('top').innerHTML = '<span id=""" & TopMenu & """>검진</span>';
  });
}
</script>
</body></html>"
    End Function

    ''' <summary>Step one: portal id and password; answers a token for the certificate step.</summary>
    Sub Login(ctx As HttpListenerContext, form As Dictionary(Of String, String))
        If form.ContainsKey("id") AndAlso form.ContainsKey("password") AndAlso form("id") = Setting("PORTAL_ID") AndAlso form("password") = Setting("PORTAL_PW") Then
            _pendingToken = Guid.NewGuid().ToString("N")
            Reply(ctx, 200, "text/plain; charset=UTF-8", _pendingToken)
        Else
            Reply(ctx, 401, "text/plain; charset=UTF-8", "아이디 또는 비밀번호가 올바르지 않습니다.")
        End If
    End Sub

    ''' <summary>Step two: the chosen certificate and its password; success opens the API session.</summary>
    Sub Cert(ctx As HttpListenerContext, form As Dictionary(Of String, String))
        Dim f = Function(key As String) If(form.ContainsKey(key), form(key), "")
        ' Only the chosen subject text and the typed password are compared with the settings, so
        ' no certificate file is read and nothing is signed. A real certificate sign-in proves
        ' that the caller holds the certificate's private key.
        If _pendingToken IsNot Nothing AndAlso f("token") = _pendingToken AndAlso Setting("CERT_SUBJECT").Split("|"c).Contains(f("subject")) AndAlso f("password") = Setting("CERT_PW") Then
            _pendingToken = Nothing
            SessionOpenedAt = DateTime.Now
            Console.WriteLine("  -> portal session opened")
            Reply(ctx, 200, "text/plain; charset=UTF-8", "ok")
        Else
            Reply(ctx, 401, "text/plain; charset=UTF-8", "인증서 또는 인증서 암호가 올바르지 않습니다.")
        End If
    End Sub
End Module
