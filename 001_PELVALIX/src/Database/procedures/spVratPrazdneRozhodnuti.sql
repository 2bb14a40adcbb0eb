-- params: @Klient, @Rozhodnuti
-- A new, empty contract (ROZHODNUTI) of the client in the client's district, numbered "<není>" (not yet numbered: the contract
-- form then dates it today and numbers it from the template); its ID goes back in @Rozhodnuti.
INSERT INTO ROZHODNUTI (KLIENT, OKRSEK, CJEDNACI) SELECT ID, OKRSEK, '<není>' FROM KLIENT WHERE ID = @Klient
SELECT @Rozhodnuti = SCOPE_IDENTITY()
