-- params: @id
-- The client's full report (rptMegaSestavaMain), basic data: name, number, birth number, photo, address, gender and marital
-- status in words, phone, e-mail, birth date and place, district, carer, target group and groups.
SELECT K.PRAJM AS PRAJM, K.OSCIS AS OSCIS, K.RODNE AS RODNE, K.FOTO AS FOTO,
  ISNULL(K.ULICE, '') + ', ' + ISNULL(K.PSC, '') + ' ' + ISNULL(K.MESTO, '') AS ADRESA,
  CASE WHEN K.MUZ = 1 THEN 'Muž' ELSE 'Žena' END AS POHLAVI,
  K.TELEFON AS TELEFON, K.EMAIL AS EMAIL, K.NAROZENDNE AS NAROZENDNE, K.NAROZENV AS NAROZENV,
  CASE K.STAV WHEN 0 THEN 'Svobodný' WHEN 1 THEN 'Ženatý' WHEN 2 THEN 'Rozvedený' WHEN 3 THEN 'Vdovec' WHEN 4 THEN 'Svobodná'
    WHEN 5 THEN 'Vdaná' WHEN 6 THEN 'Rozvedená' WHEN 7 THEN 'Vdova' END AS STAV,
  O.NAZEV AS OKRSEK, P.PRAJM AS PECOVATELKA, C.NAZEV AS OKPCILOVA, K.SKUPINA1 AS SKUPINA1, K.SKUPINA2 AS SKUPINA2
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PRACOVNIK P ON P.ID = K.PECOVATELKA
  LEFT JOIN OKPCILOVA C ON C.ID = K.OKPCILOVA
WHERE K.ID = @id
