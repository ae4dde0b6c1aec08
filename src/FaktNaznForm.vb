''' <summary>
''' Edits assignment-fact records for the code in global_kod_postav. Clicking a row in the FaktView
''' grid filters the Fakt_nazn, recipient and ReasonView binding sources to that row's id, enables
''' the tabs and stores the grid position in pozicia. Lookup buttons open modal pickers and copy the
''' value each picker leaves in FaktModule or Loc_Module into a bound text box. Adding a record
''' gives a new recipient row and a new Fakt_nazn row the same GUID. Saving and deleting go through
''' TableAdapterManager, refill the tables and restore the grid position from pozicia.
''' </summary>
Public Class FaktNaznForm
    ''' <summary>
    ''' Grid position taken when a FaktView row is clicked, and put back after the refills that
    ''' follow a save or a delete.
    ''' </summary>
    Private pozicia As Int32
    ''' <summary>
    ''' Key made by Button6 and written to both recipient.id_fakt and Fakt_nazn.id, which joins the
    ''' two new rows into one record.
    ''' </summary>
    Dim newguid As String


    ''' <summary>
    ''' Has no Handles clause, so this class attaches it to no event. It commits pending edits and
    ''' then writes the whole dataset.
    ''' </summary>
    Private Sub FaktViewBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FaktViewBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If ANKETA_Select_Form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A recipient row is added only when none is bound yet (Добавить binds one with the
            ' fact id), so picking again overwrites the existing one.
            If Id_faktTextBox.Text = "" Then
                ' A failed AddNew is swallowed, so the fields below are written into whichever
                ' recipient row is current.
                Try
                    Me.RecipientBindingSource.AddNew()
                Catch ex As Exception

                End Try
            End If



            ' These values come from the fields the picker set in FaktModule. They reach the
            ' database only when Button4 saves.
            Me.SNILSTextBox.Text = FaktModule.fakt_snils
            Me.FaTextBox.Text = FaktModule.fakt_fam
            Me.ImTextBox.Text = FaktModule.fakt_im
            Me.OtTextBox.Text = FaktModule.fakt_ot
            Me.DrDateTimePicker.Text = FaktModule.fakt_dr
            Me.Id_anketaTextBox.Text = FaktModule.fakt_id_anketa
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog result is not checked, so the box takes whatever select_LMSZ holds, which may
        ' be an earlier choice.
        Select_MSZ_Form.ShowDialog()
        Me.LMSZIDTextBox.Text = FaktModule.select_LMSZ
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The category picker needs a chosen measure. Its id is passed to the picker through
        ' FaktModule.global_id_LMSZ.
        If Me.LMSZIDTextBox.Text = "" Then
            MessageBox.Show("Выберите назначенную меру", "ВЫБОР КАТЕГОРИИ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            FaktModule.global_id_LMSZ = Me.LMSZIDTextBox.Text

            Select_local_cat_FAKTForm.ShowDialog()
            Me.CategoryIDTextBox.Text = Loc_Module.select_local_category
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Works like Button1: the picker's choice comes back through Loc_Module.select_form.
        Select_codeProvision_Form.ShowDialog()
        Me.FormCodeTextBox.Text = Loc_Module.select_form
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ''проверка до сохранения на обязательные поля
        Try
            ' The record is stamped with the current code, so the refills below, which filter by
            ' that code, return it.
            Me.Kod_postTextBox.Text = Loc_Module.global_kod_postav
            ' Validate commits the focused control's value and EndEdit moves pending row edits
            ' into the dataset. UpdateAll then sends inserts, updates and deletes for all tables.
            Me.Validate()
            Me.Fakt_naznBindingSource.EndEdit()
            Me.RecipientBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)
        Catch ex As Exception
            ' The failure's own message is reported to the user.
            MessageBox.Show("Ошибка сохранения! " & ex.Message, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try
        ' The refill runs only after a successful save. With ClearBeforeFill set, rows left
        ' unsaved are dropped from the table. recipient is refilled too, so a saved recipient
        ' carries its database id and can be deleted in the same session.
        Me.Fakt_naznTableAdapter.Fill(Me.FaktNaznDataSet.Fakt_nazn, global_kod_postav)
        FaktViewTableAdapter.Fill(FaktNaznDataSet.FaktView, global_kod_postav)
        ReasonViewTableAdapter.Fill(FaktNaznDataSet.ReasonView)
        Me.RecipientTableAdapter.Fill(Me.FaktNaznDataSet.recipient)
        ' Puts the grid back on the row the user was editing before the refill.
        Me.FaktViewBindingSource.Position = pozicia

    End Sub

    Private Sub FaktNaznForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Attaches the form to the main MDI window each time it is activated.
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub FaktNaznForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tabs stay locked, and each filter matches only rows keyed '0', until a grid row is
        ' clicked or Button6 adds a record.
        Me.TabControl1.Enabled = False
        Me.RecipientBindingSource.Filter = "id_fakt = '0'"
        Me.Fakt_naznBindingSource.Filter = "id = '0'"
        Me.ReasonViewBindingSource.Filter = "id_fakt= '0'"


        ' FaktView and Fakt_nazn are loaded for the current code only. ReasonView and recipient
        ' are loaded whole and narrowed by the filters.
        FaktViewTableAdapter.Fill(Me.FaktNaznDataSet.FaktView, global_kod_postav)
        Me.Fakt_naznTableAdapter.Fill(Me.FaktNaznDataSet.Fakt_nazn, global_kod_postav)
        Me.ReasonViewTableAdapter.Fill(Me.FaktNaznDataSet.ReasonView)
        Me.RecipientTableAdapter.Fill(Me.FaktNaznDataSet.recipient)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        kl_ed_izm_Form.ShowDialog()
        Me.MaesuryCodeTextBox.Text = FaktModule.select_ed_izm
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Opens the tabs on the first page for the new record's fields.
        Me.TabControl1.Enabled = True
        Me.TabControl1.SelectTab(0)
        Try
            ' Produces the hyphenated 36-character GUID text that is used as the key string.
            newguid = Guid.NewGuid.ToString
            ' If this fails, the method returns before any Fakt_nazn row is added.
            Me.RecipientBindingSource.AddNew()

            Me.SNILSTextBox.Text = ""
            Me.FaTextBox.Text = ""
            Me.ImTextBox.Text = ""
            Me.OtTextBox.Text = ""
            Me.DrDateTimePicker.Text = ""
            Me.TabControl1.SelectedIndex = 0

            Me.Id_faktTextBox.Text = newguid
        Catch ex As Exception
            MessageBox.Show("Ошибка добавления записи! " & ex.Message, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try

        ' A failure here is ignored, which leaves the recipient row with its id_fakt but no
        ' matching Fakt_nazn row.
        Try
            Me.Fakt_naznBindingSource.AddNew()
            Me.IdTextBox.Text = newguid

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            ' Under the click filter, the current rows are the selected record's. Errors, such as
            ' having no current row, are ignored, and the save below still runs.
            Me.Fakt_naznBindingSource.RemoveCurrent()
            Me.RecipientBindingSource.RemoveCurrent()
            Me.Fakt_naznBindingSource.EndEdit()
            Me.RecipientBindingSource.EndEdit()
        Catch ex As Exception

        End Try

        Me.Validate()
        Me.FaktViewBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FaktNaznDataSet)
        ' Only FaktView is refilled. The deleted rows are already gone from the local tables.
        FaktViewTableAdapter.Fill(FaktNaznDataSet.FaktView, global_kod_postav)
        Me.TabControl1.SelectedIndex = 0
        Me.FaktViewBindingSource.Position = pozicia
    End Sub

    Private Sub FaktViewDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FaktViewDataGridView.CellContentClick
        ' A click on the header row arrives with index -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' The clicked row's id goes into all three filters. For example, id abc gives "id = 'abc'"
        ' and "id_fakt = 'abc'".
        Me.Fakt_naznBindingSource.Filter = "id = '" & Me.FaktViewDataGridView.Item("id", Me.FaktViewDataGridView.CurrentRow.Index).Value & "'"
        Me.RecipientBindingSource.Filter = "id_fakt = '" & Me.FaktViewDataGridView.Item("id", Me.FaktViewDataGridView.CurrentRow.Index).Value & "'"
        Me.ReasonViewBindingSource.Filter = "id_fakt = '" & Me.FaktViewDataGridView.Item("id", Me.FaktViewDataGridView.CurrentRow.Index).Value & "'"
        pozicia = Me.FaktViewBindingSource.Position
        Me.TabControl1.Enabled = True
        Me.TabControl1.SelectTab(0)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ANKETA_Select_Form.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Writes the link between this record's id and the chosen questionnaire straight to
            ' the database. The refill then shows it, and the ReasonView filter still limits the
            ' view to this record.
            Me.ReasonViewTableAdapter.InsertQuery(Me.IdTextBox.Text, FaktModule.fakt_id_anketa)
            ReasonViewTableAdapter.Fill(Me.FaktNaznDataSet.ReasonView)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Me.ReasonViewDataGridView.CurrentRow Is Nothing Then Return
        ' reason_id is converted with CLng, so a value that is not numeric throws here.
        Me.ReasonViewTableAdapter.DeleteQuery(CLng(Me.ReasonViewDataGridView.Item("reason_id", Me.ReasonViewDataGridView.CurrentRow.Index).Value))
        ReasonViewTableAdapter.Fill(Me.FaktNaznDataSet.ReasonView)
    End Sub

    Private Sub ReasonViewDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ReasonViewDataGridView.CellContentClick

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Opened without a modal wait, so this form stays usable.
        Export_FaktNazn_Form.Show()
    End Sub

    ''' <summary>
    ''' Has no Handles clause. LinkLabel2 opens the same export form.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs)
        Export_FaktNazn_csv_Form.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Export_FaktNazn_csv_Form.Show()
    End Sub

    Private Sub FaktViewDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles FaktViewDataGridView.CellFormatting
        ' Mono leaves the column's link text off the cells it makes for new rows.
        If e.ColumnIndex = Column1.Index Then e.Value = Column1.Text
    End Sub
End Class
