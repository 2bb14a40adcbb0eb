-- params: @Nazev, @pravo, @Hodnota
-- Sets one right (@pravo, the column's name as modul.NastavPravo names it) of the application user @Nazev (OBEDY) to
-- @Hodnota.
UPDATE OBEDY SET
  spravce = CASE WHEN @pravo = 'SPRAVCE' THEN @Hodnota ELSE spravce END,
  pracovnici = CASE WHEN @pravo = 'PRACOVNICI' THEN @Hodnota ELSE pracovnici END,
  ukony = CASE WHEN @pravo = 'UKONY' THEN @Hodnota ELSE ukony END,
  zamky = CASE WHEN @pravo = 'ZAMKY' THEN @Hodnota ELSE zamky END,
  KLIENT_ZAMEK = CASE WHEN @pravo = 'KLIENT_ZAMEK' THEN @Hodnota ELSE KLIENT_ZAMEK END,
  SETRENI = CASE WHEN @pravo = 'SETRENI' THEN @Hodnota ELSE SETRENI END,
  KONTROLY = CASE WHEN @pravo = 'KONTROLY' THEN @Hodnota ELSE KONTROLY END,
  KONTAKTY = CASE WHEN @pravo = 'KONTAKTY' THEN @Hodnota ELSE KONTAKTY END,
  STANDARDY = CASE WHEN @pravo = 'STANDARDY' THEN @Hodnota ELSE STANDARDY END,
  SMLOUVY = CASE WHEN @pravo = 'SMLOUVY' THEN @Hodnota ELSE SMLOUVY END,
  STIZNOSTI = CASE WHEN @pravo = 'STIZNOSTI' THEN @Hodnota ELSE STIZNOSTI END,
  GDPR = CASE WHEN @pravo = 'GDPR' THEN @Hodnota ELSE GDPR END,
  HR = CASE WHEN @pravo = 'HR' THEN @Hodnota ELSE HR END,
  DOKUMENTY = CASE WHEN @pravo = 'DOKUMENTY' THEN @Hodnota ELSE DOKUMENTY END,
  PLACHTA = CASE WHEN @pravo = 'PLACHTA' THEN @Hodnota ELSE PLACHTA END
WHERE NAZEV = @Nazev
