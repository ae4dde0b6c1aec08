''' <summary>
''' Collects a new fakt_nazn record and its recipient in a modal dialog and saves them through
''' TableAdapterManager. On load a fresh GUID is made once; it fills IdTextBox, is written into
''' Id_faktTextBox before saving, and keys the ReasonView rows added with Button8. The lookup
''' buttons open picker dialogs modally and then copy module-level values such as select_LMSZ or
''' fakt_snils into text boxes. Button4 commits both binding sources, saves and returns Yes, while
''' Button6 returns No.
''' </summary>
Public Class Add_fakt_Form

    Dim newguid As String
    Private Sub Fakt_naznBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Fakt_naznBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)

    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Fakt_naznTableAdapter.Fill(Me.FaktNaznDataSet.Fakt_nazn, kod_postav)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub UsingSignLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Add_fakt_Form_close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Dispose()
    End Sub

    Private Sub Add_fakt_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.SelectTab(0)
        ' The GUID stays fixed for the form's lifetime, so the record Id, Id_fakt and the reason
        ' rows all share one key.
        newguid = System.Guid.NewGuid.ToString
        Fakt_naznBindingSource.AddNew()
        RecipientBindingSource.AddNew()

        IdTextBox.Text = newguid

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim saved As Boolean = False
        Try
            ' These fields are set before Validate and EndEdit so their values are committed with
            ' the rest of the pending edits.
            Id_faktTextBox.Text = newguid
            Kod_postTextBox.Text = id_postav

            Me.Validate()
            Me.Fakt_naznBindingSource.EndEdit()
            Me.RecipientBindingSource.EndEdit()
            ' Both binding sources are ended first, so UpdateAll sees the new fakt_nazn row and
            ' the new recipient row in the same dataset.
            Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)
            saved = True

            ' Runs only if UpdateAll succeeded. An exception before the save leaves DialogResult
            ' unset, so the dialog stays open.
            Me.ReasonViewTableAdapter.DeleteReason_not_fakt()
            DialogResult = Windows.Forms.DialogResult.Yes

        Catch ex As Exception
            ' If UpdateAll succeeded and only a later step failed, the data is already stored. The
            ' dialog then still closes with Yes after the warning.
            If saved Then
                MessageBox.Show(ex.Message, "ОШИБКА!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                DialogResult = Windows.Forms.DialogResult.Yes
            Else
                MessageBox.Show("Ошибка сохранения! " & ex.Message, "ОШИБКА!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Fields are copied only when the picker returns OK. Cancelling leaves the current values
        ' unchanged.
        If ANKETA_Select_Form.ShowDialog = Windows.Forms.DialogResult.OK Then
            SNILSTextBox.Text = fakt_snils
            FaTextBox.Text = fakt_fam
            ImTextBox.Text = fakt_im
            OtTextBox.Text = fakt_ot
            DrDateTimePicker.Text = fakt_dr
            Id_anketaTextBox.Text = fakt_id_anketa

            Id_faktTextBox.Text = newguid

        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ANKETA_Select_Form.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The reason row is written straight to the database with this record's GUID. It does
            ' not wait for Button4.
            ReasonViewTableAdapter.InsertQuery(newguid, fakt_id_anketa)
            ' This refills ReasonView filtered by the same GUID, so the grid shows only the
            ' reasons for this record, including the one just inserted.
            Me.ReasonViewTableAdapter.FillBy(Me.FaktNaznDataSet.ReasonView, newguid)
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Select_MSZ_Form.ShowDialog()
        LMSZIDTextBox.Text = select_LMSZ
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Categories depend on the chosen measure, so a measure must be picked first.
        If LMSZIDTextBox.Text = "" Then
            MessageBox.Show("Выберите назначенную меру", "ВЫБОР КАТЕГОРИИ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The measure id is stored in global_id_LMSZ before Select_local_cat_FAKTForm is
            ' shown.
            global_id_LMSZ = LMSZIDTextBox.Text
            Select_local_cat_FAKTForm.ShowDialog()
            CategoryIDTextBox.Text = select_local_category
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Select_codeProvision_Form.ShowDialog()
        FormCodeTextBox.Text = select_form
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        kl_ed_izm_Form.ShowDialog()
        MaesuryCodeTextBox.Text = select_ed_izm
    End Sub

End Class
