''' <summary>
''' Shows and edits the kl_spr_uroven table as a child form of the MDI parent. Rows are loaded into
''' the DataSet on open, the search button narrows them with a binding-source filter, and the save
''' button writes pending edits back.
''' </summary>
Public Class kl_uroven

    Dim path As String

    Private Sub kl_uroven_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Reassigns the MDI parent every time the form becomes active.
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub kl_msz_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Kl_spr_urovenTableAdapter.Fill(Me.DataSet.kl_spr_uroven)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        OpenFileDialog1.ShowDialog()
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Keeps rows whose kod or name contains the trimmed search text anywhere.
        Kl_spr_urovenBindingSource.Filter = "kod like '*" + EscapeFilterValue(Trim(TextBox1.Text)) + "*' or name like '*" + EscapeFilterValue(Trim(TextBox1.Text)) + "*'"
    End Sub

    ''' <summary>
    ''' Doubles quotes so the text cannot end the filter literal, and brackets wildcard characters
    ''' so LIKE matches them literally. For example, a*b becomes a[*]b.
    ''' </summary>
    Private Function EscapeFilterValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub Kl_spr_urovenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Kl_spr_urovenBindingNavigatorSaveItem.Click
        ' Validate and then EndEdit must run first, so the edit still open in a control and the
        ' current row reach the DataSet before UpdateAll saves it.
        Me.Validate()
        Me.Kl_spr_urovenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)
    End Sub
End Class
