' Defines ItemURL, a record that links a CartaPorte string to a URL and a Data date.
Imports System.Xml.Serialization

Public Class ItemURL

    ''' <summary>
    ''' This is a String, unlike the Integer Carta_Porte in GoExpressDAC, so matching the two needs
    ''' an explicit conversion.
    ''' </summary>
    Private _CartaPorte As String
    Public Property CartaPorte() As String
        Get
            Return _CartaPorte
        End Get
        Set(ByVal value As String)
            _CartaPorte = value
        End Set
    End Property

    Private _URL As String
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property

    Private _Data As Date
    Public Property Data() As Date
        Get
            Return _Data
        End Get
        Set(ByVal value As Date)
            _Data = value
        End Set
    End Property

End Class
