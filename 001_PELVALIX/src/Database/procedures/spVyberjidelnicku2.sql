-- params: @Okrsek, @TrasaID
-- The diners of the menu (frmJidelnicek): per meal service (UKON.OBEDOVY) of a client's valid contract (ROZHODNUTI.PLATNE)
-- one row: the client's name and address with the service's name (PRAJM), the service (UKONYID, whose care records the menu
-- edits) and PRACOVNIK 0; then the current workers who take meals (PRACOVNIK.AKTUALNI, MAOBEDY) with their ID as UKONYID
-- and PRACOVNIK 1. @TrasaID narrows the clients to those of the route (weekday KLIENT.TRASAVS or weekend TRASANE; 0: all,
-- and only then the workers are listed); @Okrsek a prefix of the client's district (empty: any).
SELECT D.JMENO AS PRAJM, D.ID AS UKONYID, D.DRUH AS PRACOVNIK
FROM (SELECT K.PRAJM + ISNULL(', ' + K.ULICE, '') + ISNULL(', ' + K.MESTO, '') + ' (' + ISNULL(U.NAZEV, '') + ')' AS JMENO, Y.ID AS ID, 0 AS DRUH,
      K.PRIJMENI AS PRIJMENI, K.JMENO AS KRESTNI
    FROM UKONY Y
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
      LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
    WHERE U.OBEDOVY = 1 AND R.PLATNE = 1
      AND (ISNULL(@TrasaID, 0) = 0 OR K.TRASAVS = @TrasaID OR K.TRASANE = @TrasaID)
      AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  UNION ALL
  SELECT P.PRAJM + ' (pracovník)', P.ID, 1, P.PRIJMENI, P.JMENO
    FROM PRACOVNIK P
    WHERE P.AKTUALNI = 1 AND P.MAOBEDY = 1 AND ISNULL(@TrasaID, 0) = 0) D
ORDER BY D.DRUH, D.PRIJMENI, D.KRESTNI
