-- Chart.mdb of the data folder: GRAPHS (StartFrm) adds a row to chartload and leaves one row in
-- dealername with the year, then starts chart.exe, which reads both.
CREATE TABLE chartload (chartload INTEGER);
CREATE TABLE dealername (dealerid TEXT, dealername TEXT, year TEXT);
