''' <summary>
''' Declares plain row classes that LINQ to SQL fills from tabular query results, one class per
''' result shape, with each public property bound to one result column through ColumnAttribute. The
''' classes hold no logic and share no state, and none inherits from another. The mapper creates
''' each instance and writes every column value through the backing field named in Storage. Where
''' Name is given it must match the result's column name, and where it is omitted the property's own
''' name is matched instead. Value-type columns use nullable types, so a database NULL arrives as
''' Nothing rather than failing the read.
''' </summary>
Public Class SpDenniObjednavkaCrosstabSourceResult
    ''' <summary>
    ''' Storage names the backing field of the auto-property, which in Visual Basic is the property
    ''' name with a leading underscore. Renaming the property without changing Storage leaves the
    ''' mapper pointing at a field that no longer exists.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="skupina", Storage:="_Skupina", DbType:="NVarChar(128)")>
    Public Property Skupina() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="trasa", Storage:="_Trasa", DbType:="NVarChar(30)")>
    Public Property Trasa() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cisobeda", Storage:="_Cisobeda", DbType:="VarChar(50)")>
    Public Property Cisobeda() As String

    ''' <summary>
    ''' Money maps to Decimal, and a missing total arrives as Nothing. Code that sums Celkem across
    ''' rows has to decide how to treat those rows, for example by calling GetValueOrDefault, which
    ''' counts them as 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>
    Public Property Celkem() As Decimal?
End Class

''' <summary>
''' The Name values in this class are human-readable headings containing spaces and accented
''' letters. They must match the result's column headings character for character, even though the
''' property identifiers differ from them.
''' </summary>
Public Class SpDenniObjednavkaCrosstabExcelResult
    ''' <summary>
    ''' Only Name is compared against the result's columns. The property identifier can therefore
    ''' change, as long as Storage is updated with it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Strávník", Storage:="_StráVníK", DbType:="VarChar(13)")>
    Public Property StráVníK() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(50)")>
    Public Property PříJmeníAJméNo() As String

    ''' <summary>
    ''' SmallMoney maps to Decimal, so the meal count can be fractional, such as 0.5, rather than
    ''' limited to whole numbers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet obědů", Storage:="_PočEtOběDů", DbType:="SmallMoney")>
    Public Property PočEtOběDů() As Decimal?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ oběda", Storage:="_TypOběDa", DbType:="VarChar(50)")>
    Public Property TypOběDa() As String

    ''' <summary>
    ''' Because Name is omitted, this property binds to a result column called Trasa, the property's
    ''' own name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Trasa", DbType:="NVarChar(30)")>
    Public Property Trasa() As String

End Class

''' <summary>
''' Each row carries worker, client, action, a date span, three numeric columns and a device number.
''' </summary>
Public Class SpCteckaReportResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pracovnik", Storage:="_Pracovnik", DbType:="NVarChar(36)")>
    Public Property Pracovnik() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="NVarChar(36)")>
    Public Property Klient() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ukon", Storage:="_Ukon", DbType:="VarChar(150)")>
    Public Property Ukon() As String

    ''' <summary>
    ''' Datumod and Datumdo are mapped independently, and either can be Nothing. Nothing in this
    ''' class requires Datumdo to fall after Datumod.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumod", Storage:="_Datumod", DbType:="DateTime")>
    Public Property Datumod() As Date?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumdo", Storage:="_Datumdo", DbType:="DateTime")>
    Public Property Datumdo() As Date?

    ''' <summary>
    ''' Pocetraw, Rounding and Pocet are three separate SmallMoney columns. The class computes
    ''' nothing between them, so any relation among the three comes from the query that produces the
    ''' rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetraw", Storage:="_Pocetraw", DbType:="SmallMoney")>
    Public Property Pocetraw() As Decimal?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rounding", Storage:="_Rounding", DbType:="SmallMoney")>
    Public Property Rounding() As Decimal?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="SmallMoney")>
    Public Property Pocet() As Decimal?

    ''' <summary>
    ''' With no Name, the result must supply a column named DeviceID. A NULL there leaves HasValue
    ''' False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DeviceID", DbType:="Int")>
    Public Property DeviceID() As Integer?
End Class

