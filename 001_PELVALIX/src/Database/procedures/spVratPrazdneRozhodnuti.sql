-- params: @Klient, @Rozhodnuti
-- A new, empty contract (ROZHODNUTI) of the client in the client's district; its ID goes back in @Rozhodnuti.
INSERT INTO ROZHODNUTI (KLIENT, OKRSEK) SELECT ID, OKRSEK FROM KLIENT WHERE ID = @Klient
SELECT @Rozhodnuti = SCOPE_IDENTITY()
