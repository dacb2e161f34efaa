<!DOCTYPE html>
<!-- Stand-in e-payment site (stubs/ePaymentSite): the challan page of the act chosen. -->
<html><head><title>e-Payment Challan</title>
<style>
 #cal { position: absolute; border: 1px solid #666; background: #eef; display: none; }
 #cal td { padding: 2px 5px; text-align: right; cursor: pointer; }
 #cal td.title { text-align: center; font-weight: bold; }
 #cal td.weekend { color: #c00; }
 #cal div { display: inline-block; padding: 0 5px; cursor: pointer; }
</style>
<script>
var args = new URLSearchParams(location.search);
var calY, calM;
function pad(n) { return (n < 10 ? "0" : "") + n; }
function showCal() {
  var p = document.getElementById("expDate").value.split("/");
  var d = p.length == 3 ? new Date(p[2], p[1] - 1, 1) : new Date();
  calY = d.getFullYear(); calM = d.getMonth();
  drawCal();
  document.getElementById("cal").style.display = "block";
}
function moveCal(months) {
  var d = new Date(calY, calM + months, 1);
  calY = d.getFullYear(); calM = d.getMonth();
  drawCal();
}
function pickDay(day) {
  document.getElementById("expDate").value = pad(day) + "/" + pad(calM + 1) + "/" + calY;
  document.getElementById("cal").style.display = "none";
}
function drawCal() {
  var h = "<table><tr><td class='title' colspan='7'>" + pad(calM + 1) + "/" + calY + "</td></tr>";
  h += "<tr><td colspan='7'><div unselectable='on' onclick='showCal()'>Today</div>"
    + "<div unselectable='on' onclick='moveCal(-1)'>&lsaquo;</div>"
    + "<div unselectable='on' onclick='moveCal(-12)'>&laquo;</div>"
    + "<div unselectable='on' onclick='moveCal(1)'>&rsaquo;</div>"
    + "<div unselectable='on' onclick='moveCal(12)'>&raquo;</div></td></tr>";
  h += "<tr><td>Su</td><td>Mo</td><td>Tu</td><td>We</td><td>Th</td><td>Fr</td><td>Sa</td></tr><tr>";
  var first = new Date(calY, calM, 1).getDay();
  var days = new Date(calY, calM + 1, 0).getDate();
  for (var i = 0; i < first; i++) h += "<td></td>";
  for (var day = 1; day <= days; day++) {
    var wd = (first + day - 1) % 7;
    h += "<td class='" + (wd == 0 || wd == 6 ? "day weekend" : "day") + "' onclick='pickDay(" + day + ")'>" + day + "</td>";
    if (wd == 6) h += "</tr><tr>";
  }
  document.getElementById("cal").innerHTML = h + "</tr></table>";
}
function enableAmt(chk) {
  var amt = document.getElementById("amount" + chk.id.replace(/[0-9]+$/, "").replace("chk", "") + chk.id);
  amt.disabled = !chk.checked;
  if (!chk.checked) amt.value = "";
  calcTotal();
}
function calcTotal() {
  var t = 0;
  var amts = document.querySelectorAll("input.amt");
  for (var i = 0; i < amts.length; i++) if (!amts[i].disabled) t += Number(amts[i].value) || 0;
  document.getElementById("totalAmount").value = t;
}
function refreshCaptchaImagesourceEpayment() {
  document.getElementById("captchaImagesourceEpayment").src = "captcha.png?" + new Date().getTime();
}
window.onload = function () {
  document.getElementById("rcNum").value = args.get("rcNum");
  document.getElementById("actname").value = args.get("actname");
  document.getElementById("actTitle").textContent = args.get("actname") + " challan, TIN " + args.get("rcNum");
  var act = args.get("actname") == "CST" ? "cst" : "vat";
  var rows = "";
  for (var i = 1; i <= (act == "cst" ? 2 : 11); i++) {
    var chk = "chk" + act + i;
    rows += "<tr><td><input type='checkbox' id='" + chk + "' name='" + chk + "' onclick='enableAmt(this)'> "
      + act.toUpperCase() + " head " + i + "</td><td><input class='amt' type='text' disabled id='amount" + act + chk
      + "' name='amount" + act + chk + "' onchange='calcTotal()'></td></tr>";
  }
  document.getElementById("amounts").innerHTML = rows;
};
</script>
</head>
<body>
<h3 id="actTitle">Challan</h3>
<form method="post" action="challan.jsp">
<input type="hidden" id="rcNum" name="rcNum"><input type="hidden" id="actname" name="actname">
<table>
<tr><td>Dealer type</td><td><select id="dealerType" name="dealerType">
<option value="">--Select--</option>
<option value="R">Registered dealer</option>
<option value="U">Unregistered dealer</option>
</select></td></tr>
<tr><td>Phone</td><td><input type="text" id="phone" name="phone"></td></tr>
<tr><td>e-mail</td><td><input type="text" id="email" name="email"></td></tr>
<tr><td>Date</td><td><input type="text" id="expDate" name="expDate" readonly>
 <button type="button" id="expDate_c" onclick="showCal()">...</button><div id="cal"></div></td></tr>
</table>
<table id="amounts"></table>
<table>
<tr><td>Total</td><td><input type="text" id="totalAmount" name="totalAmount" readonly onclick="calcTotal()"></td></tr>
<tr><td><img id="captchaImagesourceEpayment" src="captcha.png" width="150" height="40" alt="captcha">
 <a href="javascript:refreshCaptchaImagesourceEpayment();">Refresh</a></td>
 <td>Answer of the equation <input type="text" id="captchaInput" name="captchaInput"></td></tr>
</table>
<input type="submit" id="submitButton" value="Submit">
</form>
</body></html>
