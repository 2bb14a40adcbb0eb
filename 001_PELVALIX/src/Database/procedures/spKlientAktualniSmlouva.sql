-- params: @klientID
-- The client's current contract (dbo.fnAktualniSmlouva), when he has one: the QR report's and dispatcher's "Smlouva".
SELECT A.ID AS ID FROM (SELECT dbo.fnAktualniSmlouva(@klientID) AS ID) A WHERE A.ID IS NOT NULL
