-- params: @Pracovnik, @DatumOd, @DatumDo
-- The reader visits of a worker (rptCteckaReport, "Seznam zpracovaných kódů dle pečovatelky"): the processed visits
-- (CTECKAZPRACOVANI) of the worker @Pracovnik begun from @DatumOd through the day @DatumDo, one row each: worker, client,
-- service, start and end, hours as read, the rounding and the hours counted, and the number of the reader of its first
-- scan.
SELECT PR.PRAJM AS pracovnik, K.PRAJM AS klient, U.NAZEV AS ukon, Z.DATUMOD AS datumod, Z.DATUMDO AS datumdo,
  Z.POCETRAW AS pocetraw, Z.ROUNDING AS rounding, Z.POCET AS pocet, C.DeviceID AS DeviceID
FROM CTECKAZPRACOVANI Z
  LEFT JOIN PRACOVNIK PR ON PR.ID = Z.PRACOVNIK
  LEFT JOIN KLIENT K ON K.ID = Z.KLIENT
  LEFT JOIN UKON U ON U.ID = Z.UKON
  LEFT JOIN CTECKADATA D ON D.ID = Z.CTECKADATAOD
  LEFT JOIN CTECKA C ON C.ID = D.CTECKA
WHERE Z.PRACOVNIK = @Pracovnik AND Z.DATUMOD >= @DatumOd AND Z.DATUMOD < DATEADD(day, 1, @DatumDo)
ORDER BY Z.DATUMOD
