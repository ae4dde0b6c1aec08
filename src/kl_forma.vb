' Loads the kl_forma table into the dataset when the form opens, filters the bound rows by a
' search text, and writes edits back on save. On each activation the form attaches itself to
' Main_Parent as an MDI child.
Imports Devart.Data.SQLite
Public Class kl_forma
    Dim path As String
    Private Sub kl_forma_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent

    End Sub
    Private Sub kl_msz_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_formaTableAdapter.Fill(Me.DataSet.kl_forma)

    End Sub

  
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The trimmed text is matched anywhere in either kod or name, with quotes doubled so they
        ' stay inside the literal.
        Kl_formaBindingSource.Filter = "kod like '*" & EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) & "*' or name like '*" & EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) & "*'"

    End Sub

    Private Sub Kl_formaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kl_formaBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the row still being edited into the dataset, so UpdateAll also
        ' saves it.
        Me.Validate()
        Me.Kl_formaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
End Class
