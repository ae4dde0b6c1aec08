Public Class Select_MSZ_Form

    Private Sub LOC_KL_MSZBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.LOC_KL_MSZBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.LocMSZ_DataSet)

    End Sub

    Private Sub LOC_KL_MSZDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LOC_KL_MSZDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 is the hidden ID column, so reordering the grid's columns changes which value
        ' gets stored.
        select_LMSZ = LOC_KL_MSZDataGridView.Item(0, LOC_KL_MSZDataGridView.CurrentRow.Index).Value
        Me.Close()
    End Sub

    Private Sub Select_MSZ_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads only the measures of the chosen supplier (p2 holds its id_postav).
        Me.LOC_KL_MSZTableAdapter.Fill(Me.LocMSZ_DataSet.LOC_KL_MSZ, id_postav)
    End Sub

    Private Sub LOC_KL_MSZDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles LOC_KL_MSZDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Выбрать.Index Then e.Value = Выбрать.Text
    End Sub
End Class
