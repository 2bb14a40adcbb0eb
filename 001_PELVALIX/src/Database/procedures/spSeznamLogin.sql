-- params: @uzivatel, @datumOd, @datumDo
-- The login history (TypAgendy.HistoriePrihlaseni): the logins (LOG_LOGIN) from @datumOd through the day @datumDo (an empty
-- bound does not limit); an administrator (OBEDY.spravce) @uzivatel sees everyone's, any other user only his own.
SELECT L.ID AS ID,
  L.UZIVATEL AS [Uživatelské jméno],
  L.DATUM_USER AS [Přihlášen],
  L.DATUM_SERVER AS [Přihlášen na serveru],
  L.USER_MACHINE AS [Počítač],
  L.USER_NAME AS [Uživatel počítač],
  L.VERZE AS [Verze PS]
FROM LOG_LOGIN L
WHERE (@datumOd IS NULL OR L.DATUM_SERVER >= @datumOd)
  AND (@datumDo IS NULL OR L.DATUM_SERVER < DATEADD(day, 1, @datumDo))
  AND (L.UZIVATEL = @uzivatel OR EXISTS (SELECT O.NAZEV FROM OBEDY O WHERE O.NAZEV = @uzivatel AND O.spravce = 1))
ORDER BY L.DATUM_SERVER DESC
