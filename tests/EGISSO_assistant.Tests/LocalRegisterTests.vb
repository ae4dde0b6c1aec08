''' <summary>
''' Builds a two-measure local register as XML for a given schema version, runs it through that
''' version's importer and checks the rows in each LOC table. It also checks that the other
''' version's importer refuses the file, and that LocKategForm saves a new category with its built
''' code and deletes it. Finally, an exported register must pass Check_Loc_Form while damaged and
''' truncated copies get an error protocol. The tests set the module state id_postav, global_re and
''' global_kod_postav before the importers or forms run.
''' </summary>
Public Class LocalRegisterTests

    ' A 10.05.I register of the given schema version: two measures with one category each.
    Private Shared Function Register(version As String) As String
        ' measure builds one localMSZ element from an id and an optional extra fragment. The id
        ' also goes into the measure code, the category ID "c" & id and the category code, so the
        ' two measures differ only there.
        Dim measure = Function(id As String, extra As String) _
            "<p:localMSZ><l:ID>" & id & "</l:ID><l:code>045" & id & "</l:code><l:title>Мера " & id & "</l:title>" &
            "<l:dateEnact>2020-01-10</l:dateEnact>" & extra & "<l:periodicityCode>01</l:periodicityCode>" &
            "<l:classificationKMSZ><l:codePartKMSZ>000001</l:codePartKMSZ><l:codeMSZ>0001</l:codeMSZ>" &
            "<l:codeProvisionForm>01</l:codeProvisionForm><l:codeLevelNPA>02</l:codeLevelNPA>" &
            "<l:localCategories><l:localCategory><l:ID>c" & id & "</l:ID><l:code>045123" & id & "</l:code>" &
            "<l:title>Категория</l:title><l:codeCategoryKMSZ>1234</l:codeCategoryKMSZ></l:localCategory></l:localCategories>" &
            "<l:cofinancing><l:fundingSource><l:codeFundingSource>03</l:codeFundingSource><l:quota>100</l:quota></l:fundingSource></l:cofinancing>" &
            "</l:classificationKMSZ><l:territories><l:codeOKTMO>45000000</l:codeOKTMO></l:territories>" &
            "<l:reasons><l:NPA><l:number>1</l:number><l:date>2019-12-20</l:date><l:title>Закон</l:title>" &
            "<l:authority>Дума</l:authority><l:URL>http://npa</l:URL></l:NPA></l:reasons>" &
            "<l:KBKCode>800</l:KBKCode><p:lastChanging>2024-01-01T10:00:00Z</p:lastChanging></p:localMSZ>"
        ' The version string goes into all three namespace URIs. Measure 1 gets a dateExpiration
        ' and measure 2 none.
        Return "<m:request xmlns:m=""urn://egisso-ru/msg/10.05.I/" & version & """ xmlns:p=""urn://egisso-ru/types/package-LMSZ/" & version &
            """ xmlns:l=""urn://egisso-ru/types/local-MSZ/" & version & """><p:package><p:packageID>1</p:packageID><p:elements>" &
            measure("1", "<l:dateExpiration>2030-12-31Z</l:dateExpiration>") & measure("2", "") & "</p:elements></p:package></m:request>"
    End Function

    <Theory>
    <InlineData("1.0.2")>
    <InlineData("1.0.3")>
    Public Sub ImporterLoadsTheRegisterForTheChosenSupplier(version As String)
        TestDb.Fresh()
        ' The supplier id "7" is stored in column p2 of each imported measure.
        Egisso_Modul.id_postav = "7"
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, Register(version))
        If version = "1.0.2" Then
            Call New ImportLocKMSZ().xml_im(path, False)
        Else
            Call New ImportLocKMSZ_103().xml_im(path, False)
        End If
        Assert.Equal(0, Egisso_Modul.err)
        Assert.Equal(2L, TestDb.Scalar("SELECT COUNT(*) FROM LOC_KL_MSZ WHERE p2 = '7'"))
        Assert.Equal(2L, TestDb.Scalar("SELECT COUNT(*) FROM LOC_CATEGORY"))
        ' The link for measure 2 points at category c2, and the measure is found under its l:ID
        ' "2".
        Assert.Equal("c2", TestDb.Scalar("SELECT id_LOC_CATEGORY FROM LOC_sub_Category WHERE ID_LOC_MSZ = '2'"))
        ' Each of the three part tables gets one row per measure, two in all.
        Assert.Equal({2L, 2L, 2L}, {"LOC_sub_istFIN", "LOC_sub_NPA", "LOC_sub_territories"}.Select(Function(t) CLng(TestDb.Scalar("SELECT COUNT(*) FROM " & t))))
        ' Only the date part is compared; the file gives "2030-12-31Z", with a zone marker.
        Assert.Equal(#12/31/2030#, CDate(TestDb.Scalar("SELECT dateexpiration FROM LOC_KL_MSZ WHERE ID = '1'")).Date)
        ' Measure 2 had no dateExpiration, so the column stays null.
        Assert.IsType(Of DBNull)(TestDb.Scalar("SELECT dateexpiration FROM LOC_KL_MSZ WHERE ID = '2'"))
        ' The other version's importer refuses the file rather than import nothing and report success.
        If version = "1.0.2" Then
            Assert.Throws(Of Xml.XmlException)(Sub() Call New ImportLocKMSZ_103().xml_im(path, False))
        Else
            Assert.Throws(Of Xml.XmlException)(Sub() Call New ImportLocKMSZ().xml_im(path, False))
        End If
    End Sub

    ' A new category is added beside an existing one; a failed save would end in a message box.
    <Fact>
    Public Sub LocalCategoryIsSavedWithItsBuiltCodeAndDeleted()
        TestDb.Fresh()
        ' The existing category's code is 045 + 0451 + 1234; it must keep its title through the
        ' add and the delete.
        TestDb.Scalar("INSERT INTO LOC_CATEGORY (ID, code, title, codeCategoryKMSZ) VALUES ('a', '04504511234', 'Инвалиды', '1234')")
        Loc_Module.global_re = "045"
        Loc_Module.global_kod_postav = "0451"
        ' DialogCloser keeps any message box from blocking the test; the form and closer are
        ' disposed together.
        Using closer = TestDb.DialogCloser(), form As New LocKategForm()
            form.Show()
            form.Button1.PerformClick()
            form.TitleTextBox.Text = "Ветераны"
            form.CodeCategoryKMSZTextBox.Text = "9901"
            form.Button3.PerformClick()
            ' The code is built as global_re "045" + global_kod_postav "0451" + the typed "9901",
            ' giving "04504519901".
            Assert.Equal("04504519901", TestDb.Scalar("SELECT code FROM LOC_CATEGORY WHERE title = 'Ветераны'"))
            ' 36 characters is the length of a hyphenated GUID string.
            Assert.Equal(36, CStr(TestDb.Scalar("SELECT ID FROM LOC_CATEGORY WHERE title = 'Ветераны'")).Length)
            Assert.Equal("Инвалиды", TestDb.Scalar("SELECT title FROM LOC_CATEGORY WHERE ID = 'a'"))

            ' The position is moved to the new row before Button4, so only that row is removed and
            ' a remains.
            form.LOC_CATEGORYBindingSource.Position = form.LOC_CATEGORYBindingSource.Find("title", "Ветераны")
            form.Button4.PerformClick()
            Assert.Equal("a", TestDb.Scalar("SELECT group_concat(ID) FROM LOC_CATEGORY"))
        End Using
    End Sub

    ' With no duplicate categories the control screen opens the export; Check_Loc_Form accepts the
    ' written register against the shipped xsd folder and reports a broken one.
    <Fact>
    Public Sub ExportedRegisterPassesTheCheckAndABrokenOneIsReported()
        TestDb.Fresh()
        Egisso_Modul.id_postav = "7"
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, Register("1.0.3"))
        Call New ImportLocKMSZ_103().xml_im(path, False)

        ' A new folder per run keeps these file names from clashing with earlier runs.
        Dim dir = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim good = IO.Path.Combine(dir, "0451_10.05.I_001.XML")
        Using closer = TestDb.DialogCloser()
            Dim kontrol As New Kontrol_Kategory_Form()
            kontrol.Show()
            ' The export runs on the default instance of export_locMSZ_Form while the control form
            ' is open, and vig writes to the path directly.
            Global.EGISSO_assistant.My.MyProject.Forms.export_locMSZ_Form.vig(good)
            Global.EGISSO_assistant.My.MyProject.Forms.export_locMSZ_Form.Close()
            kontrol.Dispose()
        End Using
        ' Two localCategory elements, one per measure's category link.
        Assert.Equal(2, Xml.Linq.XDocument.Load(good).Descendants("{urn://egisso-ru/types/local-MSZ/1.0.3}localCategory").Count())

        Dim broken = IO.Path.Combine(dir, "0451_10.05.I_002.XML")
        ' Removing the KBKCode element makes a copy that the check must reject.
        IO.File.WriteAllText(broken, IO.File.ReadAllText(good).Replace("<etlmsz:KBKCode>800</etlmsz:KBKCode>", ""))
        ' An old protocol is placed beside the good file; a passing check must delete it.
        IO.File.WriteAllText(good & "_.protokol", "ERROR: earlier check")
        ' The test run shadow-copies the program, so the xsd folder is put beside that copy: the program's folder.
        Dim xsd = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Check_Loc_Form).Assembly.Location), "xsd")).FullName
        ' Every file of the test output's xsd folder is copied over any earlier copy.
        For Each f In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "xsd"))
            IO.File.Copy(f, IO.Path.Combine(xsd, IO.Path.GetFileName(f)), True)
        Next
        Dim check As New Check_Loc_Form()
        check.loc(good)
        check.loc(broken)
        Assert.False(IO.File.Exists(good & "_.protokol"))
        Assert.Contains("ERROR", IO.File.ReadAllText(broken & "_.protokol"))
        Dim malformed = IO.Path.Combine(dir, "0451_10.05.I_003.XML")
        ' Cutting the text to 200 characters leaves XML that cannot be parsed, and that too must
        ' give an ERROR protocol.
        IO.File.WriteAllText(malformed, IO.File.ReadAllText(good).Substring(0, 200))
        check.loc(malformed)
        Assert.Contains("ERROR", IO.File.ReadAllText(malformed & "_.protokol"))
    End Sub

End Class
