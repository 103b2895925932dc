''' <summary>
''' Form load hands three binding sources their data: fixed string and integer lists, plus the
''' Class1 instance kept in a field. Both button handlers read that same instance, so they report
''' whatever SomeText and NullableInt hold at click time.
''' </summary>
Public Class Form1
    Private _class1 As New Class1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim stringsList As New List(Of String)
        stringsList.Add("A")
        stringsList.Add("B")
        stringsList.Add("C")

        Me.StringListBindingSource.DataSource = stringsList

        Dim intList As New List(Of Integer)
        intList.Add(1)
        intList.Add(2)
        intList.Add(3)

        Me.IntegerListBindingSource.DataSource = intList
        ' The field instance itself is bound, so changes made through this source are what the
        ' handlers below see.
        Me.Class1BindingSource.DataSource = _class1
    End Sub


    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
        ' This check must come first because VB's = treats Nothing as equal to an empty string.
        If _class1.SomeText Is Nothing Then
            MessageBox.Show("Nothing")
        ElseIf _class1.SomeText = String.Empty Then
            MessageBox.Show("Empty string")
        ElseIf _class1.SomeText = "" Then
            MessageBox.Show("Zero length string")
        Else
            MessageBox.Show(_class1.SomeText)
        End If
    End Sub

    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton2.Click
        ' HasValue is tested before Value, which throws on an empty nullable.
        If Not _class1.NullableInt.HasValue Then
            MessageBox.Show("HasValue = False")
        Else
            MessageBox.Show(_class1.NullableInt.Value.ToString())
        End If

    End Sub
End Class