Public Class SpCteckyPodleStazeniResult
    ''' <summary>
    ''' Name overrides the property name for binding, so this property reads the result column
    ''' deviceID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="deviceID", Storage:="_DeviceID", DbType:="Int")>
    Public Property DeviceID() As Integer?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As Date?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pracovnik", Storage:="_Pracovnik", DbType:="NVarChar(36)")>
    Public Property Pracovnik() As String

End Class

''' <summary>
''' None of these properties sets Name, so the result's columns must carry exactly these upper-case
''' identifiers. That includes CILNAZEVX, which differs from the CILNAZEV read by the next two
''' classes.
''' </summary>
Public Class SpDenniObjednavkaResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA", DbType:="NVarChar(128)")>
    Public Property SKUPINA() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CILNAZEVX", DbType:="NVarChar(30)")>
    Public Property CILNAZEVX() As String

    ''' <summary>
    ''' PRACOVNIK is declared VarChar(14) here but NVarChar(36) in SpCteckaStavResult. The property
    ''' is String in both, so code passing values between them sees the same .NET type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="VarChar(14)")>
    Public Property PRACOVNIK() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="VarChar(50)")>
    Public Property CISOBEDA() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDU", DbType:="Money")>
    Public Property OBEDU() As Decimal?

End Class

Public Class SpDenniSeznamStravnikuResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA", DbType:="NVarChar(128)")>
    Public Property SKUPINA() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CILNAZEV", DbType:="NVarChar(30)")>
    Public Property CILNAZEV() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="VarChar(14)")>
    Public Property PRACOVNIK() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="VarChar(50)")>
    Public Property CISOBEDA() As String

    ''' <summary>
    ''' PRAJM is declared NVarChar(101) here and NVarChar(36) in SpDenniSeznamStravniku2Result, so
    ''' text read here may be longer than that class's declared width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(101)")>
    Public Property PRAJM() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIKID", DbType:="Int")>
    Public Property STRAVNIKID() As Integer?

    ''' <summary>
    ''' POCET is a nullable Decimal, while UKONY is a nullable Integer. Arithmetic mixing them
    ''' widens to Decimal and yields Nothing if either one is Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney")>
    Public Property POCET() As Decimal?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONY", DbType:="Int")>
    Public Property UKONY() As Integer?

End Class


Public Class SpDenniSeznamStravniku2Result
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(30)")>
    Public Property NAZEV() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CILNAZEV", DbType:="NVarChar(30)")>
    Public Property CILNAZEV() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="VarChar(50)")>
    Public Property CISOBEDA() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
End Class

''' <summary>
''' Each row combines a device and worker with an ordinal, a criterion label, a value, a numeric
''' state, a caption and a maximum state.
''' </summary>
Public Class SpCteckaStavResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DeviceID", DbType:="Int")>
    Public Property DeviceID() As Integer?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)")>
    Public Property PRACOVNIK() As String

    ''' <summary>
    ''' PORADI is nullable. Sorting rows by it places the Nothing values according to the comparer
    ''' used, so ordering code has to handle them explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As Integer?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KRITERIUM", DbType:="VarChar(29)")>
    Public Property KRITERIUM() As String

    ''' <summary>
    ''' NVarChar(MAX) puts no length bound on HODNOTA, unlike the fixed-width text columns beside
    ''' it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODNOTA", DbType:="NVarChar(MAX)")>
    Public Property HODNOTA() As String

    ''' <summary>
    ''' In Visual Basic, comparing STAV with MAX_STAV gives Nothing when either one is Nothing, and
    ''' an If statement treats that as False. For example, with STAV = 2 and MAX_STAV Nothing, STAV
    ''' &lt; MAX_STAV does not enter the branch.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="Int")>
    Public Property STAV() As Integer?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPISEK", DbType:="VarChar(44)")>
    Public Property POPISEK() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAX_STAV", DbType:="Int")>
    Public Property MAX_STAV() As Integer?
End Class

Public Class SpDenniPoctyKlientuResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As Date?

    ''' <summary>
    ''' This Pocet is a nullable Integer, while the Pocet in SpCteckaReportResult is a nullable
    ''' Decimal. Code shared between the two classes cannot assume one numeric type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="Int")>
    Public Property Pocet() As Integer?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cena", Storage:="_Cena", DbType:="Money")>
    Public Property Cena() As Decimal?
End Class

''' <summary>
''' This class repeats its address columns and dotacecelkem in SpDotace3Result without sharing a
''' base class. A change to one of those columns has to be made in both.
''' </summary>
Public Class SpDotaceResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="donator", Storage:="_Donator", DbType:="VarChar(200)")>
    Public Property Donator() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ulice", Storage:="_Ulice", DbType:="NVarChar(40)")>
    Public Property Ulice() As String

    ''' <summary>
    ''' Psc is a String, so values keep any leading zeros that a numeric type would drop.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="psc", Storage:="_Psc", DbType:="NVarChar(5)")>
    Public Property Psc() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesto", Storage:="_Mesto", DbType:="NVarChar(50)")>
    Public Property Mesto() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dotacecelkem", Storage:="_Dotacecelkem", DbType:="Money")>
    Public Property Dotacecelkem() As Decimal?
