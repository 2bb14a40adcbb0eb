-- params: @username, @reporty
-- The report dialog's "most used" list: of the reports it offers (@reporty, names separated by |), the three that the user
-- @username has printed or shown most often (LOG_PRINT), with the count.
SELECT TOP 3 REPORT AS REPORT, COUNT(*) AS POCET
FROM LOG_PRINT
WHERE USERNAME = @username AND '|' + @reporty + '|' LIKE '%|' + REPORT + '|%'
GROUP BY REPORT
ORDER BY COUNT(*) DESC, REPORT
