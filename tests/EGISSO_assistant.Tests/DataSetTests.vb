''' <summary>
''' Exercises the typed DataSet and its table adapters against a freshly reset test database. Rows
''' added in memory are pushed through a TableAdapterManager, refilled, edited and pushed again. A
''' duplicate-removal query is checked per supplier, and the import table's counting queries are
''' checked after raw multi-row inserts. Each test starts with TestDb.Fresh, so rows left by earlier
''' tests cannot change the counts asserted.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub SupplierAndClassifierRowsAreSavedAndEditedThroughUpdateAll()
        TestDb.Fresh()
        Dim ds As New Global.EGISSO_assistant.DataSet()
        Dim postav As New DataSetTableAdapters.PostavTableAdapter()
        Dim uroven As New DataSetTableAdapters.kl_spr_urovenTableAdapter()
        ' One manager serves both saves. With InsertUpdateDelete, the first UpdateAll inserts the
        ' two new rows, and the second sends the edits made after the refill.
        Dim manager As New DataSetTableAdapters.TableAdapterManager() With {
            .PostavTableAdapter = postav, .kl_spr_urovenTableAdapter = uroven,
            .UpdateOrder = DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}

        ds.Postav.AddPostavRow("031", "0001.000001", 1, "Поставщик")
        ds.kl_spr_uroven.Addkl_spr_urovenRow("01", "Федеральный")
        manager.UpdateAll(ds)

        ' Refilling after the save loads the rows as the database holds them, so the edits below
        ' go out as updates. The final counts of 1 show that no second row was inserted.
        postav.Fill(ds.Postav)
        uroven.Fill(ds.kl_spr_uroven)
        ds.Postav(0).Name_postav = "Другой поставщик"
        ' kod is edited as well as name. The count of 1 at the end shows that a change to that
        ' column still updates the same row instead of adding one.
        ds.kl_spr_uroven(0).kod = "02"
        ds.kl_spr_uroven(0).name = "Региональный"
        manager.UpdateAll(ds)

        Dim savedPostav = postav.GetData()
        Dim savedUroven = uroven.GetData()
        Assert.Equal(1, savedPostav.Count)
        Assert.Equal("Другой поставщик", savedPostav(0).Name_postav)
        ' _region was never edited, so it must come back as it was first inserted.
        Assert.Equal("031", savedPostav(0)._region)
        Assert.Equal(1, savedUroven.Count)
        Assert.Equal("02", savedUroven(0).kod)
        Assert.Equal("Региональный", savedUroven(0).name)
    End Sub

    <Fact>
    Public Sub DeleteDoubleRemovesOnlyTheSuppliersDuplicates()
        TestDb.Fresh()
        Dim anketa As New DataSetTableAdapters.anketaTableAdapter()
        Dim dr = New Date(1980, 1, 2)
        ' The second-to-last argument is what GetData filters on below. Two identical rows and one
        ' other person are added for 1, and the same person again for 2.
        anketa.InsertQuery("123-456-789 01", "ИВАНОВ", "ИВАН", "ИВАНОВИЧ", dr, "М", "", "", "", "", 0, 0, 0, 1, "")
        anketa.InsertQuery("123-456-789 01", "ИВАНОВ", "ИВАН", "ИВАНОВИЧ", dr, "М", "", "", "", "", 0, 0, 0, 1, "")
        anketa.InsertQuery("987-654-321 00", "ПЕТРОВ", "ПЁТР", "", dr, "М", "", "", "", "", 0, 0, 0, 1, "")
        anketa.InsertQuery("123-456-789 01", "ИВАНОВ", "ИВАН", "ИВАНОВИЧ", dr, "М", "", "", "", "", 0, 0, 0, 2, "")

        ' One row is removed: one of the two identical rows for supplier 1. Supplier 2's copy of
        ' the same person is left untouched.
        Assert.Equal(1, anketa.DeleteDouble(1))

        Dim first = anketa.GetData(1)
        Assert.Equal(2, first.Count)
        Assert.Equal(1, first.Where(Function(r) r.fa = "ИВАНОВ").Count())
        Assert.Equal(1, anketa.GetData(2).Count)
    End Sub

    <Fact>
    Public Sub ImportCountsPersonsAndSuppliersOfTheInsertedRows()
        TestDb.Fresh()
        Dim import As New DataSetTableAdapters.import_tableTableAdapter()
        ' The adapter's InsertCommand text is replaced with a multi-row insert, so Insert() with
        ' no arguments runs it: two persons without SNILS under P1, then one with a SNILS under
        ' P2.
        import.Adapter.InsertCommand.CommandText = "insert into import_table(SNILS, f, i, o, dr, post, pol) values" &
            "('', 'ИВАНОВ', 'ИВАН', 'ИВАНОВИЧ', '1980-01-02', 'P1', 'I'), ('', 'ПЕТРОВ', 'ПЁТР', '', '1990-03-04', 'P1', 'I')"
        import.Insert()
        import.Adapter.InsertCommand.CommandText = "insert into import_table(SNILS, f, i, o, dr, post, pol) values" &
            "('123-456-789 01', 'ИВАНОВ', 'ИВАН', 'ИВАНОВИЧ', '1980-01-02', 'P2', 'V') "
        import.Insert()

        ' Three rows give two persons, since the P2 row repeats ИВАНОВ ИВАН ИВАНОВИЧ with the same
        ' birth date and differs only in SNILS, post and pol. P1 and P2 give two suppliers.
        Assert.Equal("Всего загружено уникальных ЗЛ: 2", "Всего загружено уникальных ЗЛ: " & import.KolZl())
        Assert.Equal("Количество поставщиков: 2", "Количество поставщиков: " & import.KolPost())
    End Sub

End Class
