-- Uživatelé programu (přihlašovací účty a jejich práva)
SELECT *
FROM dbo.OBEDY
ORDER BY NAZEV
