' Shows the kl_rubricator table, filters it by search text, saves grid edits and imports rows from
' a tab-separated text file. Loading fills the dataset. The dialog's FileOk handler inserts the
' first two fields of each line through the table adapter, then refills the dataset so the grid
' shows the new rows.
Imports System.IO

Public Class kl_rubricator_form
    Dim path As String
    Private Sub kl_rubricator_form_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub kl_msz_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Kl_rubricatorTableAdapter.Fill(Me.DataSet.kl_rubricator)

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        path = OpenFileDialog1.FileName
        OpenFileDialog1.Dispose()
        Application.DoEvents()
        Dim kod_old As String = ""
        Dim kod As String = ""
        Dim name As String = ""
        Dim mass As String()
        ' The file is decoded with code page 1251, and each line becomes one inserted record.
        Dim text_lines As String() = IO.File.ReadAllLines(path, System.Text.Encoding.GetEncoding(1251))
        ProgressBar1.Maximum = text_lines.Length
        ProgressBar1.Value = 0
        For Each line As String In text_lines
            ' Делим строки по разделителю Tab
            mass = Split(line, vbTab)
            Try
                ' Any error is swallowed, such as a line with fewer than two fields or a rejected
                ' insert, so that line is skipped and the import continues.
                Kl_rubricatorTableAdapter.Insert(mass(0), mass(1))
            Catch ex As Exception
            End Try
            ProgressBar1.Value = ProgressBar1.Value + 1
            ' DoEvents lets the progress bar repaint during the long loop.
            Application.DoEvents()
        Next
        Kl_rubricatorTableAdapter.Fill(Me.DataSet.kl_rubricator)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The filter matches either column, and quotes are doubled so the input cannot end the
        ' literal. For example, "ab" gives "kod like '*ab*' or name like '*ab*'".
        Kl_rubricatorBindingSource.Filter = "kod like '*" + EscapeLike(Trim(TextBox1.Text).Replace("'", "''")) + "*' or name like '*" + EscapeLike(Trim(TextBox1.Text).Replace("'", "''")) + "*'"
    End Sub

    Private Sub Kl_rubricatorBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Kl_rubricatorBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Pending grid edits must be committed to the dataset before UpdateAll writes them to the
        ' database.
        Me.Kl_rubricatorBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
End Class
