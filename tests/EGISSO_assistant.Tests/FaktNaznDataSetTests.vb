''' <summary>
''' Saves a fact with one recipient and one reason through FaktNaznDataSet's TableAdapterManager. It
''' reads them back through the FaktView and ReasonView adapters, which return the persons' surnames
''' from anketa. A second test saves and deletes a person's document through the same manager. Each
''' test resets the database first.
''' </summary>
Public Class FaktNaznDataSetTests

    <Fact>
    Public Sub FactWithRecipientAndReasonIsSavedAndReadBackThroughTheViews()
        TestDb.Fresh()
        Dim anketa As New FaktNaznDataSetTableAdapters.anketaTableAdapter()
        anketa.Insert(1, "111-222-333 44", "Иванов", "Иван", "Иванович", #1/2/1980#, "М", Nothing, Nothing, Nothing, Nothing, 1, 1, 0, 1, Nothing)
        anketa.Insert(2, "555-666-777 88", "Петрова", "Анна", "Ивановна", #3/4/2010#, "Ж", Nothing, Nothing, Nothing, Nothing, 1, 1, 0, 1, Nothing)

        Dim ds As New FaktNaznDataSet()
        Dim fakt = ds.Fakt_nazn.NewFakt_naznRow()
        ' The id is a string GUID set by hand. ReasonView is queried by it below.
        fakt.id = Guid.NewGuid.ToString
        fakt.LMSZID = "lmsz-1"
        fakt.categoryID = "cat-1"
        fakt.decision_date = #1/10/2024#
        fakt.dateStart = #2/1/2024#
        fakt.usingSign = True
        fakt.formCode = "01"
        fakt.amount = 1500.5
        ' FaktView's Fill takes this same kod_post, so a fact saved under another code would not
        ' be listed.
        fakt.kod_post = "0101.000001"
        ds.Fakt_nazn.AddFakt_naznRow(fakt)
        ds.recipient.AddrecipientRow(fakt, "111-222-333 44", 1)
        ds.reason.AddreasonRow(fakt, 2, "555-666-777 88")

        Dim manager As New FaktNaznDataSetTableAdapters.TableAdapterManager With {
            .Fakt_naznTableAdapter = New FaktNaznDataSetTableAdapters.Fakt_naznTableAdapter(),
            .recipientTableAdapter = New FaktNaznDataSetTableAdapters.recipientTableAdapter(),
            .reasonTableAdapter = New FaktNaznDataSetTableAdapters.reasonTableAdapter()}
        ' Three rows saved: one fact, one recipient and one reason.
        Assert.Equal(3, manager.UpdateAll(ds))

        Dim read As New FaktNaznDataSet()
        Assert.Equal(1, New FaktNaznDataSetTableAdapters.FaktViewTableAdapter().Fill(read.FaktView, "0101.000001"))
        Assert.Equal(fakt.id, read.FaktView(0).id)
        Assert.Equal("Иванов", read.FaktView(0).fa)
        Assert.Equal(#1/10/2024#, read.FaktView(0).decision_date)
        Assert.Equal(1500.5, read.FaktView(0).amount)
        ' The reason names person 2, so ReasonView returns Петрова rather than the recipient
        ' Иванов.
        Assert.Equal(1, New FaktNaznDataSetTableAdapters.ReasonViewTableAdapter().FillBy(read.ReasonView, fakt.id))
        Assert.Equal("Петрова", read.ReasonView(0).fa)
    End Sub

    <Fact>
    Public Sub PersonsDocumentsAreSavedAndDeletedThroughUpdateAll()
        TestDb.Fresh()
        Dim docs As New FaktNaznDataSetTableAdapters.docTableAdapter()
        Dim manager As New FaktNaznDataSetTableAdapters.TableAdapterManager With {.docTableAdapter = docs}
        Dim ds As New FaktNaznDataSet()
        Dim doc = ds.doc.NewdocRow()
        ' 7 is only a number here; no anketa row is created for it.
        doc.id_anketa = 7
        doc.pas_seria = "4500"
        doc.pas_nomer = "123456"
        ds.doc.AdddocRow(doc)
        manager.UpdateAll(ds)

        Assert.Equal(1, docs.Fill(ds.doc, 7))
        Assert.Equal("123456", ds.doc(0).pas_nomer)

        ds.doc(0).Delete()
        ' After Delete, UpdateAll reports the one deleted row, and refilling by 7 finds nothing.
        Assert.Equal(1, manager.UpdateAll(ds))
        Assert.Equal(0, docs.Fill(ds.doc, 7))
    End Sub

End Class
