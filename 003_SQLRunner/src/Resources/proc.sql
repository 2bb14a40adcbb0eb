-- Statistika uložených procedur v této databázi od posledního startu serveru
SELECT OBJECT_NAME(s.object_id, s.database_id) AS procedura,
       s.execution_count AS spusteni,
       s.total_elapsed_time / 1000 AS celkem_ms,
       s.total_elapsed_time / s.execution_count / 1000 AS prumer_ms,
       s.last_execution_time AS naposledy
FROM sys.dm_exec_procedure_stats AS s
WHERE s.database_id = DB_ID()
ORDER BY s.total_elapsed_time DESC
