''' <summary>
''' Form for changing a password. On load it fills the users table. Button1 checks three things in
''' turn: the new password differs from the old, the old password run through Encrypt matches the
''' stored Pass value, and both new-password entries agree. It then saves the encrypted new password
''' through UpdateQuery. The click handlers clear the red text left by a failed check.
''' </summary>
Public Class new_pass

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The old-equals-new test runs before the old password is verified, so this message can
        ' show even when the old password is wrong.
        If TextBox1.Text = TextBox2.Text Then
            Label4.Text = "Новый пароль совпадает со старым"
        ElseIf Encrypt(TextBox1.Text) <> UsersTableAdapter.Pass Then
            Label4.Text = "Пароль неверный."
            TextBox1.ForeColor = Color.Red
        ElseIf TextBox2.Text <> TextBox3.Text Then
            Label4.Text = "Пароль не совпадает."
            TextBox2.ForeColor = Color.Red
            TextBox3.ForeColor = Color.Red
        Else
            UsersTableAdapter.UpdateQuery(Encrypt(TextBox2.Text))
            MsgBox("Пароль изменен успешно!")
            Me.Close()
        End If

    End Sub

    Private Sub new_pass_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Main_Parent is reassigned as the MDI parent every time the form activates.
        Me.MdiParent = Main_Parent
    End Sub

    ''' <summary>
    ''' A mismatch turns both new-password boxes red, so clicking either one resets both.
    ''' </summary>
    Private Sub TextBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextBox2.Click
        TextBox2.ForeColor = Color.Black
        TextBox3.ForeColor = Color.Black
    End Sub

    Private Sub TextBox3_Click(sender As System.Object, e As System.EventArgs) Handles TextBox3.Click
        TextBox2.ForeColor = Color.Black
        TextBox3.ForeColor = Color.Black
    End Sub

    Private Sub TextBox1_Click(sender As System.Object, e As System.EventArgs) Handles TextBox1.Click
        TextBox1.ForeColor = Color.Black
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub new_pass_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.UsersTableAdapter.Fill(Me.DataSet.users)
    End Sub

    Private Sub UsersBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        ' Pending edits are validated and committed to the binding source before UpdateAll writes
        ' the dataset.
        Me.Validate()
        Me.UsersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet)

    End Sub
End Class
