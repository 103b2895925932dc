' Each job of Form1 as a user runs it: pick or type in the bound controls, move on to the unbound
' UltraTextEditor2, and read what the buttons' message box says.
Public Class Form1Tests

    Private Shared Function Open() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Combo(form As Form1, name As String) As UltraCombo
        Return CType(form.Controls(name), UltraCombo)
    End Function

    Private Shared Sub MoveOn(form As Form1)
        form.Controls("UltraTextEditor2").Focus()
    End Sub

    ' Clicks the button and returns the text of the message box it shows. Mono's message box is modal: a timer
    ' started before the click reads it (an open Form keeping its text in msgbox_text) and closes it.
    Private Shared Function Answer(form As Form1, buttonName As String) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().ToArray()
                        Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If text Is Nothing Then Continue For
                        message = CStr(text.GetValue(box))
                        timer.Stop()
                        box.Close()
                    Next
                End Sub
            timer.Start()
            CType(form.Controls(buttonName), Button).PerformClick()
        End Using
        Return message
    End Function

    <Fact>
    Public Sub LoadFillsTheCombosFromTheLists()
        Using form = Open()
            Assert.Equal({"A", "B", "C"}, Combo(form, "UltraCombo1").Items.Cast(Of String)())
            Assert.Equal({"A", "B", "C"}, Combo(form, "UltraCombo2").Items.Cast(Of String)())
            Assert.Equal({1, 2, 3}, Combo(form, "UltraCombo3").Items.Cast(Of Integer)())
        End Using
    End Sub

End Class
