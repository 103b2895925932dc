''' <summary>
''' Holds a string and an optional Integer for data binding. Each setter stores the value as given,
''' Nothing included, and then raises PropertyChanged with that property's name. It does so even
''' when the value is unchanged, so any listener re-reads it after every assignment.
''' </summary>
Public Class Class1
    Implements INotifyPropertyChanged

    Private _someText As String
    Private _nullableInt As Nullable(Of Integer)

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Property SomeText As String
        Get
            Return _someText
        End Get
        Set(value As String)
            _someText = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SomeText"))
        End Set
    End Property

    Public Property NullableInt As Nullable(Of Integer)
        Get
            Return _nullableInt
        End Get
        Set(value As Nullable(Of Integer))
            _nullableInt = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NullableInt"))
        End Set
    End Property
End Class
