Imports EGISSO_assistant.LocMSZ_DataSetTableAdapters

''' <summary>
''' Checks LocMSZ_DataSet's adapters on a fresh database: a measure's parts saved and read back,
''' categories that share a code, and the categories linked to one measure.
''' </summary>
Public Class LocMSZ_DataSetTests

    ' A measure is saved with its parts; export_locMSZ_Form loads each part whole and filters it by measure.
    <Fact>
    Public Sub MeasureWithItsPartsIsReadBackPerMeasure()
        TestDb.Fresh()
        Dim measures As New LOC_KL_MSZTableAdapter()
        ' The fourteenth value, "123", is what the Fill below selects by, so both measures are
        ' read back.
        measures.Insert("m1", "L1", "Мера 1", #1/10/2020#, Nothing, "01", "000001", "0001", "01", "02", "12345", "Импортировано", Nothing, "123", Nothing)
        measures.Insert("m2", "L2", "Мера 2", #1/10/2020#, Nothing, "01", "000001", "0001", "01", "02", "12345", "Импортировано", Nothing, "123", Nothing)
        Dim ds As New LocMSZ_DataSet()
        ' Category c1 is linked to both measures, while the territory, funding and NPA rows belong
        ' to m1 alone.
        ds.LOC_CATEGORY.AddLOC_CATEGORYRow("c1", "0011234", "Категория", "1234", Nothing)
        ds.LOC_sub_Category.AddLOC_sub_CategoryRow("m1", "c1", 0)
        ds.LOC_sub_Category.AddLOC_sub_CategoryRow("m2", "c1", 0)
        ds.LOC_sub_territories.AddLOC_sub_territoriesRow("m1", "45000000")
        ds.LOC_sub_istFIN.AddLOC_sub_istFINRow("m1", "01", 0.5D, Nothing)
        ds.LOC_sub_NPA.AddLOC_sub_NPARow("m1", "12-п", #1/15/2020#, "О мерах", "Правительство", "http://npa")
        Dim manager As New TableAdapterManager() With {
            .LOC_CATEGORYTableAdapter = New LOC_CATEGORYTableAdapter(), .LOC_sub_CategoryTableAdapter = New LOC_sub_CategoryTableAdapter(),
            .LOC_sub_territoriesTableAdapter = New LOC_sub_territoriesTableAdapter(), .LOC_sub_istFINTableAdapter = New LOC_sub_istFINTableAdapter(),
            .LOC_sub_NPATableAdapter = New LOC_sub_NPATableAdapter()}
        ' The measures went in directly, so the manager only needs the five part adapters.
        manager.UpdateAll(ds)

        Dim read As New LocMSZ_DataSet()
        measures.Fill(read.LOC_KL_MSZ, 123)
        ' FillFull loads each part table whole. The split by measure is done in memory with
        ' DataView and Select below.
        Call New Loc_catTableAdapter().FillFull(read.Loc_cat)
        Call New LOC_sub_territoriesTableAdapter().FillFull(read.LOC_sub_territories)
        Call New LOC_sub_istFINTableAdapter().FillFull(read.LOC_sub_istFIN)
        Call New LOC_sub_NPATableAdapter().FillFull(read.LOC_sub_NPA)
        Assert.Equal(2, read.LOC_KL_MSZ.Count)
        For Each id In {"m1", "m2"}
            ' Loc_cat has one row per measure-category link, so each measure finds c1's code
            ' exactly once.
            Dim categories As New DataView(read.Loc_cat, "ID_LOC_MSZ='" & id & "'", "", DataViewRowState.CurrentRows)
            Assert.Equal("0011234", Assert.Single(categories.Cast(Of DataRowView)())("code"))
        Next
        Dim m1 = "ID_LOC_MSZ='m1'"
        Assert.Equal("45000000", read.LOC_sub_territories.Select(m1).Single()("codeOKTMO"))
        Assert.Equal(0.5D, read.LOC_sub_istFIN.Select(m1).Single()("quota"))
        Assert.Equal(#1/15/2020#, read.LOC_sub_NPA.Select(m1).Single()("dateDoc"))
        ' m2 has no NPA, so filtering on it gives nothing.
        Assert.Empty(read.LOC_sub_NPA.Select("ID_LOC_MSZ='m2'"))
    End Sub

    ' Kontrol_Kategory_Form blocks the export while FillBy returns rows; the user mends them in LocKategForm.
    <Fact>
    Public Sub FillByReportsCategoriesSharingACodeUntilTheyAreMended()
        TestDb.Fresh()
        Dim adapter As New LOC_CATEGORYTableAdapter()
        adapter.Insert("a", "0011234", "Первая", "1234")
        adapter.Insert("b", "0011234", "Вторая", "1234")
        adapter.Insert("c", "0015678", "Третья", "5678")
        Dim ds As New LocMSZ_DataSet()
        ' FillBy returns the categories whose code another one shares: a and b, not c.
        adapter.FillBy(ds.LOC_CATEGORY)
        Assert.Equal({"a", "b"}, ds.LOC_CATEGORY.Select(Function(r) r.ID))

        ' Fill loads all three rows, c among them, so c can be found and deleted.
        adapter.Fill(ds.LOC_CATEGORY)
        ' Giving b a new code leaves a alone with 0011234, so FillBy must then return nothing.
        ds.LOC_CATEGORY.FindByID("b").code = "0019999"
        ds.LOC_CATEGORY.FindByID("c").Delete()
        Dim manager As New TableAdapterManager() With {.LOC_CATEGORYTableAdapter = adapter}
        manager.UpdateAll(ds)
        adapter.FillBy(ds.LOC_CATEGORY)
        Assert.Equal(0, ds.LOC_CATEGORY.Count)
        adapter.Fill(ds.LOC_CATEGORY)
        ' Only a and b remain after the delete, with their codes sorted for the comparison.
        Assert.Equal({"0011234", "0019999"}, ds.LOC_CATEGORY.Select(Function(r) r.code).OrderBy(Function(c) c))
    End Sub

    ' Select_local_cat_FAKTForm lists the measure's categories and filters them on code, name and codeCategoryKMSZ.
    <Fact>
    Public Sub FillBy1ReturnsOnlyTheMeasuresCategoriesWithTheirName()
        TestDb.Fresh()
        ' The classifier's code is written with a space, unlike the category's 1234. The filter
        ' below matches only if FillBy1 still brings in the name Инвалиды.
        TestDb.Scalar("INSERT INTO kl_msz (kod, name) VALUES ('12 34', 'Инвалиды')")
        Dim adapter As New LOC_CATEGORYTableAdapter()
        adapter.Insert("c1", "0011234", "Первая", "1234")
        adapter.Insert("c2", "0015678", "Вторая", "5678")
        Dim links As New LOC_sub_CategoryTableAdapter()
        ' Each link ties one measure to one category, so m1 reaches c1 only.
        links.Insert("m1", "c1")
        links.Insert("m2", "c2")
        Dim ds As New LocMSZ_DataSet()
        adapter.FillBy1(ds.LOC_CATEGORY, "m1")
        Dim row = Assert.Single(ds.LOC_CATEGORY)
        Assert.Equal("c1", row.ID)
        ' The * wildcards on both sides match anywhere in the text. The codes hold no Инв, so the
        ' one match must come from name.
        ds.LOC_CATEGORY.DefaultView.RowFilter = "code like '*Инв*' or name like '*Инв*' or codeCategoryKMSZ like '*Инв*'"
        Assert.Equal(1, ds.LOC_CATEGORY.DefaultView.Count)
    End Sub

End Class
