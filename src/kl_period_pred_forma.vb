' Form for editing the kl_period_pred table. On load, the dataset is filled, a text box filters
' the bound rows, and the navigator's save button writes changes back.
Imports System.Data.OleDb

Public Class kl_period_pred_forma
    Dim path As String

    'При активации формы
    Private Sub kl_forma_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so the form stays an MDI child of Main_Parent.
        Me.MdiParent = Main_Parent
    End Sub
    'Загрузка формы, заполнение датасета данными. 
    Private Sub kl_msz_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kl_period_predTableAdapter.Fill(Me.DataSet.kl_period_pred)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Matches the trimmed text anywhere in kod or name. Single quotes are doubled before
        ' EscapeLike so the text stays inside the filter's string literal.
        Kl_period_predBindingSource.Filter = "kod like '*" & EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) & "*' or name like " & _
                                "'*" & EscapeLike(Replace(Trim(TextBox1.Text), "'", "''")) & "*'"
    End Sub

    Private Sub Kl_period_predBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kl_period_predBindingNavigatorSaveItem.Click
        ' Commits the pending grid edit to the dataset first, or UpdateAll would miss the row
        ' being edited.
        Me.Validate()
        Me.Kl_period_predBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
End Class
