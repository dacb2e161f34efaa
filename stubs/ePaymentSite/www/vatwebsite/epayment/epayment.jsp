<!DOCTYPE html>
<!-- Stand-in e-payment site (stubs/ePaymentSite): TIN and act. -->
<html><head><title>e-Payment</title></head>
<body>
<h3>e-Payment</h3>
TIN <input type="text" id="rcNum" name="rcNum"><br>
Act <select id="actname" name="actname">
<option value="">--Select--</option>
<option value="VAT">VAT</option>
<option value="CST">CST</option>
</select><br>
<!-- Goes on at once, as a link does (a form's submit would go on a moment after the click). -->
<input type="button" id="submitButton" value="Submit" onclick="location.href = 'challan.jsp?rcNum='
 + encodeURIComponent(rcNum.value) + '&actname=' + encodeURIComponent(actname.value)">
</body></html>
