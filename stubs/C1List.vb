' Stand-in for ComponentOne's C1.Win.C1List: the multi-column combo, as a Windows Forms ComboBox whose
' columns are those of the bound list.
Namespace C1.Win.C1List

    Public Enum VisualStyle
        Office2010Blue
    End Enum

    Public Class C1Combo
        Inherits ComboBox
        Implements ISupportInitialize

        Public Property AutoCompletion As Boolean
        Public Property AutoDropDown As Boolean
        Public Property BorderStyle As BorderStyle
        Public Property Caption As String
        Public Property CharacterCasing As CharacterCasing
        Public Property ColumnHeaders As Boolean
        Public Property DeadAreaBackColor As Color
        Public Property DefColWidth As Integer
        Public Property EditorBackColor As Color
        Public Property EditorBorderColor As Color
        Public Property MatchEntryTimeout As Long
        Public Property MouseCursor As Cursor
        Public Property PropBag As String
        Public Property RowSubDividerColor As Color
        Public Property VisualStyle As VisualStyle
        Public ReadOnly Property Images As New List(Of Image)

        ' One entry per column of the bound list, in its order.
        Public ReadOnly Property Columns As New List(Of ComboColumn)
        Public ReadOnly Property Splits As New List(Of ComboSplit) From {New ComboSplit}

        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                ' The columns are in place before binding selects a row and raises TextChanged.
                Columns.Clear()
                Splits(0).DisplayColumns.Clear()
                For Each column As PropertyDescriptor In ListBindingHelper.GetListItemProperties(value)
                    Columns.Add(New ComboColumn(Me, column))
                    Splits(0).DisplayColumns.Add(New ComboDisplayColumn)
                Next
                MyBase.DataSource = value
                SelectedIndex = -1
            End Set
        End Property

        Public Sub ClearItems()
            DataSource = Nothing
            Items.Clear()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboColumn
        Private ReadOnly Combo As C1Combo
        Private ReadOnly Column As PropertyDescriptor

        Friend Sub New(combo As C1Combo, column As PropertyDescriptor)
            Me.Combo = combo
            Me.Column = column
        End Sub

        ' The column's value in the row that the combo shows, as the bound list holds it (DBNull for a null field).
        Public ReadOnly Property Value As Object
            Get
                If Combo.SelectedIndex < 0 Then Return ""
                Return Column.GetValue(Combo.SelectedItem)
            End Get
        End Property
    End Class

    Public Class ComboSplit
        Public ReadOnly Property DisplayColumns As New List(Of ComboDisplayColumn)
    End Class

    Public Class ComboDisplayColumn
        Public Property Visible As Boolean = True
    End Class

End Namespace
