''' <summary>
''' A form for keeping the Postav table in a grid: choosing a row copies its fields into shared
''' variables such as id_postav, kod_postav, kod_region and the FaktModule codes. Load fills
''' DataSet.Postav, and every save runs the same steps: Validate, then EndEdit on the binding
''' source, then TableAdapterManager.UpdateAll. New rows are typed into the entry panel, which is
''' opened by widening the split container. Insert then writes them, and the grid is refilled. Both
''' Button1 and closing the form save first and then read the current grid row, so the shared
''' variables end up holding the last row chosen.
''' </summary>
Public Class Posatv_Form
    'поставщик

    Private Sub Posatv_Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Validate()
            Me.PostavBindingSource.EndEdit()
            ' The manager holds only PostavTableAdapter, so only Postav is saved. On failure the
            ' user is asked whether to close without saving.
            Me.TableAdapterManager.UpdateAll(Me.DataSet)
        Catch ex As Exception
            ' The form closes anyway only if the user answers Yes. On No the close is cancelled
            ' and the globals below are left unchanged.
            If MessageBox.Show(ex.Message & vbCrLf & "Закрыть без сохранения?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End Try

        ' Errors here are swallowed, so when the grid has no current row (CurrentRow is Nothing)
        ' the globals keep their earlier values.
        Try
            Dim x As DataGridViewSelectedRowCollection
            x = Me.PostavDataGridView.SelectedRows
            id_postav = PostavDataGridView.Item(0, PostavDataGridView.CurrentRow.Index).Value
            kod_postav = PostavDataGridView.Item(3, PostavDataGridView.CurrentRow.Index).Value
            kod_region = PostavDataGridView.Item(2, PostavDataGridView.CurrentRow.Index).Value
            name_posatv = PostavDataGridView.Item(1, PostavDataGridView.CurrentRow.Index).Value
            ' Column 4 goes through Val and the "00" format, so 5 becomes "05", an empty cell
            ' becomes "00", and 123 stays "123".
            number_export = (Format(Val(PostavDataGridView.Item(4, PostavDataGridView.CurrentRow.Index).Value), "00"))

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Posatv_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PostavTableAdapter.Fill(Me.DataSet.Postav)
        ' A distance of 25 is the closed layout. The add buttons set 360 to show the entry fields.
        SplitContainer1.SplitterDistance = 25
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim x As DataGridViewSelectedRowCollection
            ' A failed save is ignored here, so the current row is still read and the form still
            ' closes.
            Try
                Me.Validate()
                Me.PostavBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataSet)
            Catch ex As Exception

            End Try
            x = Me.PostavDataGridView.SelectedRows
            id_postav = PostavDataGridView.Item(0, PostavDataGridView.CurrentRow.Index).Value
            ' Column 3 is split. Its last three characters go to kod_postav, and its first four go
            ' through Val for the formatted codes. For example, "0012345" gives "345", then "0012"
            ' from Left, then 12, which becomes "0012" here and "012" for FaktModule.
            kod_postav = Microsoft.VisualBasic.Right(PostavDataGridView.Item(3, PostavDataGridView.CurrentRow.Index).Value, 3)
            global_kod_postav = Format(Val(Microsoft.VisualBasic.Left(PostavDataGridView.Item(3, PostavDataGridView.CurrentRow.Index).Value, 4)), "0000")
            FaktModule.global_kod_postav_anketa = Format(Val(Microsoft.VisualBasic.Left(PostavDataGridView.Item(3, PostavDataGridView.CurrentRow.Index).Value, 4)), "000")
            FaktModule.global_kod_postav_full = PostavDataGridView.Item(3, PostavDataGridView.CurrentRow.Index).Value
            ' The region cell is padded to three digits, so "7" becomes "007".
            global_re = Format(Val(PostavDataGridView.Item(2, PostavDataGridView.CurrentRow.Index).Value), "000")
            kod_region = PostavDataGridView.Item(2, PostavDataGridView.CurrentRow.Index).Value
            name_posatv = PostavDataGridView.Item(1, PostavDataGridView.CurrentRow.Index).Value
            ' The same export number is kept in two widths: 5 becomes "005" here and "05" in
            ' number_export.
            global_number_export = Format(Val(PostavDataGridView.Item(4, PostavDataGridView.CurrentRow.Index).Value), "000")
            number_export = (Format(Val(PostavDataGridView.Item(4, PostavDataGridView.CurrentRow.Index).Value), "00"))
            ' Closing raises FormClosing, which saves again and reassigns these globals from the
            ' current row; the short kod_postav is put back after it.
            Dim kod_short As String = kod_postav
            Me.Close()
            kod_postav = kod_short
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SplitContainer1.SplitterDistance = 360
        MaskedTextBox2.Text = ""
        MaskedTextBox1.Text = ""
        Name_postavTextBox.Text = ""
        Number_exportTextBox.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Validate()
            Me.PostavBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataSet)
            ' The arguments are passed in this order: MaskedTextBox1, MaskedTextBox2 with commas
            ' turned into dots (so "12,5" is sent as "12.5"), then the export number, then the
            ' name.
            Me.PostavTableAdapter.Insert(MaskedTextBox1.Text, Replace(MaskedTextBox2.Text, ",", "."), Number_exportTextBox.Text, Name_postavTextBox.Text)
            ' Insert writes straight to the database. Pending grid edits are saved before it.
            Me.PostavTableAdapter.Fill(Me.DataSet.Postav)
            ' The entry panel closes only after the insert and refill succeed. On an error it
            ' stays open and the message is shown.
            SplitContainer1.SplitterDistance = 25
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            Me.Validate()
            Me.PostavBindingSource.EndEdit()
            ' This is the same save as in Button1, but a failure is reported to the user instead
            ' of being ignored.
            Me.TableAdapterManager.UpdateAll(Me.DataSet)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' With no current row there is no id to pass, so nothing is done.
        If PostavDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The id in column 0 of the current row is passed to AnketaTableAdapter.DeleteAll. The
        ' grid and DataSet are not refilled afterwards.
        AnketaTableAdapter.DeleteAll(PostavDataGridView.Item(0, PostavDataGridView.CurrentRow.Index).Value)

    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        SplitContainer1.SplitterDistance = 360
        MaskedTextBox2.Text = ""
        MaskedTextBox1.Text = ""
        Name_postavTextBox.Text = ""
        Number_exportTextBox.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Cancel closes the entry panel and refills Postav from the database. Text typed into the
        ' entry fields is not inserted.
        SplitContainer1.SplitterDistance = 25
        Me.PostavTableAdapter.Fill(Me.DataSet.Postav)
    End Sub

    Private Sub PostavDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PostavDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' The current cell goes into edit mode with its whole contents selected, so typing
        ' replaces the value.
        PostavDataGridView.BeginEdit(True)
    End Sub

End Class
