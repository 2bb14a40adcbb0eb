''' <summary>
''' Nineteen-member enum with implicit values from 0, so reordering members renumbers them.
''' </summary>
Public Enum KategorieTiskuEnum
    Nejpouzivanejsi
    Oblibene
    Zakladni
    BarCode
    QR
    Pokrocile
    Klienti
    Zajemci
    Pracovnici
    Civilisti
    Smlouvy
    Platby
    PrispevekNaPeci
    Nepritomnost
    Kalendar
    Pokladny
    Vydejky
    Statistika
    Exporty
End Enum