End Class

''' <summary>
''' ID has no Name, so it binds to a result column called ID.
''' </summary>
Public Class SpDlouhoNeprovedeneUkonyResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Integer?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazevokrsku", Storage:="_Nazevokrsku", DbType:="NVarChar(25)")>
    Public Property Nazevokrsku() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumsmlouvy", Storage:="_Datumsmlouvy", DbType:="DateTime")>
    Public Property Datumsmlouvy() As Date?
End Class

''' <summary>
''' This class has the first three columns of SpDlouhoNeprovedeneUkonyResult, adds two text status
''' columns and drops ID.
''' </summary>
Public Class SpDlouhoNeprovedeneUkonyPodrobneResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazevokrsku", Storage:="_Nazevokrsku", DbType:="NVarChar(25)")>
    Public Property Nazevokrsku() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumsmlouvy", Storage:="_Datumsmlouvy", DbType:="DateTime")>
    Public Property Datumsmlouvy() As Date?

    ''' <summary>
    ''' StavKeKonciObdobi and StavKeDniTisku are VarChar(17) strings with no Name, so they bind to
    ''' columns of exactly those names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StavKeKonciObdobi", DbType:="VarChar(17)")>
    Public Property StavKeKonciObdobi() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StavKeDniTisku", DbType:="VarChar(17)")>
    Public Property StavKeDniTisku() As String
End Class

''' <summary>
''' This class uses the same three-column shape as SpDlouhoNeprovedeneUkonyResult minus ID, with
''' nazevobce in place of nazevokrsku.
''' </summary>
Public Class SpDlouhoNeprovedeneUkonyDleObciResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazevobce", Storage:="_Nazevobce", DbType:="VarChar(200)")>
    Public Property Nazevobce() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumsmlouvy", Storage:="_Datumsmlouvy", DbType:="DateTime")>
    Public Property Datumsmlouvy() As Date?
End Class

''' <summary>
''' This class extends SpDlouhoNeprovedeneUkonyDleObciResult's columns with the same two status
''' strings used in SpDlouhoNeprovedeneUkonyPodrobneResult.
''' </summary>
Public Class SpDlouhoNeprovedeneUkonyDleObciPodrobneResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazevobce", Storage:="_Nazevobce", DbType:="VarChar(200)")>
    Public Property Nazevobce() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumsmlouvy", Storage:="_Datumsmlouvy", DbType:="DateTime")>
    Public Property Datumsmlouvy() As Date?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StavKeKonciObdobi", DbType:="VarChar(17)")>
    Public Property StavKeKonciObdobi() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StavKeDniTisku", DbType:="VarChar(17)")>
    Public Property StavKeDniTisku() As String

End Class

''' <summary>
''' This class groups subsidy totals by donor and action, with no address columns.
''' </summary>
Public Class SpDotace2Result
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="donator", Storage:="_Donator", DbType:="VarChar(200)")>
    Public Property Donator() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ukon", Storage:="_Ukon", DbType:="VarChar(150)")>
    Public Property Ukon() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dotacecelkem", Storage:="_Dotacecelkem", DbType:="Money")>
    Public Property Dotacecelkem() As Decimal?
End Class

Public Class SpDotace3Result
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="donator", Storage:="_Donator", DbType:="VarChar(200)")>
    Public Property Donator() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ulice", Storage:="_Ulice", DbType:="NVarChar(40)")>
    Public Property Ulice() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="psc", Storage:="_Psc", DbType:="NVarChar(5)")>
    Public Property Psc() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesto", Storage:="_Mesto", DbType:="NVarChar(50)")>
    Public Property Mesto() As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String

    ''' <summary>
    ''' JEDNOTKA and POCET both omit Name, so they bind to upper-case column names, while the other
    ''' columns of this class use lower-case Name values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property JEDNOTKA() As String

    ''' <summary>
    ''' POCET is Money here, whereas the Pocet columns of the reader classes use SmallMoney. All of
    ''' them surface as nullable Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As Decimal?

    ''' <summary>
    ''' Dotace and Dotacecelkem are read as separate columns, and no relation between them is
    ''' computed in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dotace", Storage:="_Dotace", DbType:="Money")>
    Public Property Dotace() As Decimal?

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dotacecelkem", Storage:="_Dotacecelkem", DbType:="Money")>
    Public Property Dotacecelkem() As Decimal?
End Class
