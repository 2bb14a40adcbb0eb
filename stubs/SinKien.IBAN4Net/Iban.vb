' Stand-in for SinKien.IBAN4Net: the IbanBuilder chain, CountryCode and Iban that 001 calls to
' turn a Czech account number into an IBAN. The building, check digits and validation are done
' by the served IbanNet package.
Imports IbanNet
Imports IbanNet.Registry

Namespace SinKien.IBAN4Net

    ' A country as the IBAN registry knows it.
    Public Class CountryCode
        Friend ReadOnly Country As IbanCountry

        Private Sub New(ByVal country As IbanCountry)
            Me.Country = country
        End Sub

        ' Returns Nothing for a code the IBAN registry does not know.
        Public Shared Function GetCountryCode(ByVal alpha2 As String) As CountryCode
            Dim country As IbanCountry = Nothing
            If alpha2 Is Nothing OrElse Not IbanRegistry.Default.TryGetValue(alpha2.ToUpperInvariant(), country) Then Return Nothing
            Return New CountryCode(country)
        End Function
    End Class

    ' A valid IBAN; ToString gives it in electronic form (e.g. CZ6508000000192000145399).
    Public Class Iban
        Private ReadOnly value As IbanNet.Iban

        Friend Sub New(ByVal value As IbanNet.Iban)
            Me.value = value
        End Sub

        Public Overrides Function ToString() As String
            Return value.ToString()
        End Function
    End Class

    ' Collects the parts of an account and builds its IBAN. The account prefix and number are
    ' the two parts of the national account number (Czech and Slovak accounts: 6 + 10 digits,
    ' left-padded with zeros); the bank code is taken as it is. Build throws on a missing country
    ' or a part that does not fit.
    Public Class IbanBuilder
        Private country As CountryCode
        Private bank As String = ""
        Private prefix As String = ""
        Private number As String = ""

        Public Function CountryCode(ByVal value As CountryCode) As IbanBuilder
            country = value
            Return Me
        End Function

        Public Function BankCode(ByVal value As String) As IbanBuilder
            bank = If(value, "")
            Return Me
        End Function

        Public Function AccountNumberPrefix(ByVal value As String) As IbanBuilder
            prefix = If(value, "")
            Return Me
        End Function

        Public Function AccountNumber(ByVal value As String) As IbanBuilder
            number = If(value, "")
            Return Me
        End Function

        Public Function Build() As Iban
            If country Is Nothing Then Throw New ArgumentException("Country code is required.")
            If prefix.Length > 6 Then Throw New ArgumentException(String.Format("Account number prefix '{0}' is longer than 6 characters.", prefix))
            If prefix.Length > 0 AndAlso number.Length > 10 Then Throw New ArgumentException(String.Format("Account number '{0}' is longer than 10 characters.", number))
            Dim ucet As String = If(prefix.Length > 0, prefix.PadLeft(6, "0"c) & number.PadLeft(10, "0"c), number)
            Dim text As String = New IbanNet.Builders.IbanBuilder() _
                .WithCountry(country.Country) _
                .WithBankIdentifier(bank, False) _
                .WithBankAccountNumber(ucet) _
                .Build()
            ' The builder only sets the check digits: the parser checks the whole IBAN against the
            ' country's structure and throws IbanFormatException when it does not fit.
            Return New Iban(New IbanParser(IbanRegistry.Default).Parse(text))
        End Function
    End Class

End Namespace
