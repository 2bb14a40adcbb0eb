-- params: @entita, @id
-- The history of one record (BaseBusiness: who made, changed or deleted it): its entries in LOG_ZAZNAM (entity name and ID),
-- oldest first, the action in words.
SELECT L.UZIVATEL AS UZIVATEL, L.DATUM AS DATUM,
  CASE L.AKCE WHEN 'I' THEN 'vložení' WHEN 'U' THEN 'úprava' WHEN 'D' THEN 'smazání' ELSE 'jiná' END AS AKCE,
  L.USER_MACHINE AS USER_MACHINE
FROM LOG_ZAZNAM L
WHERE L.ENTITA = @entita AND L.ENTITA_ID = @id
ORDER BY L.DATUM, L.ID
