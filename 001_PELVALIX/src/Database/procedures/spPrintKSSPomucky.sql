-- params: @polozka
-- The aids of a card item (rptZjistovaniPotrebKSS): each aid with who provides it.
SELECT PM.NAZEV + CASE WHEN ISNULL(PM.ZAJISTENI, '') = '' THEN '' ELSE ', ' + PM.ZAJISTENI END AS NAZEV
FROM KSSPOLOZKYPOMUCKY PM
WHERE PM.KSSPOLOZKY = @polozka
ORDER BY PM.NAZEV
