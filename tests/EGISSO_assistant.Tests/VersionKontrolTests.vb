''' <summary>
''' Tests the version screen and the control screen, each against a fresh database. The version
''' screen's button brings an empty database up to the program's version, and the control screen's
''' button fills Kontrol_DataSet.DataTable1 with the ids of the facts it reports. Every button click
''' is wrapped in DialogCloser, which closes the message box that ends the handler.
''' </summary>
Public Class VersionKontrolTests

    ' The handlers end in a message box; it is closed so the handler returns.
    Private Shared Sub ClickAndCloseMessage(button As Button)
        ' The timer is disposed at End Using, once the click has returned.
        Using TestDb.DialogCloser()
            button.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub VersionFormUpdatesAnEmptyDatabaseThenVersionsAgree()
        TestDb.Fresh()
        Using form As New Version_Form()
            form.Show()
            ' Before the update the label shows the software version.
            Assert.StartsWith("Версии ПО: ", form.Label1.Text)
            ClickAndCloseMessage(form.Button1)
            Assert.Equal("Версии ПО и БД совпадают", form.Label1.Text)
        End Using
        ' The update must add the equivalentAmount column. The count comes back as a Long because
        ' SQLite returns 64-bit integers.
        Assert.Equal(1L, TestDb.Scalar("SELECT COUNT(*) FROM pragma_table_info('Fakt_nazn') WHERE name = 'equivalentAmount'"))
    End Sub

    <Fact>
    Public Sub KontrolReportsAnIncompleteFactAndNotACompleteOne()
        TestDb.Fresh()
        ' 'full' and 'part' differ only in LMSZID, which is NULL for 'part', and both link to the
        ' same complete person. A missing LMSZID alone therefore has to put 'part' in the report.
        TestDb.Scalar("INSERT INTO anketa (n, SNILS, fa, im, ot, dr, pol) VALUES (1, '111-111-111 11', 'Иванов', 'Иван', 'Иванович', '1980-01-01', 'М');" &
                      "INSERT INTO Fakt_nazn (id, LMSZID, categoryID, decision_date, dateStart, usingSign, formCode, amount) VALUES " &
                      "('full', 'l', 'c', '2020-01-01', '2020-01-01', 0, '01', 100), ('part', NULL, 'c', '2020-01-01', '2020-01-01', 0, '01', 100);" &
                      "INSERT INTO recipient (id_fakt, snils, id_anketa) VALUES ('full', '111-111-111 11', 1), ('part', '111-111-111 11', 1);")
        Using form As New KontrolForm()
            form.Show()
            ClickAndCloseMessage(form.Button1)
            Dim ids = form.Kontrol_DataSet.DataTable1.Select(Function(r) r.id).ToList()
            Assert.Contains("part", ids)
            Assert.DoesNotContain("full", ids)
        End Using
    End Sub

    ' A reason row naming nobody (as the fact import writes for a row with no reason person) passes; one naming an
    ' unknown or an incomplete person is reported.
    <Fact>
    Public Sub KontrolReportsOnlyReasonRowsThatNameAnUnknownOrIncompletePerson()
        TestDb.Fresh()
        ' Person 2 has a NULL pol, which makes that person incomplete. SNILS 999-999-999 99
        ' matches no person.
        TestDb.Scalar("INSERT INTO anketa (n, SNILS, fa, im, ot, dr, pol) VALUES (1, '111-111-111 11', 'Иванов', 'Иван', 'Иванович', '1980-01-01', 'М'), (2, '222-222-222 22', 'Петров', 'Пётр', 'Петрович', '1990-01-01', NULL);" &
                      "INSERT INTO Fakt_nazn (id, LMSZID, categoryID, decision_date, dateStart, usingSign, formCode, amount) VALUES " &
                      "('blank', 'l', 'c', '2020-01-01', '2020-01-01', 0, '01', 100), ('unknown', 'l', 'c', '2020-01-01', '2020-01-01', 0, '01', 100), ('incomplete', 'l', 'c', '2020-01-01', '2020-01-01', 0, '01', 100);" &
                      "INSERT INTO recipient (id_fakt, snils, id_anketa) VALUES ('blank', '111-111-111 11', 1), ('unknown', '111-111-111 11', 1), ('incomplete', '111-111-111 11', 1);" &
                      "INSERT INTO reason (id_fakt, snils, id_anketa) VALUES ('blank', '', NULL), ('unknown', '999-999-999 99', NULL), ('incomplete', '222-222-222 22', 2);")
        Using form As New KontrolForm()
            form.Show()
            ClickAndCloseMessage(form.Button1)
            ' Sorting makes the check independent of report order; 'blank', whose reason names
            ' nobody, must be absent.
            Assert.Equal({"incomplete", "unknown"}, form.Kontrol_DataSet.DataTable1.Select(Function(r) r.id).OrderBy(Function(x) x).ToArray())
        End Using
    End Sub

End Class
