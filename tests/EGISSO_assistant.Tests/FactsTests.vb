' The fact jobs run through their own forms, with supplier 1 (code 0101.000001) chosen.
Public Class FactsTests
    Implements IDisposable

    ''' <summary>
    ''' Resets the database and sets the shared module state the fact forms read: supplier id "1",
    ''' supplier code "0101" and export number "007". It then adds persons 1 and 2 so the person
    ''' picker has rows to show.
    ''' </summary>
    Private Shared Sub ChooseSupplier()
        TestDb.Fresh()
        Egisso_Modul.id_postav = "1"
        Loc_Module.global_kod_postav = "0101"
        Loc_Module.global_number_export = "007"
        Dim people As New FaktNaznDataSetTableAdapters.anketaTableAdapter()
        people.Insert(1, "111-222-333 44", "ИВАНОВ", "ИВАН", "ИВАНОВИЧ", #1/2/1980#, "М", Nothing, Nothing, Nothing, Nothing, 1, 1, 0, 1, Nothing)
        people.Insert(2, "555-666-777 88", "ПЕТРОВА", "АННА", "ИВАНОВНА", #3/4/2010#, "Ж", Nothing, Nothing, Nothing, Nothing, 1, 1, 0, 1, Nothing)
    End Sub

    ' Modal windows are answered as they open: the person picker picks its first row, file dialogs are
    ' cancelled, message boxes closed with their captions kept. The timer runs until the test ends: left
    ' running, it would close the dialogs that other classes' tests answer.
    Private Shared captions As New List(Of String)
    ''' <summary>
    ''' Shared, so the handler and the captions list outlive a single call. Dispose drops it after
    ''' each test.
    ''' </summary>
    Private Shared answering As Timer

    ''' <summary>
    ''' Clears captions left by an earlier test. The timer is started only if none is running, and
    ''' the returned list is the one the timer appends to, so a test sees captions as they arrive.
    ''' </summary>
    Private Shared Function Answer() As List(Of String)
        captions.Clear()
        If answering IsNot Nothing Then Return captions
        answering = New Timer With {.Interval = 100}
        AddHandler answering.Tick, Sub()
                                       ' The open-forms collection is copied with ToList because
                                       ' closing a form inside the loop changes it.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           If TypeOf f Is ANKETA_Select_Form AndAlso f.Visible Then
                                               Dim picker = DirectCast(f, ANKETA_Select_Form)
                                               ' Setting the current cell first mirrors a real
                                               ' click on row 0, column 3, before the picker's own
                                               ' click handler is raised.
                                               picker.AnketaDataGridView.CurrentCell = picker.AnketaDataGridView(3, 0)
                                               Handler(picker, "AnketaDataGridView_CellContentClick", picker.AnketaDataGridView, New DataGridViewCellEventArgs(3, 0))
                                           ElseIf f.GetType().Name = "MessageBoxForm" OrElse f.GetType().Name = "DialogForm" Then
                                               captions.Add(f.Text)
                                               f.Close()
                                           End If
                                       Next
                                   End Sub
        answering.Start()
        Return captions
    End Function

    ''' <summary>
    ''' xUnit disposes the class instance after each test. Setting the field to Nothing makes the
    ''' next Answer start a fresh timer.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If answering IsNot Nothing Then answering.Dispose()
        answering = Nothing
    End Sub

    ' As a person types: focus the box, set its text; leaving it writes the value to the row.
    Private Shared Sub Type(box As Control, text As String)
        ' Focus has to come first. The next Type or Focus call moves it away, and that move ends
        ' the edit of this box.
        box.Focus()
        box.Text = text
    End Sub

    <Fact>
    Public Sub FactAddedThroughTheFormIsSavedListedAndDeleted()
        ChooseSupplier()
        Dim shown = Answer()
        ' The Using disposes the form even when an assertion fails, so it cannot linger among the
        ' open forms the timer scans.
        Using form As New FaktNaznForm()
            form.Show()
            form.Button6.PerformClick()
            ' The link opens the person picker, which the timer answers with its first row, person
            ' 1. That person's SNILS must then fill the form.
            Handler(form, "LinkLabel1_LinkClicked", form.LinkLabel1, Nothing)
            Assert.Equal("111-222-333 44", form.SNILSTextBox.Text)
            form.TabControl1.SelectedIndex = 1
            ' These three boxes are set without focus, unlike the date, criteria and amount boxes,
            ' which go through Type.
            form.LMSZIDTextBox.Text = "lmsz-1"
            form.CategoryIDTextBox.Text = "cat-1"
            form.FormCodeTextBox.Text = "01"
            Type(form.Decision_dateMaskedTextBox, "10.01.2024")
            Type(form.DateStartMaskedTextBox, "01.02.2024")
            Type(form.CriteriaTextBox, "доход")
            ' The amount is typed with a comma as the decimal separator.
            Type(form.AmountTextBox, "1500,5")
            form.UsingSignCheckBox.Focus()
            form.UsingSignCheckBox.Checked = True
            ' Moving focus to Button4 ends the checkbox's edit before the click.
            form.Button4.Focus()
            form.Button4.PerformClick()
            ' No message box or dialog was caught, so the save raised no window.
            Assert.Empty(shown)
            Dim listed = form.FaktNaznDataSet.FaktView.Single()
            Assert.Equal("ИВАНОВ", listed.fa)
            ' The text "10.01.2024" was read day first, giving 10 January.
            Assert.Equal(#1/10/2024#, listed.decision_date)
            Assert.Equal("доход", listed.criteria)

            ' Clicking column 3 of the listed row picks the fact. Button7 then deletes it, and
            ' both the recipient table and the view must end empty.
            form.FaktViewDataGridView.CurrentCell = form.FaktViewDataGridView(3, 0)
            Handler(form, "FaktViewDataGridView_CellContentClick", form.FaktViewDataGridView, New DataGridViewCellEventArgs(3, 0))
            form.Button7.PerformClick()
            Assert.Equal(0L, TestDb.Scalar("select count(*) from recipient"))
            Assert.Empty(form.FaktNaznDataSet.FaktView)
        End Using
    End Sub

    <Fact>
    Public Sub MeasurePickerListsTheSuppliersImportedMeasures()
        ChooseSupplier()
        Dim measures As New LocMSZ_DataSetTableAdapters.LOC_KL_MSZTableAdapter()
        ' The fourteenth value differs: "1" matches the chosen supplier and "2" does not. The
        ' picker must list only lmsz-1.
        measures.Insert("lmsz-1", "0001", "Выплата", #1/1/2020#, Nothing, "03", "0101", "0101", "01", "01", "0", "Импортировано", Nothing, "1", Nothing)
        measures.Insert("lmsz-2", "0002", "Чужая", #1/1/2020#, Nothing, "03", "0101", "0101", "01", "01", "0", "Импортировано", Nothing, "2", Nothing)
        Using picker As New Select_MSZ_Form()
            picker.Show()
            Assert.Equal({"lmsz-1"}, picker.LocMSZ_DataSet.LOC_KL_MSZ.Select(Function(r) r.ID).ToArray())
            ' The grid shows the same single row as its table.
            Assert.Equal(1, picker.LOC_KL_MSZDataGridView.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub XmlExportWritesBothFacts()
        ChooseSupplier()
        Dim ds As New FaktNaznDataSet()
        ' Each fact gets a recipient for one person and a reason naming the other: 3 - person
        ' gives 2 for person 1 and 1 for person 2.
        For Each person In {1L, 2L}
            Dim fakt = ds.Fakt_nazn.AddFakt_naznRow("fakt-" & person, Nothing, "lmsz-1", "cat-1", #1/10/2024#, #2/1/2024#, Nothing, True, Nothing, "01", 100, Nothing, Nothing, Nothing, Nothing, "0101")
            ds.recipient.AddrecipientRow(fakt, Nothing, person)
            ds.reason.AddreasonRow(fakt, 3 - person, Nothing)
        Next
        Dim manager As New FaktNaznDataSetTableAdapters.TableAdapterManager With {
            .Fakt_naznTableAdapter = New FaktNaznDataSetTableAdapters.Fakt_naznTableAdapter(),
            .recipientTableAdapter = New FaktNaznDataSetTableAdapters.recipientTableAdapter(),
            .reasonTableAdapter = New FaktNaznDataSetTableAdapters.reasonTableAdapter()}
        manager.UpdateAll(ds)
        Dim shown = Answer()
        ' vig writes the export to this path directly, without going through the save dialog.
        Dim path = IO.Path.GetTempFileName()
        Using export As New Export_FaktNazn_Form()
            export.Show()
            ' The suggested name joins the supplier code "0101" and the export number "007" set in
            ' ChooseSupplier.
            Assert.Equal("0101_10.06.S_007.XML", export.SaveFileDialog1.FileName)
            export.vig(path)
        End Using
        ' DoEvents lets queued window messages run, the answering timer's tick among them, before
        ' the file and captions are checked.
        Application.DoEvents()
        Dim xml = XDocument.Load(path)
        Dim af As XNamespace = "urn://egisso-ru/types/assignment-fact/1.0.1"
        ' One ID per fact, in the order they were saved.
        Assert.Equal({"fakt-1", "fakt-2"}, xml.Descendants(af + "ID").Select(Function(e) e.Value).ToArray())
        ' Two child elements across the whole file: one reason person for each fact.
        Assert.Equal(2, xml.Descendants(af + "reason_persons").Elements().Count())
        Assert.DoesNotContain("ОШИБКА!", shown)
    End Sub

    <Fact>
    Public Sub CsvExportWritesFactsWhoseContentAndCommentAreEmpty()
        ChooseSupplier()
        Dim ds As New FaktNaznDataSet()
        For Each form In {"01", "02", "04"}
            ' Only form 01 has null content and comment. 02 and 04 carry text, so the export must
            ' write rows of both kinds.
            Dim empty = form = "01"
            Dim fakt = ds.Fakt_nazn.AddFakt_naznRow("fakt-" & form, Nothing, "lmsz-1", "cat-1", #1/10/2024#, #2/1/2024#, Nothing, True, Nothing, form, 100, "01", Nothing,
                                                    If(empty, Nothing, "содержание"), If(empty, Nothing, "комментарий"), "0101")
            ds.recipient.AddrecipientRow(fakt, Nothing, 1)
        Next
        Dim manager As New FaktNaznDataSetTableAdapters.TableAdapterManager With {
            .Fakt_naznTableAdapter = New FaktNaznDataSetTableAdapters.Fakt_naznTableAdapter(),
            .recipientTableAdapter = New FaktNaznDataSetTableAdapters.recipientTableAdapter()}
        manager.UpdateAll(ds)
        Dim shown = Answer()
        Dim path = IO.Path.GetTempFileName()
        Using export As New Export_FaktNazn_csv_Form()
            export.Show()
            export.vig(path)
        End Using
        Application.DoEvents()
        ' The file is read as Windows-1251 and the header line is skipped. The first semicolon
        ' field of each row is the fact id, sorted because row order is not asserted.
        Assert.Equal({"fakt-01", "fakt-02", "fakt-04"}, IO.File.ReadAllLines(path, Text.Encoding.GetEncoding(1251)).Skip(1).Select(Function(l) l.Split(";"c)(0)).OrderBy(Function(x) x).ToArray())
        Assert.DoesNotContain("ОШИБКА!", shown)
    End Sub

    <Fact>
    Public Sub ImportSkipsRowsWithoutSnilsAndLoadsTheRest()
        ChooseSupplier()
        ' Appending .csv gives a new path, distinct from the empty file GetTempFileName created.
        Dim path = IO.Path.GetTempFileName() & ".csv"
        ' The header has 15 columns. Rows c0 and c3 have no SNILS and c5 has only spaces. c4's
        ' SNILS matches no person, and c4 leaves its monetization cell blank.
        IO.File.WriteAllLines(path, {
            "snils1;snils2;lmsz;cat;d1;d2;d3;use;crit;form;amount;mon;content;comment;ed",
            ";;lmsz-1;cat-1;10.01.2024;01.02.2024;;1;c0;01;1;0;x;y;01",
            "111-222-333 44;555-666-777 88;lmsz-1;cat-1;10.01.2024;01.02.2024;;1;c1;01;100,5;0;x;y;01",
            "555-666-777 88;;lmsz-1;cat-1;11.01.2024;02.02.2024;31.12.2024;0;c2;02;3;1;x;y;02",
            "999-888-777 66;;lmsz-1;cat-1;11.01.2024;02.02.2024;;0;c4;02;3;;x;y;02",
            " ; ;lmsz-1;cat-1;10.01.2024;01.02.2024;;1;c5;01;1;0;x;y;01",
            ";;lmsz-1;cat-1;10.01.2024;01.02.2024;;1;c3;01;1;0;x;y;01"}, Text.Encoding.GetEncoding(1251))
        Dim shown = Answer()
        Dim step1 As New faktNazn_import_Form()
        step1.Show()
        step1.TextBox1.Text = path
        step1.Button2.PerformClick()
        Dim step2 = Application.OpenForms.OfType(Of Import_FaktNazn_step2_Form)().Single()
        ' Box k gets index k, pairing each of the 15 fields with the file column in the same
        ' position.
        Dim boxes = {step2.ComboBox1, step2.ComboBox2, step2.ComboBox3, step2.ComboBox4, step2.ComboBox5, step2.ComboBox6, step2.ComboBox7, step2.ComboBox8, step2.ComboBox9, step2.ComboBox10, step2.ComboBox11, step2.ComboBox12, step2.ComboBox13, step2.ComboBox14, step2.ComboBox15}
        For k = 0 To 14
            boxes(k).SelectedIndex = k
        Next
        step2.Button2.PerformClick()
        ' The first step's form is disposed by hand, since nothing else closes it.
        step1.Dispose()
        ' The only window caught is the one captioned ЗАГРУЗКА ДАННЫХ.
        Assert.Equal({"ЗАГРУЗКА ДАННЫХ"}, shown)
        ' A blank monetization cell gives 0, not the row before's 1; cells of blanks carry no SNILS.
        Assert.Equal("C1 0;C2 1;C4 0", TestDb.Scalar("select group_concat(criteria || ' ' || monetization, ';') from fakt_nazn"))
        ' Recipients come from the first SNILS column: person 1 for c1 and person 2 for c2. c4's
        ' unknown SNILS leaves a null, which group_concat leaves out.
        Assert.Equal("1;2", TestDb.Scalar("select group_concat(id_anketa, ';') from recipient"))
    End Sub

    ' An imported recipient whose SNILS matches no person keeps a null id_anketa; deleting its fact must still work.
    <Fact>
    Public Sub RecipientWithoutPersonIsDeleted()
        TestDb.Fresh()
        ' TestDb.Scalar runs the insert. id_anketa is left out of the column list.
        TestDb.Scalar("insert into recipient (id_fakt, snils) values ('fakt-1', '123-456-789 00')")
        Dim ds As New FaktNaznDataSet()
        Dim recipients As New FaktNaznDataSetTableAdapters.recipientTableAdapter()
        recipients.Fill(ds.recipient)
        ds.recipient(0).Delete()
        ' Update returns the number of rows it deleted: 1.
        Assert.Equal(1, recipients.Update(ds.recipient))
        Assert.Equal(0L, TestDb.Scalar("select count(*) from recipient"))
    End Sub

    <Fact>
    Public Sub PickerShowsItsLinkAndPickingSetsTheCode()
        TestDb.Fresh()
        ' Two codes are inserted, so picking row index 1 must give "02", not the first code.
        TestDb.Scalar("insert into kl_forma(kod, Name) values('01', 'а'), ('02', 'б')")
        Dim picker As New Select_codeProvision_Form()
        picker.Show()
        ' DoEvents lets the grid lay out, so the cell has a formatted value and content bounds
        ' before they are read.
        Application.DoEvents()
        Dim link = picker.Kl_formaDataGridView.Item(0, 1)
        Assert.Equal("Выбрать", CStr(link.FormattedValue))
        ' A width above 0 shows that the link text takes up space in the cell.
        Assert.True(link.ContentBounds.Width > 0)
        picker.Kl_formaDataGridView.CurrentCell = link
        Handler(picker, "Kl_formaDataGridView_CellContentClick", picker.Kl_formaDataGridView, New DataGridViewCellEventArgs(0, 1))
        ' select_form is the shared variable the picker writes the chosen code to.
        Assert.Equal("02", select_form)
    End Sub

End Class
