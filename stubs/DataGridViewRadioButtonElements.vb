' Stand-in for the DataGridViewRadioButtonElements library, which is not available here: the column offers
' its Items as a choice in each cell, through the grid's own combo box cell.
Namespace Global.DataGridViewRadioButtonElements

    Public Class DataGridViewRadioButtonColumn
        Inherits DataGridViewComboBoxColumn

        ''' <summary>Makes the cells already in the column offer the current Items.</summary>
        Public Sub NotifyItemsCollectionChanged()
            If DataGridView IsNot Nothing Then DataGridView.InvalidateColumn(Index)
        End Sub
    End Class

End Namespace
