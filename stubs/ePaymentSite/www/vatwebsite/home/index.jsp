<!DOCTYPE html>
<!-- Stand-in e-payment site (stubs/ePaymentSite): the home page, new version. -->
<html><head><title>Commercial Tax Department (stand-in)</title></head>
<body>
<h2>Commercial Tax Department</h2>
<ul>
<li><a href="../epayment/epayment.jsp">e-Payments</a></li>
</ul>
</body></html>
