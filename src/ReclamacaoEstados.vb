' Claim states stored as Byte; XmlEnum writes each state to XML as its number text instead of its
' name.
Imports System.Xml.Serialization

Public Enum ReclamacaoEstados As Byte
    <XmlEnum("0")>
    Aberta = 0
    <XmlEnum("1")>
    Fechada = 1
    <XmlEnum("2")>
    Anulada = 2
End Enum
