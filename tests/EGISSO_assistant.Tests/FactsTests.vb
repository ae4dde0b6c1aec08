' The fact jobs run through their own forms, with a supplier chosen (id 1, code 0101.000001).
Public Class FactsTests

    Private Shared Sub ChooseSupplier()
        TestDb.Fresh()
        Egisso_Modul.id_postav = "1"
        Loc_Module.global_kod_postav = "0101"
        Dim people As New FaktNaznDataSetTableAdapters.anketaTableAdapter()
        people.Insert(1, "111-222-333 44", "ИВАНОВ", "ИВАН", "ИВАНОВИЧ", #1/2/1980#, "М", Nothing, Nothing, Nothing, Nothing, 1, 1, 0, 1, Nothing)
        people.Insert(2, "555-666-777 88", "ПЕТРОВА", "АННА", "ИВАНОВНА", #3/4/2010#, "Ж", Nothing, Nothing, Nothing, Nothing, 1, 1, 0, 1, Nothing)
    End Sub

    ' Message boxes are closed as they open and their texts kept, so a failing handler cannot hang the test.
    Private Shared Function Messages() As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then seen.Add(f.Controls.Cast(Of Control).Aggregate("", Function(s, c) s & c.Text)) : f.Close()
                                   Next
                               End Sub
        timer.Start()
        Return seen
    End Function

    ' As a person types: focus the box, set its text; leaving it later writes the value to the row.
    Private Shared Sub Type(box As Control, text As String)
        box.Focus()
        box.Text = text
    End Sub

    <Fact>
    Public Sub FactAddedAndSavedThroughTheFormIsListed()
        ChooseSupplier()
        Dim shown = Messages()
        Using form As New FaktNaznForm()
            form.Show()
            form.Button6.PerformClick()
            form.Id_anketaTextBox.Text = "1"
            form.TabControl1.SelectedIndex = 1
            form.LMSZIDTextBox.Text = "lmsz-1"
            form.CategoryIDTextBox.Text = "cat-1"
            form.FormCodeTextBox.Text = "01"
            form.MaesuryCodeTextBox.Text = "01"
            Type(form.Decision_dateMaskedTextBox, "10.01.2024")
            Type(form.DateStartMaskedTextBox, "01.02.2024")
            Type(form.CriteriaTextBox, "доход")
            Type(form.AmountTextBox, "1500,5")
            form.UsingSignCheckBox.Focus()
            form.UsingSignCheckBox.Checked = True
            form.Button4.Focus()
            form.Button4.PerformClick()
            Application.DoEvents()
            Assert.Empty(shown)
            Dim listed = form.FaktNaznDataSet.FaktView.Single()
            Assert.Equal("ИВАНОВ", listed.fa)
            Assert.Equal(#1/10/2024#, listed.decision_date)
            Assert.Equal("доход", listed.criteria)
            Assert.Equal(1500.5, listed.amount)
        End Using
    End Sub

    <Fact>
    Public Sub MeasurePickerListsTheSuppliersImportedMeasures()
        ChooseSupplier()
        Dim measures As New LocMSZ_DataSetTableAdapters.LOC_KL_MSZTableAdapter()
        measures.Insert("lmsz-1", "0001", "Выплата", #1/1/2020#, Nothing, "03", "0101", "0101", "01", "01", "0", "Импортировано", Nothing, "1", Nothing)
        measures.Insert("lmsz-2", "0002", "Чужая", #1/1/2020#, Nothing, "03", "0101", "0101", "01", "01", "0", "Импортировано", Nothing, "2", Nothing)
        Using picker As New Select_MSZ_Form()
            picker.Show()
            Assert.Equal({"lmsz-1"}, picker.LocMSZ_DataSet.LOC_KL_MSZ.Select(Function(r) r.ID).ToArray())
            Assert.Equal(1, picker.LOC_KL_MSZDataGridView.Rows.Count)
        End Using
    End Sub

End Class
