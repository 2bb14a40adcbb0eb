-- Tabulky: počet řádků a velikost
SELECT t.name AS tabulka,
       SUM(CASE WHEN i.index_id IN (0, 1) THEN p.rows ELSE 0 END) AS radku,
       SUM(a.total_pages) * 8 AS celkem_kb,
       SUM(a.used_pages) * 8 AS pouzito_kb
FROM sys.tables AS t
JOIN sys.indexes AS i ON i.object_id = t.object_id
JOIN sys.partitions AS p ON p.object_id = i.object_id AND p.index_id = i.index_id
JOIN sys.allocation_units AS a ON a.container_id = p.partition_id
GROUP BY t.name
ORDER BY SUM(a.total_pages) DESC
