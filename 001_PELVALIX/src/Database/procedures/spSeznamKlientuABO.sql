-- params:
-- The clients an imported direct-debit file (clsABOParser) is matched against: each client's ID, name, birth number and
-- personal number (OSCIS, which a variable symbol may carry).
SELECT K.ID AS ID, K.PRAJM AS PRAJM, K.RODNE AS RODNE, K.OSCIS AS OSCIS
FROM KLIENT K
ORDER BY K.PRIJMENI, K.JMENO
