' Shows the kl_mer_soc_zach table in a bound grid, filled from the database when the form loads. A
' chosen tab-separated text file can be imported, one row per line, and the grid is then refilled
' from the database. Saving commits grid edits through TableAdapterManager, and a search box
' narrows the rows shown by filtering the binding source.
Imports System.ComponentModel
Imports System.Text
Public Class kl_msz_form


    Private Sub Kl_mszBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.Kl_mer_soc_zachBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub

    Private Sub kl_msz_form_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent

    End Sub

    Private Sub kl_msz_form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Kl_mer_soc_zachTableAdapter.Fill(Me.DataSet.kl_mer_soc_zach)

    End Sub


    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)
        OpenFileDialog1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Set in OpenFileDialog1_FileOk from the chosen file name before the import reads the file.
    ''' </summary>
    Dim path As String 'Путь к анализируемому файлу

    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        path = OpenFileDialog1.FileName
        OpenFileDialog1.Dispose()
        Application.DoEvents()

        Dim Insert1 As String = ""
        Dim Insert2 As String = ""
        Dim Insert3 As String = ""

        ' Читаем файл в строку

        Dim strings() As String
        ' Lines are decoded with Windows code page 1251; the bar's maximum equals the line count,
        ' so a 3-line file ends with Value 3.
        strings = IO.File.ReadAllLines(path, Encoding.GetEncoding(1251))
        ProgressBar1.Maximum = strings.Length
        ProgressBar1.Value = 0

        Dim datas() As String

        For Each s In strings
            ' For "A01<tab>Name", datas(0) is "A01" and datas(1) is "Name"; fields after the
            ' second are ignored.
            datas = Split(s, vbTab)

            Try
                ' A line with no tab has no datas(1), so it throws and is skipped, as is any row
                ' the insert rejects.
                Kl_mer_soc_zachTableAdapter.Insert(datas(0), datas(1))


            Catch ex As Exception

            End Try

            ProgressBar1.Value += 1
            ' Lets the progress bar repaint while the loop still runs on the UI thread.
            Application.DoEvents()

        Next
        ' Inserts go straight to the database, so the DataSet is refilled to show them.
        Kl_mer_soc_zachTableAdapter.Fill(Me.DataSet.kl_mer_soc_zach)
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs)
        Kl_mer_soc_zachTableAdapter.Delete("%")
        Kl_mer_soc_zachTableAdapter.Fill(Me.DataSet.kl_mer_soc_zach)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Quotes are doubled so the search text cannot end the filter's string literal, and
        ' wildcard and bracket characters are bracketed so they match literally; the
        ' asterisks match the text anywhere in the code or the name.
        Me.Kl_mer_soc_zachBindingSource.Filter = "kod like '*" & EscapeLike(Replace(Trim(Me.TextBox1.Text), "'", "''")) & "*' or name like '*" & EscapeLike(Replace(Trim(Me.TextBox1.Text), "'", "''")) & "*'"

    End Sub

    Private Sub Kl_mer_soc_zachBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.Kl_mer_soc_zachBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub

    ''' <summary>
    ''' Validate commits the focused control's value, and EndEdit moves the current row into the
    ''' DataSet before UpdateAll writes every change to the database.
    ''' </summary>
    Private Sub Kl_mer_soc_zachBindingNavigatorSaveItem_Click_1(sender As System.Object, e As System.EventArgs) Handles Kl_mer_soc_zachBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.Kl_mer_soc_zachBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
End Class
