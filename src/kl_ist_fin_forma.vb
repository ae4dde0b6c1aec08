' Shows the kl_ist_fin table in a child form of Main_Parent: loading fills the DataSet, the search
' button filters the bound rows by kod or name, and the save item writes the DataSet's changes
' back through the TableAdapterManager.
Imports System.Data
Imports System.Math
Imports Devart.Data.SQLite

Public Class kl_ist_fin_forma
    Dim path As String
    Private Sub kl_forma_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub kl_msz_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Kl_ist_finTableAdapter.Fill(Me.DataSet.kl_ist_fin)

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim poisk As New System.Text.StringBuilder()
        ' Escapes the search text for a RowFilter LIKE pattern: wildcards and brackets are wrapped
        ' in brackets and quotes are doubled, so "a*b" becomes "a[*]b" and matches literally.
        For Each ch As Char In Trim(TextBox1.Text)
            Select Case ch
                Case "*"c, "%"c, "["c, "]"c
                    poisk.Append("[").Append(ch).Append("]")
                Case "'"c
                    poisk.Append("''")
                Case Else
                    poisk.Append(ch)
            End Select
        Next
        Kl_ist_finBindingSource.Filter = "kod like '*" + poisk.ToString() + "*' or name like '*" + poisk.ToString() + "*'"

    End Sub

    Private Sub Kl_ist_finBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Kl_ist_finBindingNavigatorSaveItem.Click
        ' Validate and EndEdit first commit the control's pending value and the current row into
        ' the DataSet; otherwise UpdateAll would miss the row being edited.
        Me.Validate()
        Me.Kl_ist_finBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
End Class
