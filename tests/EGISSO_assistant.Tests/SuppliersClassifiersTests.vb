''' <summary>
''' Drives the supplier, classifier and password screens the way a user would: each test makes a
''' fresh database with TestDb.Fresh, fills the form's controls, clicks its buttons, and then checks
''' the stored rows or the module-level values that other screens read. The tests share the
''' program's connection setting and run one at a time, so each one resets the database before it
''' creates its adapters and forms.
''' </summary>
Public Class SuppliersClassifiersTests

    <Fact>
    Public Sub SupplierAddedAndChosenSetsTheValuesTheOtherScreensRead()
        TestDb.Fresh()
        Dim postav As New DataSetTableAdapters.PostavTableAdapter()
        ' Seeds one supplier, so the supplier the form adds is row index 1 and gets id "2".
        postav.Insert("045", "0045.000002", 3, "Первый")
        Dim form As New Posatv_Form()
        form.Show()

        form.MaskedTextBox1.Text = "031"
        form.MaskedTextBox2.Text = "1234567890"
        form.Number_exportTextBox.Text = "7"
        form.Name_postavTextBox.Text = "Второй"
        ' The ten-digit code "1234567890" is expected to be stored split after its fourth digit,
        ' as "1234.567890".
        form.Button2.PerformClick()
        Assert.Equal("1234.567890", postav.GetData()(1).kod_postav)

        ' Selecting the added row before Button1 decides which supplier's fields are copied into
        ' the globals checked below.
        form.PostavDataGridView.CurrentCell = form.PostavDataGridView.Rows(1).Cells(1)
        form.Button1.PerformClick()

        Assert.Equal("2", id_postav)
        ' The globals holding the short code keep only the part before the dot.
        Assert.Equal("1234", global_kod_postav)
        Assert.Equal("1234", global_kod_postav_anketa)
        Assert.Equal("1234.567890", global_kod_postav_full)
        Assert.Equal("031", global_re)
        Assert.Equal("031", kod_region)
        Assert.Equal("Второй", name_posatv)
        ' The export number typed as "7" is expected padded to three digits here and to two digits
        ' in number_export.
        Assert.Equal("007", global_number_export)
        Assert.Equal("07", number_export)
    End Sub

    <Fact>
    Public Sub ClassifierEditIsSavedAndFoundBySearch()
        TestDb.Fresh()
        Dim adapter As New DataSetTableAdapters.kl_formaTableAdapter()
        adapter.Insert("01", "Денежная")
        adapter.Insert("02", "Натуральная")
        Dim form As New kl_forma()
        form.Show()
        Assert.Equal(2, form.Kl_formaDataGridView.Rows.Count)

        ' Edits the second row through the binding source, so only the save button writes the
        ' change to the table.
        Dim row = CType(form.Kl_formaBindingSource(1), DataRowView)
        row("kod") = "03"
        row("Name") = "Услуги"
        form.Kl_formaBindingNavigatorSaveItem.PerformClick()
        Dim saved = adapter.GetData()
        ' The first row keeps "01", so the save writes only the edited row.
        Assert.Equal({"01", "03"}, saved.Select(Function(r) r.kod).ToArray())
        Assert.Equal("Услуги", saved(1).Name)

        ' "слуг" sits inside "Услуги", so the search matches part of a name and leaves one row.
        form.TextBox1.Text = "слуг"
        form.Button2.PerformClick()
        Assert.Equal(1, form.Kl_formaBindingSource.Count)
        Assert.Equal("03", CType(form.Kl_formaBindingSource(0), DataRowView)("kod"))
        form.Close()
    End Sub

    <Fact>
    Public Sub RecipientCategoriesImportTabSeparatedText1251()
        TestDb.Fresh()
        Dim path = IO.Path.GetTempFileName()
        ' The middle line has two fields instead of three, and the expected rows show it is
        ' skipped; the file is written in code page 1251.
        IO.File.WriteAllText(path, "01.01" & vbTab & "Раздел один" & vbTab & "первый" & vbCrLf & "неполная" & vbTab & "строка" & vbCrLf &
                             "01.02" & vbTab & "Раздел два" & vbTab & "второй" & vbCrLf, Text.Encoding.GetEncoding(1251))
        Dim form As New kl_poluch_msz_form()
        form.Show()
        form.OpenFileDialog1.FileName = path
        ' The FileOk handler is private, so it is invoked through reflection with the dialog's
        ' file name already set, and no dialog is shown.
        Handler(form, "OpenFileDialog1_FileOk", form.OpenFileDialog1, New ComponentModel.CancelEventArgs())

        Dim saved = New DataSetTableAdapters.kl_mszTableAdapter().GetData()
        Assert.Equal({"01.01|Раздел один|первый", "01.02|Раздел два|второй"}, saved.Select(Function(r) r.kod & "|" & r.name & "|" & r.prim).ToArray())
        Assert.Equal(2, form.Kl_mszDataGridView.Rows.Count)
        ' A bracket in the search text is searched for literally.
        form.TextBox1.Text = "["
        form.Button2.PerformClick()
        Assert.Equal(0, form.Kl_mszDataGridView.Rows.Count)
        form.Close()
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub FirstPasswordChangeTakesAnEmptyOldOneAndTheNextOnlyTheStoredOne()
        TestDb.Fresh()
        Dim users As New DataSetTableAdapters.usersTableAdapter()
        ' Each call opens a new password form, types the new password twice as its confirmation,
        ' and returns the message label's text.
        Dim change = Function(old As String, [new] As String)
                         Dim form As New new_pass()
                         form.Show()
                         form.TextBox1.Text = old
                         form.TextBox2.Text = [new]
                         form.TextBox3.Text = [new]
                         ' Any message box the click opens is closed by the timer, so PerformClick
                         ' returns.
                         Using TestDb.DialogCloser()
                             form.Button1.PerformClick()
                         End Using
                         form.Close()
                         Return form.Label4.Text
                     End Function
        ' With no stored password, an empty old one is accepted, the label stays empty and the
        ' encrypted new value is stored.
        Assert.Equal("", change("", "первый"))
        Assert.Equal(Encrypt("первый"), users.Pass())
        ' A wrong old password shows the message and leaves the stored value unchanged.
        Assert.Equal("Пароль неверный.", change("неверный", "второй"))
        Assert.Equal(Encrypt("первый"), users.Pass())
    End Sub

End Class
