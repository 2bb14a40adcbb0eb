-- Nejpoužívanější reporty (z logu tisků)
SELECT REPORT, COUNT(*) AS pocet, MAX(DATUM) AS naposledy
FROM dbo.LOG_PRINT
GROUP BY REPORT
ORDER BY COUNT(*) DESC
