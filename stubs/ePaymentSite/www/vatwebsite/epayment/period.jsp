<!DOCTYPE html>
<!-- Stand-in e-payment site (stubs/ePaymentSite): the page after the challan, TIN and period. -->
<html><head><title>e-Payment Period</title>
<style> #picker { position: absolute; border: 1px solid #666; background: #eef; display: none; width: 220px; }
 #picker a { display: inline-block; width: 26px; } </style>
<script>
function showPicker() {
  var p = document.getElementById("periodFromDialog").value.split("/");
  var days = p.length == 3 ? new Date(p[2], p[1], 0).getDate() : 31;
  var h = "";
  for (var day = 1; day <= days; day++) h += "<a href='#' onclick='return pickDay(" + day + ")'>" + day + "</a>";
  document.getElementById("picker").innerHTML = h;
  document.getElementById("picker").style.display = "block";
}
function pickDay(day) {
  var f = document.getElementById("periodFromDialog");
  var p = f.value.split("/");
  f.value = (day < 10 ? "0" : "") + day + "/" + p[1] + "/" + p[2];
  document.getElementById("picker").style.display = "none";
  return false;
}
</script></head>
<body>
<h3>Challan accepted: return period</h3>
<form method="post" action="period.jsp">
TIN <input type="text" id="tinnum" name="tinnum"><br>
Period from <input type="text" id="periodFromDialog" name="periodFrom" readonly onclick="showPicker()">
<div id="picker"></div><br>
<input type="submit" id="periodSubmit" value="Submit">
</form>
</body></html>
