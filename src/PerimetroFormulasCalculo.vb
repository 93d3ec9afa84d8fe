' Perimeter formula choice, written to XML as the digit text "0" or "1" rather than the member
' name.
Imports System.Xml.Serialization

Public Enum PerimetroFormulasCalculo As Short
    <XmlEnum("0")>
    Geral = 0
    <XmlEnum("1")>
    UPS = 1
End Enum
