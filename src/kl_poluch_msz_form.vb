''' <summary>
''' Shows the kl_msz table in a grid through Kl_mszBindingSource, fills it when the form loads and
''' writes edits back through TableAdapterManager. Rows can also be imported from a tab-separated
''' text file picked in OpenFileDialog1. The FileOk handler inserts them straight into the database
''' through the table adapter, then refills the DataSet so the grid shows them. A search box narrows
''' the grid with a binding-source filter on the kod and name columns.
''' </summary>
Public Class kl_poluch_msz_form

    Private Sub Kl_mszBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kl_mszBindingNavigatorSaveItem.Click
        ' Validate commits the grid cell being edited, and EndEdit pushes the current row into the
        ' DataSet, so UpdateAll sees every pending change.
        Me.Validate()
        Me.Kl_mszBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
    Private Sub kl_poluch_msz_form_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Re-attaches the form as an MDI child of Main_Parent each time it is activated.
        MdiParent = Main_Parent
    End Sub
    Private Sub kl_msz_form_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Kl_mszTableAdapter.Fill(Me.DataSet.kl_msz)
    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As System.EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub
    Dim path As String
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        path = Me.OpenFileDialog1.FileName
        Me.OpenFileDialog1.Dispose()
        Application.DoEvents()
        Dim tp_prk As String = ""
        Dim tp_prk_st As String = ""
        Dim tp_prk_name As String = ""
        ' Reads the file using Windows code page 1251, so a file saved in another encoding yields
        ' garbled text.
        Dim lines() As String = IO.File.ReadAllLines(path, System.Text.Encoding.GetEncoding(1251))
        ' The bar's maximum is the line count and it advances once per line, so it ends full.
        Me.ProgressBar1.Maximum = lines.Length
        Me.ProgressBar1.Value = 0
        For Each line As String In lines
            Dim data() As String = Split(line, vbTab)
            Try
                ' Only the first three tab-separated fields are used. A line with fewer fields
                ' throws inside the Try and is skipped, like any row the insert rejects.
                Me.Kl_mszTableAdapter.Insert(data(0), data(1), data(2), Nothing, Nothing)
            Catch ex As Exception
            End Try
            Me.ProgressBar1.Value = Me.ProgressBar1.Value + 1
            ' Lets the progress bar repaint while the loop runs on the UI thread.
            Application.DoEvents()
        Next
        ' Inserts bypass the DataSet, so it is refilled to show the new rows.
        Me.Kl_mszTableAdapter.Fill(Me.DataSet.kl_msz)
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, e As System.EventArgs)
        Me.Kl_mszTableAdapter.Delete("%")
        Me.Kl_mszTableAdapter.Fill(Me.DataSet.kl_msz)
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Single quotes are doubled so the text fits inside the quoted literals of the filter. For
        ' example, "O'Neil" becomes "O''Neil".
        Dim searchText As String = EscapeLike(Replace(Trim(Me.TextBox1.Text), "'", "''"))
        Me.Kl_mszBindingSource.Filter = "kod like '*" & searchText & "*' or name like '*" & searchText & "*'"
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MessageBox.Show("Вы хотите удалить данную запись?", "Удаление",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Exclamation,
                           MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

        End If
    End Sub
End Class
