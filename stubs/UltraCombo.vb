' Stand-in for the Infragistics WinForms controls: the drop-down of Infragistics.Win.UltraWinGrid, built on the
' WinForms ComboBox. Its rows come from its DataSource; its Value is the picked row, or Nothing when emptied.
' The layout settings are held as set; drawing a grid with them is a renderer's work and is not rebuilt.
Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' This class derives from the WinForms ComboBox and keeps its rows in Items. Infragistics'
    ''' UltraCombo is a grid-based drop-down and does not derive from ComboBox.
    ''' </summary>
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize

        Private _dataSource As Object
        Private _value As Object

        Public Event ValueChanged As EventHandler

        Public Property AllowNull As DefaultableBoolean
        Public Property LimitToList As Boolean
        Public ReadOnly Property DisplayLayout As New ComboLayout

        Public Sub New()
            Follow(Me)
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim rows = TryCast(_dataSource, IBindingList)
                If rows IsNot Nothing Then RemoveHandler rows.ListChanged, AddressOf DataSource_ListChanged
                _dataSource = value
                rows = TryCast(value, IBindingList)
                If rows IsNot Nothing Then AddHandler rows.ListChanged, AddressOf DataSource_ListChanged
                FillRows()
            End Set
        End Property

        ' The picked row. Mono's ComboBox drops its SelectedIndex, unannounced, as soon as its text is edited.
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                ' The value is looked up as a row object in Items, and no ValueMember column is
                ' used. In Infragistics, Value is the ValueMember cell of the selected row.
                Dim index = If(value Is Nothing OrElse IsDBNull(value), -1, Items.IndexOf(value))
                SelectedIndex = index
                If index < 0 Then Text = ""
                Pick(index)
            End Set
        End Property

        Private Sub Pick(index As Integer)
            Dim row = If(index < 0, Nothing, Items(index))
            If Equals(row, _value) Then Return
            _value = row
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub DataSource_ListChanged(sender As Object, e As ListChangedEventArgs)
            FillRows()
        End Sub

        Private Sub FillRows()
            Items.Clear()
            Dim rows = TryCast(_dataSource, IEnumerable)
            If rows IsNot Nothing Then
                For Each row In rows
                    Items.Add(row)
                Next
            End If
            Value = _value
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If SelectedIndex >= 0 Then Pick(SelectedIndex)
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Dim index = FindStringExact(Text)
            If index >= 0 OrElse (Text = "" AndAlso AllowNull = DefaultableBoolean.True) Then Pick(index)
            MyBase.OnTextChanged(e)
        End Sub

        ' With LimitToList, text that names no row is not taken: leaving the combo shows its picked row again.
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            If LimitToList Then Text = If(_value Is Nothing, "", GetItemText(_value))
            MyBase.OnValidating(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class ComboLayout
        Public Property Appearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New LayoutOverride
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class LayoutOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    ''' <summary>
    ''' This enum, like the four after it, declares only one member. Infragistics' enum of the same
    ''' name has several.
    ''' </summary>
    Public Enum CellClickAction
        EditAndSelectText
    End Enum

    Public Enum HeaderClickAction
        SortMulti
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

End Namespace
