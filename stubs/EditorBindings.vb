' Stand-in for the Infragistics WinForms controls: what the editors (UltraCombo, UltraTextEditor) do with the
' bindings added to their DataBindings, so that Mono's Windows Forms binds them as the program expects.
Namespace Infragistics.Win

    Friend Module EditorBindings

        Friend Sub Follow(editor As Control)
            AddHandler editor.DataBindings.CollectionChanged, AddressOf DataBindings_CollectionChanged
        End Sub

        Private Sub DataBindings_CollectionChanged(sender As Object, e As CollectionChangeEventArgs)
            If e.Action <> CollectionChangeAction.Add Then Return
            Dim binding = CType(e.Element, Binding)
            ' An emptied editor's Value is Nothing. Mono's Binding writes its DataSourceNullValue in its place, DBNull.Value
            ' unless set, which a String or Nullable property of the data source cannot take: so the binding writes Nothing.
            binding.DataSourceNullValue = Nothing
            ' Mono's CurrencyManager passes a changed property of the current item to no bound control, so the editor
            ' reads it back itself; while it does, its binding writes nothing, as the editor only shows the data source's value.
            Dim items = TryCast(binding.DataSource, IBindingList)
            If items Is Nothing Then Return
            AddHandler items.ListChanged,
                Sub(list, change)
                    If change.ListChangedType <> ListChangedType.ItemChanged Then Return
                    Dim mode = binding.DataSourceUpdateMode
                    binding.DataSourceUpdateMode = DataSourceUpdateMode.Never
                    binding.ReadValue()
                    binding.DataSourceUpdateMode = mode
                End Sub
        End Sub

    End Module

End Namespace
