Public Class Class1
    Public Property SomeText As String
    Public Property NullableInt As Nullable(Of Integer)
End Class
