<!DOCTYPE html>
<!-- Stand-in e-payment site (stubs/ePaymentSite): the home page. -->
<html><head><title>Commercial Tax Department (stand-in)</title></head>
<body>
<h2>Commercial Tax Department</h2>
<p>Stand-in of the department's web site, served on this machine.</p>
<a href="index.jsp"><img alt="New Version" width="120" height="30"
 src="data:image/svg+xml,%3Csvg xmlns='http://www.w3.org/2000/svg' width='120' height='30'%3E%3Crect width='120' height='30' fill='%23369'/%3E%3Ctext x='10' y='20' fill='white' font-family='sans-serif' font-size='14'%3ENew Version%3C/text%3E%3C/svg%3E"></a>
</body></html>
