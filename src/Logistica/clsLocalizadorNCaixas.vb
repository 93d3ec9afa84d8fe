' Pairs a locator with a box count, a picked count, a client order and its boxes, and tells
' listeners when the box count changes.
Imports System.ComponentModel

Namespace Logistica
Public Class clsLocalizadorNCaixas
    Implements INotifyPropertyChanged

    Private _NCaixas As Int16

    Public Property Localizador As String
    ''' <summary>
    ''' Only this property raises PropertyChanged, so bound views see changes to NCaixas but not to
    ''' the other properties.
    ''' </summary>
    Public Property NCaixas As Int16
        Set(value As Int16)
            _NCaixas = value
            NotifyPropertyChanged("NCaixas")
        End Set
        Get
            Return _NCaixas
        End Get
    End Property
    Public Property Picadas As Int16
    Public Property PedidoCliente As String

    ''' <summary>
    ''' It has no initializer, so it is Nothing until assigned.
    ''' </summary>
    Public Property Caixas As List(Of clsCaixa)


    Private Sub NotifyPropertyChanged(ByVal info As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(info))
    End Sub

    Public Event PropertyChanged As PropertyChangedEventHandler _
   Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
