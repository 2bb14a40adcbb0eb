-- params: @username, @reporty
-- How often the user @username has opened each of the reports @reporty (names separated by |) in the report dialog
-- (LOG_PRINT), so frmReportDialog2 can offer his most used ones first.
SELECT L.REPORT AS REPORT, COUNT(*) AS POCET
FROM LOG_PRINT L
WHERE L.USERNAME = @username AND '|' + @reporty + '|' LIKE '%|' + L.REPORT + '|%'
GROUP BY L.REPORT
ORDER BY COUNT(*) DESC
