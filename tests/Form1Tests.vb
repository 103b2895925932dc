' Each job of Form1 as a user runs it: pick or type in the bound controls, move on to the unbound
' UltraTextEditor2, and read what the buttons' message box says.
Public Class Form1Tests

    ''' <summary>
    ''' Show raises Load, and DoEvents then runs the queued messages, so bindings and filled combos
    ''' are in place before a test reads them.
    ''' </summary>
    Private Shared Function Open() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The control is found by its Name through the Controls string indexer. The cast fails if that
    ''' control is not an UltraCombo.
    ''' </summary>
    Private Shared Function Combo(form As Form1, name As String) As UltraCombo
        Return CType(form.Controls(name), UltraCombo)
    End Function

    ''' <summary>
    ''' Giving focus to another control makes the one that had it validate. The text-bound combo and
    ''' the text editor write their data source at that moment, and a LimitToList combo puts its
    ''' picked row's text back.
    ''' </summary>
    Private Shared Sub MoveOn(form As Form1)
        form.Controls("UltraTextEditor2").Focus()
    End Sub

    ' Clicks the button and returns the text of the message box it shows. Mono's message box is modal: a timer
    ' started before the click reads it (an open Form keeping its text in msgbox_text) and closes it.
    Private Shared Function Answer(form As Form1, buttonName As String) As String
        ' The message stays Nothing if no open form with that field is found before the click
        ' returns.
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick,
                Sub()
                    ' The open forms are copied into an array first because closing a box changes
                    ' Application.OpenForms during the loop.
                    For Each box In Application.OpenForms.Cast(Of Form)().ToArray()
                        Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        ' Forms without that private field, Form1 among them, are skipped.
                        If text Is Nothing Then Continue For
                        message = CStr(text.GetValue(box))
                        ' The timer is stopped before the close so that a later tick does not
                        ' search again.
                        timer.Stop()
                        box.Close()
                    Next
                End Sub
            timer.Start()
            ' PerformClick returns only after the modal box is closed. The timer's ticks run
            ' inside that box's message loop.
            CType(form.Controls(buttonName), Button).PerformClick()
        End Using
        Return message
    End Function

    <Fact>
    Public Sub LoadFillsTheCombosFromTheLists()
        Using form = Open()
            Assert.Equal({"A", "B", "C"}, Combo(form, "UltraCombo1").Items.Cast(Of String)())
            Assert.Equal({"A", "B", "C"}, Combo(form, "UltraCombo2").Items.Cast(Of String)())
            ' UltraCombo3 holds Integers, so its items are compared as Integers, not as text.
            Assert.Equal({1, 2, 3}, Combo(form, "UltraCombo3").Items.Cast(Of Integer)())
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsNoRowAndTheClassEmpty()
        Using form = Open()
            For Each name In {"UltraCombo1", "UltraCombo2", "UltraCombo3"}
                Assert.Equal("", Combo(form, name).Text)
                Assert.Null(Combo(form, name).Value)
            Next
            ' With nothing picked yet, both bound properties still hold their starting Nothing.
            Assert.Equal("Nothing", Answer(form, "UltraButton1"))
            Assert.Equal("HasValue = False", Answer(form, "UltraButton2"))
        End Using
    End Sub

    <Fact>
    Public Sub ComboBoundByValueWritesTheRowAtOnceAndNothingWhenEmptied()
        Using form = Open()
            Dim combo1 = Combo(form, "UltraCombo1")
            combo1.Focus()
            ' Setting SelectedIndex runs OnSelectedIndexChanged and then Pick. The property is
            ' written at once, and the new value reaches UltraTextEditor1 without focus leaving
            ' the combo.
            combo1.SelectedIndex = 1
            Assert.Equal("B", Answer(form, "UltraButton1"))
            Assert.Equal("B", form.Controls("UltraTextEditor1").Text)
            ' FindStringExact("") gives -1, so Pick(-1) clears the row only when AllowNull is
            ' True. The button then reports Nothing, not an empty string.
            combo1.Text = ""
            Assert.Equal("Nothing", Answer(form, "UltraButton1"))
        End Using
    End Sub

    <Fact>
    Public Sub ComboBoundByTextWritesOnLeavingAndAnEmptyStringWhenEmptied()
        Using form = Open()
            Dim combo2 = Combo(form, "UltraCombo2")
            combo2.Focus()
            combo2.SelectedIndex = 2
            ' The text-bound combo has not written yet, so the property still shows its old
            ' Nothing.
            Assert.Equal("Nothing", Answer(form, "UltraButton1"))
            MoveOn(form)
            Assert.Equal("C", Answer(form, "UltraButton1"))
            combo2.Focus()
            combo2.Text = ""
            MoveOn(form)
            ' Emptied and left, the text-bound combo writes its empty text rather than Nothing.
            Assert.Equal("Empty string", Answer(form, "UltraButton1"))
        End Using
    End Sub

    <Fact>
    Public Sub TextEditorWritesWhatIsTypedOnLeaving()
        Using form = Open()
            ' With a row picked in the Value-bound combo, which the typed text comes back to and must not undo.
            Combo(form, "UltraCombo1").SelectedIndex = 1
            Dim editor1 = form.Controls("UltraTextEditor1")
            editor1.Focus()
            ' The typed text is written only when focus moves on, which is why MoveOn comes before
            ' the answer is read.
            editor1.Text = "typed"
            MoveOn(form)
            Assert.Equal("typed", Answer(form, "UltraButton1"))
        End Using
    End Sub

    <Fact>
    Public Sub ComboBoundToNullableIntWritesTheRowAndNothingWhenEmptied()
        Using form = Open()
            Dim combo3 = Combo(form, "UltraCombo3")
            combo3.Focus()
            combo3.SelectedIndex = 1
            Assert.Equal("2", Answer(form, "UltraButton2"))
            combo3.Text = ""
            ' Emptying the combo writes Nothing, which the Nullable(Of Integer) property holds as
            ' no value.
            Assert.Equal("HasValue = False", Answer(form, "UltraButton2"))
        End Using
    End Sub

    <Fact>
    Public Sub TextThatNamesNoRowIsUndoneOnLeaving()
        Using form = Open()
            Dim combo1 = Combo(form, "UltraCombo1")
            Dim combo2 = Combo(form, "UltraCombo2")
            combo1.Focus()
            combo1.SelectedIndex = 0
            ' "Z" matches no row and is not empty, so OnTextChanged does not call Pick, and the
            ' picked row stays "A".
            combo1.Text = "Z"
            combo2.Focus()
            ' Leaving runs OnValidating, and LimitToList sets the text back from the picked row
            ' "A".
            Assert.Equal("A", combo1.Text)
            Assert.Equal("A", Answer(form, "UltraButton1"))
            combo2.SelectedIndex = 2
            ' The same happens with the text-bound combo. "Z" is never written, and leaving
            ' restores and writes "C".
            combo2.Text = "Z"
            MoveOn(form)
            Assert.Equal("C", combo2.Text)
            Assert.Equal("C", Answer(form, "UltraButton1"))
        End Using
    End Sub

End Class
