' Holds one grid row; only Price raises PropertyChanged, so bound views refresh after price edits
' but not after ID or Description edits.
Imports System.ComponentModel

Public Class Item


    Implements INotifyPropertyChanged
    Public Property ID() As Integer

    Public Property Description() As String


    Private _price As Double
    Public Property Price() As Double
        Get
            Return _price
        End Get

        Set(ByVal value As Double)
            _price = value
            ' Raised on every set, even when the new value equals the old one.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Price"))
        End Set
    End Property
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
