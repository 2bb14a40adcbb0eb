' Enum of eleven names that XmlSerializer can use to tell which element a choice member holds;
' IncludeInSchema False keeps it out of exported schemas.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(IncludeInSchema:=False, [Namespace]:="http://isdoc.cz/namespace/2013")> _
Public Enum ItemsChoiceType1

    BIC

    BankCode

    ConstantSymbol

    DocumentID

    IBAN

    ID

    IssueDate

    Name

    PaymentDueDate

    SpecificSymbol

    VariableSymbol
End Enum
