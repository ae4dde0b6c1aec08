' Exports the current supplier's assignment-fact records to an XML package file. On load the form
' fills two typed tables, asks the user for a target path and hands it to vig. vig walks the fact
' grid row by row and writes one pac:fact element per row. For each fact it filters the
' reason-person binding source down to that fact's id and writes those persons inside the fact.
' Both grids therefore share form state and must be filled before vig runs, and any exception is
' caught inside vig and reported with the id of the fact last reached.
Imports Devart.Data.SQLite
Imports System
Imports System.IO
Imports System.Text
Imports System.Xml

Public Class Export_FaktNazn_Form


    ''' <summary>
    ''' Id of the fact row most recently read in vig, kept at form level so the Catch block can name
    ''' it; it is Nothing until the first row is reached, which concatenates as an empty string in
    ''' the error text.
    ''' </summary>
    Dim err_id As String

    ''' <summary>
    ''' Both tables are filled before the dialog opens because vig reads its values straight from
    ''' the bound grids. The fact table is restricted to the current supplier code, while the reason
    ''' table is loaded whole and narrowed per fact later. Cancelling the dialog leaves the form
    ''' open with nothing written.
    ''' </summary>
    Private Sub Export_FaktNazn_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReasonViewTableAdapter.Fill(Me.FaktNaznDataSet.ReasonView)
        Me.FaktViewTableAdapter.Fill(Me.FaktNaznDataSet.FaktView, Loc_Module.global_kod_postav)
        ' The suggested name joins the supplier code, the fixed message code and the export
        ' number; for example, code 123 and number 7 give 123_10.06.S_7.XML.
        SaveFileDialog1.FileName = Loc_Module.global_kod_postav + "_10.06.S_" + Loc_Module.global_number_export + ".XML"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            vig(SaveFileDialog1.FileName)
            ' vig catches its own exceptions, so the form closes after both a successful and a
            ' failed export.
            Close()
        End If


    End Sub

    ''' <summary>
    ''' Writes the whole package to the given path in one forward pass. Nesting is tracked only by
    ''' pairing each WriteStartElement with a WriteEndElement, so any branch added here must close
    ''' exactly what it opens, or every later element lands under the wrong parent.
    ''' </summary>
    Public Sub vig(ByVal file As String)

        Try

            Dim i As Integer
            Dim j As Integer
            Dim pol As String


            ' These six URIs are declared once on the root element; every later element passes
            ' Nothing as its namespace and relies on the writer resolving the prefix from those
            ' in-scope declarations.
            Dim smevNS As XNamespace = "urn://x-artefacts-smev-gov-ru/supplementary/commons/1.0.1"
            Dim egNS As XNamespace = "urn://egisso-ru/types/basic/1.0.2"
            Dim prsnNS As XNamespace = "urn://egisso-ru/types/prsn-info/1.0.1"
            Dim afNS As XNamespace = "urn://egisso-ru/types/assignment-fact/1.0.1"
            Dim pacNS As XNamespace = "urn://egisso-ru/types/package-RAF/1.0.1"
            Dim datNS As XNamespace = "urn://egisso-ru/msg/10.06.S/1.0.0"
            i = 0
            j = 0
            ' The writer is not set to indent, which is why a CRLF text node follows nearly every
            ' start and end tag to put one tag per line in the output.
            Dim writer As New XmlTextWriter(file, System.Text.Encoding.UTF8)
            writer.WriteStartDocument()
            ' The header comment records the running program's four-part version, so a file can be
            ' matched to the build that produced it.
            writer.WriteComment("Assistent_EGISSO " + My.Application.Info.Version.Major.ToString + "." + My.Application.Info.Version.Minor.ToString + "." + My.Application.Info.Version.Build.ToString + "." + My.Application.Info.Version.Revision.ToString)
            writer.WriteStartElement("dat", "data", datNS.ToString)

            ' These xmlns attributes must come right after the root start tag and before any
            ' child, because the pac, af, prsn and smev prefixes used below resolve only once they
            ' are declared.
            writer.WriteAttributeString("xmlns", "smev", Nothing, smevNS.ToString)
            writer.WriteAttributeString("xmlns", "egisso", Nothing, egNS.ToString)
            writer.WriteAttributeString("xmlns", "prsn", Nothing, prsnNS.ToString)
            writer.WriteAttributeString("xmlns", "af", Nothing, afNS.ToString)
            writer.WriteAttributeString("xmlns", "pac", Nothing, pacNS.ToString)
            writer.WriteAttributeString("xmlns", "dat", Nothing, datNS.ToString)
            writer.WriteString(vbCrLf)


            ' package holds a single packageID followed by one elements container that receives
            ' every fact.
            writer.WriteStartElement("pac", "package", Nothing)
            writer.WriteString(vbCrLf)
            ' A fresh GUID per run means exporting the same rows twice still yields packages with
            ' distinct ids.
            writer.WriteElementString("pac", "packageID", Nothing, Guid.NewGuid.ToString)
            writer.WriteString(vbCrLf)
            writer.WriteStartElement("pac", "elements", Nothing)
            writer.WriteString(vbCrLf)
            ' The count comes from the binding source, but values are read from the grid at the
            ' same index. This depends on the grid showing the binding source's rows in the same
            ' order.
            For i = 0 To FaktViewBindingSource.Count - 1 Step 1
                writer.WriteStartElement("pac", "fact", Nothing)
                writer.WriteString(vbCrLf)
                writer.WriteElementString("af", "ID", Nothing, FaktViewDataGridView.Item("id", i).Value)
                err_id = FaktViewDataGridView.Item("id", i).Value
                writer.WriteString(vbCrLf)
                ' OSZCode is the same for every fact and comes from the module-level full supplier
                ' code rather than from the row.
                writer.WriteElementString("af", "OSZCode", Nothing, FaktModule.global_kod_postav_full)
                writer.WriteString(vbCrLf)
                ' MSZ_receiver holds the person the fact is about: SNILS, name parts, optional
                ' gender, birth date and optional identity documents, in that order.
                writer.WriteStartElement("af", "MSZ_receiver", Nothing)
                writer.WriteString(vbCrLf)
                ' Dashes and spaces are stripped, so a value entered as 123-456-789 01 is written
                ' as 12345678901.
                writer.WriteElementString("prsn", "SNILS", Nothing, Replace(Replace((FaktViewDataGridView.Item("snils", i).Value), "-", ""), " ", ""))
                writer.WriteString(vbCrLf)
                writer.WriteElementString("smev", "FamilyName", Nothing, FaktViewDataGridView.Item("fa", i).Value)
                writer.WriteString(vbCrLf)
                writer.WriteElementString("smev", "FirstName", Nothing, FaktViewDataGridView.Item("im", i).Value)
                writer.WriteString(vbCrLf)
                writer.WriteElementString("smev", "Patronymic", Nothing, FaktViewDataGridView.Item("ot", i).Value)
                writer.WriteString(vbCrLf)


                ' Only the upper-cased first character is tested, so both м and Муж map to Male. A
                ' value starting with anything other than Cyrillic М or Ж writes no Gender element
                ' at all.
                pol = UCase(Strings.Left(FaktViewDataGridView.Item("pol", i).Value, 1))
                If pol = "М" Then
                    writer.WriteElementString("prsn", "Gender", Nothing, "Male")
                    writer.WriteString(vbCrLf)
                ElseIf pol = "Ж" Then
                    writer.WriteElementString("prsn", "Gender", Nothing, "Female")
                    writer.WriteString(vbCrLf)
                End If

                ' Format with yyyy-MM-dd writes the date as a four-digit year, two-digit month and
                ' two-digit day joined by dashes; the same pattern is used for every date field
                ' below.
                writer.WriteElementString("prsn", "BirthDate", Nothing, Format((FaktViewDataGridView.Item("dr", i).Value), "yyyy-MM-dd"))
                writer.WriteString(vbCrLf)

                ' IdentityDoc opens when at least one of the passport, foreign passport or birth
                ' certificate numbers is non-null. Each document that is present then gets its own
                ' child, so one person can carry several documents.
                If Not IsDBNull(FaktViewDataGridView.Item("pas_nomer", i).Value) Or Not IsDBNull(FaktViewDataGridView.Item("in_nomer", i).Value) Or Not IsDBNull(FaktViewDataGridView.Item("rogd_nomer", i).Value) Then
                    writer.WriteStartElement("prsn", "IdentityDoc", Nothing)
                    writer.WriteString(vbCrLf)
                    If Not IsDBNull(FaktViewDataGridView.Item("pas_nomer", i).Value) Then
                        writer.WriteStartElement("smev", "PassportRF", Nothing)
                        writer.WriteString(vbCrLf)
                        ' Series, issue date and issuer are read without their own null checks;
                        ' only the number column decides whether this block appears.
                        writer.WriteElementString("smev", "Series", Nothing, FaktViewDataGridView.Item("pas_seria", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Number", Nothing, FaktViewDataGridView.Item("pas_nomer", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "IssueDate", Nothing, Format((FaktViewDataGridView.Item("pas_date", i).Value), "yyyy-MM-dd"))
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Issuer", Nothing, FaktViewDataGridView.Item("pas_organ", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    End If
                    If Not IsDBNull(FaktViewDataGridView.Item("in_nomer", i).Value) Then
                        writer.WriteStartElement("smev", "ForeignPassport", Nothing)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Number", Nothing, FaktViewDataGridView.Item("in_nomer", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "IssueDate", Nothing, Format((FaktViewDataGridView.Item("in_date", i).Value), "yyyy-MM-dd"))
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Issuer", Nothing, FaktViewDataGridView.Item("in_organ", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    End If
                    If Not IsDBNull(FaktViewDataGridView.Item("rogd_nomer", i).Value) Then
                        writer.WriteStartElement("smev", "BirthCertificate", Nothing)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Series", Nothing, FaktViewDataGridView.Item("rogd_seria", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Number", Nothing, FaktViewDataGridView.Item("rogd_nomer", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "IssueDate", Nothing, Format((FaktViewDataGridView.Item("rogd_date", i).Value), "yyyy-MM-dd"))
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Issuer", Nothing, FaktViewDataGridView.Item("rogd_organ", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    End If
                    writer.WriteEndElement()
                    writer.WriteString(vbCrLf)
                End If
                ' Closes MSZ_receiver, so the reason persons that follow are siblings of the
                ' receiver inside the fact.
                writer.WriteEndElement()
                writer.WriteString(vbCrLf)

                ' Setting the filter also narrows ReasonViewDataGridView, which the inner loop
                ' indexes by j. For fact id 42 the filter reads id_fakt = '42'. The filter stays
                ' in place after the loop and is replaced on the next fact.
                ReasonViewBindingSource.Filter = "id_fakt = '" & FaktViewDataGridView.Item("id", i).Value & "'"
                ' reason_persons is written even when no reason rows match, which leaves an empty
                ' element.
                writer.WriteStartElement("af", "reason_persons", Nothing)
                writer.WriteString(vbCrLf)

                If ReasonViewBindingSource.Count > 0 Then
                    For j = 0 To ReasonViewBindingSource.Count - 1 Step 1
                        ' Each matching reason row becomes one prsnInfo with the same layout as
                        ' the receiver block, reading the columns suffixed with 2.
                        writer.WriteStartElement("prsn", "prsnInfo", Nothing)
                        writer.WriteString(vbCrLf)

                        ' This applies the same dash and space stripping as the receiver's SNILS.
                        writer.WriteElementString("prsn", "SNILS", Nothing, Replace(Replace((ReasonViewDataGridView.Item("snils2", j).Value), "-", ""), " ", ""))
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "FamilyName", Nothing, ReasonViewDataGridView.Item("fa2", j).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "FirstName", Nothing, ReasonViewDataGridView.Item("im2", j).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("smev", "Patronymic", Nothing, ReasonViewDataGridView.Item("ot2", j).Value)
                        writer.WriteString(vbCrLf)

                        ' This uses the same first-letter rule as the receiver: М gives Male, Ж
                        ' gives Female, and anything else omits Gender.
                        pol = UCase(Strings.Left(ReasonViewDataGridView.Item("pol2", j).Value, 1))
                        If pol = "М" Then
                            writer.WriteElementString("prsn", "Gender", Nothing, "Male")
                            writer.WriteString(vbCrLf)
                        ElseIf pol = "Ж" Then
                            writer.WriteElementString("prsn", "Gender", Nothing, "Female")
                            writer.WriteString(vbCrLf)
                        End If

                        writer.WriteElementString("prsn", "BirthDate", Nothing, Format((ReasonViewDataGridView.Item("dr2", j).Value), "yyyy-MM-dd"))
                        writer.WriteString(vbCrLf)

                        ' AndAlso binds tighter than Or, so this reads as three groups, each true
                        ' when that document number is neither DBNull nor an empty string. Unlike
                        ' the receiver check, an empty string also counts as absent here.
                        If (Not IsDBNull(ReasonViewDataGridView.Item("pas_nomer2", j).Value)) AndAlso
                            (ReasonViewDataGridView.Item("pas_nomer2", j).Value) <> "" Or (Not IsDBNull(ReasonViewDataGridView.Item("in_nomer2", j).Value)) AndAlso (ReasonViewDataGridView.Item("in_nomer2", j).Value) <> "" Or (Not IsDBNull(ReasonViewDataGridView.Item("rogd_nomer2", j).Value)) AndAlso (ReasonViewDataGridView.Item("rogd_nomer2", j).Value) <> "" Then
                            writer.WriteStartElement("prsn", "IdentityDoc", Nothing)
                            writer.WriteString(vbCrLf)
                            If (Not IsDBNull(ReasonViewDataGridView.Item("pas_nomer2", j).Value)) AndAlso (ReasonViewDataGridView.Item("pas_nomer2", j).Value) <> "" Then
                                writer.WriteStartElement("smev", "PassportRF", Nothing)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Series", Nothing, ReasonViewDataGridView.Item("pas_seria2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Number", Nothing, ReasonViewDataGridView.Item("pas_nomer2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "IssueDate", Nothing, Format((ReasonViewDataGridView.Item("pas_date2", j).Value), "yyyy-MM-dd"))
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Issuer", Nothing, ReasonViewDataGridView.Item("pas_organ2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteEndElement()
                                writer.WriteString(vbCrLf)
                            End If
                            If (Not IsDBNull(ReasonViewDataGridView.Item("in_nomer2", j).Value)) AndAlso (ReasonViewDataGridView.Item("in_nomer2", j).Value) <> "" Then
                                writer.WriteStartElement("smev", "ForeignPassport", Nothing)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Number", Nothing, ReasonViewDataGridView.Item("in_nomer2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "IssueDate", Nothing, Format((ReasonViewDataGridView.Item("in_date2", j).Value), "yyyy-MM-dd"))
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Issuer", Nothing, ReasonViewDataGridView.Item("in_organ2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteEndElement()
                                writer.WriteString(vbCrLf)
                            End If
                            If (Not IsDBNull(ReasonViewDataGridView.Item("rogd_nomer2", j).Value)) AndAlso (ReasonViewDataGridView.Item("rogd_nomer2", j).Value) <> "" Then
                                writer.WriteStartElement("smev", "BirthCertificate", Nothing)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Series", Nothing, ReasonViewDataGridView.Item("rogd_seria2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Number", Nothing, ReasonViewDataGridView.Item("rogd_nomer2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "IssueDate", Nothing, Format((ReasonViewDataGridView.Item("rogd_date2", j).Value), "yyyy-MM-dd"))
                                writer.WriteString(vbCrLf)
                                writer.WriteElementString("smev", "Issuer", Nothing, ReasonViewDataGridView.Item("rogd_organ2", j).Value)
                                writer.WriteString(vbCrLf)
                                writer.WriteEndElement()
                                writer.WriteString(vbCrLf)
                            End If
                            ' Closes IdentityDoc, then the following end closes prsnInfo.
                            writer.WriteEndElement()
                            writer.WriteString(vbCrLf)
                        End If
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    Next
                End If

                ' Closes reason_persons, so LMSZID and the rest are written directly inside the
                ' fact.
                writer.WriteEndElement()
                writer.WriteString(vbCrLf)

                writer.WriteElementString("af", "LMSZID", Nothing, FaktViewDataGridView.Item("lmszid", i).Value)
                writer.WriteString(vbCrLf)
                writer.WriteElementString("af", "categoryID", Nothing, FaktViewDataGridView.Item("categoryid", i).Value)
                writer.WriteString(vbCrLf)
                writer.WriteElementString("af", "decision_date", Nothing, Format((FaktViewDataGridView.Item("decision_date", i).Value), "yyyy-MM-dd"))
                writer.WriteString(vbCrLf)
                writer.WriteElementString("af", "dateStart", Nothing, Format((FaktViewDataGridView.Item("dateStart", i).Value), "yyyy-MM-dd"))
                writer.WriteString(vbCrLf)
                ' dateFinish is optional, and a DBNull end date omits the element. The decision
                ' and start dates are always written.
                If Not IsDBNull(FaktViewDataGridView.Item("dateFinish", i).Value) Then
                    writer.WriteElementString("af", "dateFinish", Nothing, Format((FaktViewDataGridView.Item("dateFinish", i).Value), "yyyy-MM-dd"))
                    writer.WriteString(vbCrLf)
                End If
                ' needsCriteria holds the usingSign flag and, when present, the criteria text.
                writer.WriteStartElement("af", "needsCriteria", Nothing)
                writer.WriteString(vbCrLf)

                ' True writes 1 and False writes 0; the integer is converted to its text form for
                ' the element.
                Select Case FaktViewDataGridView.Item("usingSign", i).Value
                    Case True
                        writer.WriteElementString("af", "usingSign", Nothing, 1)
                        writer.WriteString(vbCrLf)
                    Case False
                        writer.WriteElementString("af", "usingSign", Nothing, 0)
                        writer.WriteString(vbCrLf)
                End Select
                ' A DBNull criteria value leaves needsCriteria with only usingSign inside.
                If Not IsDBNull(FaktViewDataGridView.Item("criteria", i).Value) Then
                    writer.WriteElementString("af", "criteria", Nothing, FaktViewDataGridView.Item("criteria", i).Value)
                    writer.WriteString(vbCrLf)
                End If
                writer.WriteEndElement()
                writer.WriteString(vbCrLf)

                ' assignment_info wraps exactly one form element chosen by formCode.
                writer.WriteStartElement("af", "assignment_info", Nothing)
                writer.WriteString(vbCrLf)

                ' The code is compared as a two-character string. A code other than 01 through 04
                ' leaves assignment_info empty.
                Select Case FaktViewDataGridView.Item("formCode", i).Value
                    Case "01"  'денежная форма, поля: сумма
                        writer.WriteStartElement("af", "monetary_form", Nothing)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "amount", Nothing, FaktViewDataGridView.Item("amount", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    Case "02"  'Натуральная форма,  поля: сумма, код единицы измерения и мониторизация
                        writer.WriteStartElement("af", "natural_form", Nothing)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "amount", Nothing, FaktViewDataGridView.Item("amount", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "measuryCode", Nothing, FaktViewDataGridView.Item("measuryCode", i).Value)
                        writer.WriteString(vbCrLf)
                        ' monetization is written as the text 1 or 0, mirroring usingSign.
                        Select Case FaktViewDataGridView.Item("monetization", i).Value
                            Case True
                                writer.WriteElementString("af", "monetization", Nothing, "1")
                                writer.WriteString(vbCrLf)
                            Case False
                                writer.WriteElementString("af", "monetization", Nothing, "0")
                                writer.WriteString(vbCrLf)
                        End Select
                        writer.WriteElementString("af", "comment", Nothing, FaktViewDataGridView.Item("comment", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    Case "03" 'Форма освобождения от обязательств, поля: сумма, код единицы измерения и мониторизация
                        writer.WriteStartElement("af", "exemption_form", Nothing)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "amount", Nothing, FaktViewDataGridView.Item("amount", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "measuryCode", Nothing, FaktViewDataGridView.Item("measuryCode", i).Value)
                        writer.WriteString(vbCrLf)
                        Select Case FaktViewDataGridView.Item("monetization", i).Value
                            Case True
                                writer.WriteElementString("af", "monetization", Nothing, "1")
                                writer.WriteString(vbCrLf)
                            Case False
                                writer.WriteElementString("af", "monetization", Nothing, "0")
                                writer.WriteString(vbCrLf)
                        End Select
                        writer.WriteElementString("af", "comment", Nothing, FaktViewDataGridView.Item("comment", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                    Case "04"  'Форма услуг: поля сумма, код единицы измерения, контент, примечание
                        writer.WriteStartElement("af", "serviceForm", Nothing)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "amount", Nothing, FaktViewDataGridView.Item("amount", i).Value)
                        writer.WriteString(vbCrLf)
                        writer.WriteElementString("af", "measuryCode", Nothing, FaktViewDataGridView.Item("measuryCode", i).Value)
                        writer.WriteString(vbCrLf)
                        ' For the service form, content and comment are each skipped when DBNull,
                        ' while forms 02 and 03 write comment on every row.
                        If Not IsDBNull(FaktViewDataGridView.Item("content", i).Value) Then
                            writer.WriteElementString("af", "content", Nothing, FaktViewDataGridView.Item("content", i).Value)
                            writer.WriteString(vbCrLf)
                        End If
                        If Not IsDBNull(FaktViewDataGridView.Item("comment", i).Value) Then
                            writer.WriteElementString("af", "comment", Nothing, FaktViewDataGridView.Item("comment", i).Value)
                            writer.WriteString(vbCrLf)
                        End If
                        writer.WriteEndElement()
                        writer.WriteString(vbCrLf)
                End Select

                ' Closes assignment_info; lastChanging is then written under the pac prefix as the
                ' fact's last child.
                writer.WriteEndElement()
                writer.WriteString(vbCrLf)
                ' The timestamp is the moment of export, not a row value. The pattern gives date,
                ' a literal T, and 24-hour time to the second.
                writer.WriteElementString("pac", "lastChanging", Nothing, Format(Now, "yyyy-MM-ddTHH:mm:ss"))
                writer.WriteString(vbCrLf)
                ' Closes pac:fact, which returns the writer to elements level for the next row.
                writer.WriteEndElement()
                writer.WriteString(vbCrLf)
            Next

            ' Closes pac:elements; the next end closes pac:package, and WriteEndDocument closes
            ' the root dat:data along with anything still open.
            writer.WriteEndElement()
            writer.WriteString(vbCrLf) 'конец файла
            writer.WriteEndElement()
            writer.WriteEndDocument()
            writer.WriteString(vbCrLf) 'конец файла
            ' Close flushes the buffered output to the file, so the success message appears only
            ' once writing has finished.
            writer.Close()
            MsgBox("Выгрузка успешно произведена.")
        Catch ex As Exception
            ' ex.ToString includes the exception type and stack trace as well as its message, and
            ' err_id identifies the last fact row whose id was read.
            MessageBox.Show("Ошибка при выгрузке локальной меры " + err_id + ": " + ex.ToString, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
