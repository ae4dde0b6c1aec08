' Exports local social-support measures into one XML request package. The Load handler fills a
' main measure table and four child tables, proposes a file name and, once the user confirms a
' save location, calls vig and closes the form. vig walks the main grid row by row and writes one
' localMSZ element per row. For each row it narrows the category, funding, territory and legal-act
' binding sources to that row's ID and writes their rows as nested elements. The field err_id
' carries the ID of the row being written so that a failure message can name it.
Imports System.Xml

Public Class export_locMSZ_Form
    ''' <summary>
    ''' Last measure ID reached by vig. It starts empty and is never reset between calls, so an
    ''' error raised before the first ID is read reports whatever value an earlier call left.
    ''' </summary>
    Private err_id As String = ""

    ''' <summary>
    ''' Writes the whole package to the given path in a single pass. Any exception stops the export,
    ''' closes the writer and reports the measure ID, and the partly written file stays on disk.
    ''' </summary>
    Public Sub vig(ByVal file As String)
        Dim xmlW As XmlTextWriter = Nothing
        Try
            Dim ns As XNamespace = "urn://egisso-ru/types/package-LMSZ/1.0.3"
            Dim ns2 As XNamespace = "urn://egisso-ru/types/local-MSZ/1.0.3"
            Dim ns3 As XNamespace = "urn://egisso-ru/msg/10.05.I/1.0.3"

            Dim i As Integer = 0
            Dim global_err_yesturday As Integer = 0
            Dim q As Integer
            Dim q1 As Integer
            Dim q2 As Integer
            Dim q3 As Integer
            Dim q4 As Integer

            ' No indentation is configured, so the explicit vbNewLine writes below are what put
            ' each element on its own line.
            xmlW = New XmlTextWriter(file, System.Text.Encoding.UTF8)

            xmlW.WriteStartDocument()

            xmlW.WriteComment("Assistent_EGISSO " + My.Application.Info.Version.Major.ToString + "." + My.Application.Info.Version.Minor.ToString + "." + My.Application.Info.Version.Build.ToString + "." + My.Application.Info.Version.Revision.ToString)
            xmlW.WriteStartElement("em", "request", "urn://egisso-ru/msg/10.05.I/1.0.3")
            ' These prefix declarations on the root must come first: later elements pass Nothing
            ' as their namespace and rely on the writer resolving the etplmsz and etlmsz prefixes
            ' from this scope.
            xmlW.WriteAttributeString("xmlns", "etplmsz", Nothing, "urn://egisso-ru/types/package-LMSZ/1.0.3")
            xmlW.WriteAttributeString("xmlns", "etlmsz", Nothing, "urn://egisso-ru/types/local-MSZ/1.0.3")
            xmlW.WriteAttributeString("xmlns", "em", Nothing, "urn://egisso-ru/msg/10.05.I/1.0.3")

            xmlW.WriteString(vbNewLine)
            xmlW.WriteStartElement("etplmsz", "package", Nothing)
            xmlW.WriteString(vbNewLine)
            ' A fresh GUID is made on every run, so two exports of the same data carry different
            ' package IDs.
            xmlW.WriteElementString("etplmsz", "packageID", Nothing, System.Guid.NewGuid.ToString)
            xmlW.WriteString(vbNewLine)

            xmlW.WriteStartElement("etplmsz", "elements", Nothing)
            xmlW.WriteString(vbNewLine)

            ' Rows are read from the grid by index, so the grid must show the binding source's
            ' rows in the same order and count. Cells 0 to 10 and 14 are fixed column positions.
            For q = 0 To LOC_KL_MSZBindingSource.Count - 1
                xmlW.WriteStartElement("etplmsz", "localMSZ", Nothing)
                xmlW.WriteString(vbNewLine)


                xmlW.WriteElementString("etlmsz", "ID", Nothing, LOC_KL_MSZDataGridView.Item(0, q).Value)
                ' Set only after the ID element is written, so a failure in any later field of
                ' this row is reported under this ID.
                err_id = LOC_KL_MSZDataGridView.Item(0, q).Value
                xmlW.WriteString(vbNewLine)
                xmlW.WriteElementString("etlmsz", "code", Nothing, LOC_KL_MSZDataGridView.Item(1, q).Value)
                xmlW.WriteString(vbNewLine)
                xmlW.WriteElementString("etlmsz", "title", Nothing, LOC_KL_MSZDataGridView.Item(2, q).Value)
                xmlW.WriteString(vbNewLine)
                ' dateEnact is optional: a DBNull cell omits the element entirely instead of
                ' writing an empty one.
                If IsDBNull(LOC_KL_MSZDataGridView.Item(3, q).Value) <> True Then
                    xmlW.WriteElementString("etlmsz", "dateEnact", Nothing, Format(LOC_KL_MSZDataGridView.Item(3, q).Value, "yyyy-MM-dd"))
                    xmlW.WriteString(vbNewLine)
                End If

                If IsDBNull(LOC_KL_MSZDataGridView.Item(4, q).Value) <> True Then
                    If IsNothing(LOC_KL_MSZDataGridView.Item(4, q).Value) <> True Then
                        ' A date equal to the Date minimum, which formats as 0001-01-01, is
                        ' treated like an empty value and skipped.
                        If Format(LOC_KL_MSZDataGridView.Item(4, q).Value, "yyyy-MM-dd") <> "0001-01-01" Then
                            ' The trailing Z is not a date specifier and is copied literally, so a
                            ' date gives, for example, 2024-03-15Z.
                            xmlW.WriteElementString("etlmsz", "dateExpiration", Nothing, Format(LOC_KL_MSZDataGridView.Item(4, q).Value, "yyyy-MM-ddZ"))
                            xmlW.WriteString(vbNewLine)
                        End If
                    End If
                End If


                xmlW.WriteElementString("etlmsz", "periodicityCode", Nothing, LOC_KL_MSZDataGridView.Item(5, q).Value)
                xmlW.WriteString(vbNewLine)

                ' This element stays open across localCategories and cofinancing and is only
                ' closed further down, so both lists are written inside it.
                xmlW.WriteStartElement("etlmsz", "classificationKMSZ", Nothing)
                xmlW.WriteString(vbNewLine)
                xmlW.WriteElementString("etlmsz", "codePartKMSZ", Nothing, LOC_KL_MSZDataGridView.Item(6, q).Value)
                xmlW.WriteString(vbNewLine)
                xmlW.WriteElementString("etlmsz", "codeMSZ", Nothing, LOC_KL_MSZDataGridView.Item(7, q).Value)
                xmlW.WriteString(vbNewLine)

                xmlW.WriteElementString("etlmsz", "codeProvisionForm", Nothing, LOC_KL_MSZDataGridView.Item(8, q).Value)
                xmlW.WriteString(vbNewLine)
                xmlW.WriteElementString("etlmsz", "codeLevelNPA", Nothing, LOC_KL_MSZDataGridView.Item(9, q).Value)
                xmlW.WriteString(vbNewLine)

                ' The filter restricts the child source to the current measure. The next loop then
                ' reads the child grid from row 0, which only matches while the grid reflects this
                ' filtered view. A measure with no categories still gets an empty localCategories
                ' element.
                Loc_catBindingSource.Filter = "ID_LOC_MSZ='" & LOC_KL_MSZDataGridView.Item(0, q).Value & "'"

                xmlW.WriteStartElement("etlmsz", "localCategories", Nothing)
                xmlW.WriteString(vbNewLine)

                For q1 = 0 To Loc_catBindingSource.Count - 1
                    xmlW.WriteStartElement("etlmsz", "localCategory", Nothing)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "ID", Nothing, Loc_catDataGridView.Item(0, q1).Value)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "code", Nothing, Loc_catDataGridView.Item(2, q1).Value)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "title", Nothing, Loc_catDataGridView.Item(3, q1).Value)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "codeCategoryKMSZ", Nothing, Loc_catDataGridView.Item(4, q1).Value)
                    xmlW.WriteString(vbNewLine)

                    xmlW.WriteEndElement()
                    xmlW.WriteString(vbNewLine)
                Next

                xmlW.WriteEndElement()
                xmlW.WriteString(vbNewLine)

                LOC_sub_istFINBindingSource.Filter = "ID_LOC_MSZ='" & LOC_KL_MSZDataGridView.Item(0, q).Value & "'"

                xmlW.WriteStartElement("etlmsz", "cofinancing", Nothing)
                xmlW.WriteString(vbNewLine)

                For q2 = 0 To LOC_sub_istFINBindingSource.Count - 1
                    xmlW.WriteStartElement("etlmsz", "fundingSource", Nothing)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "codeFundingSource", Nothing, LOC_sub_istFINDataGridView.Item(2, q2).Value)
                    xmlW.WriteString(vbNewLine)
                    ' Decimal commas in the cell's text are turned into points, so 0,5 becomes
                    ' 0.5.
                    xmlW.WriteElementString("etlmsz", "quota", Nothing, Replace(LOC_sub_istFINDataGridView.Item(3, q2).Value, ",", "."))
                    xmlW.WriteString(vbNewLine)

                    xmlW.WriteEndElement()
                    xmlW.WriteString(vbNewLine)
                Next

                xmlW.WriteEndElement()
                xmlW.WriteString(vbNewLine)

                ' Closes classificationKMSZ, which was opened before the category list.
                xmlW.WriteEndElement()
                xmlW.WriteString(vbNewLine)

                ' estimation is written only when the cell holds a value. A DBNull cell drops the
                ' element.
                If IsDBNull(LOC_KL_MSZDataGridView.Item(14, q).Value) <> True Then
                    xmlW.WriteElementString("etlmsz", "estimation", Nothing, LOC_KL_MSZDataGridView.Item(14, q).Value)
                    xmlW.WriteString(vbNewLine)
                End If

                LOC_sub_territoriesBindingSource.Filter = "ID_LOC_MSZ='" & LOC_KL_MSZDataGridView.Item(0, q).Value & "'"

                xmlW.WriteStartElement("etlmsz", "territories", Nothing)
                xmlW.WriteString(vbNewLine)

                ' Each territory row contributes a bare codeOKTMO element from column 2, with no
                ' wrapper element per row.
                For q3 = 0 To LOC_sub_territoriesBindingSource.Count - 1
                    xmlW.WriteElementString("etlmsz", "codeOKTMO", Nothing, LOC_sub_territoriesDataGridView.Item(2, q3).Value)
                    xmlW.WriteString(vbNewLine)
                Next

                xmlW.WriteEndElement()
                xmlW.WriteString(vbNewLine)


                LOC_sub_NPABindingSource.Filter = "ID_LOC_MSZ='" & LOC_KL_MSZDataGridView.Item(0, q).Value & "'"

                xmlW.WriteStartElement("etlmsz", "reasons", Nothing)
                xmlW.WriteString(vbNewLine)

                For q4 = 0 To LOC_sub_NPABindingSource.Count - 1
                    xmlW.WriteStartElement("etlmsz", "NPA", Nothing)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "number", Nothing, LOC_sub_NPADataGridView.Item(2, q4).Value)
                    xmlW.WriteString(vbNewLine)
                    ' Uses the same literal Z suffix as dateExpiration.
                    xmlW.WriteElementString("etlmsz", "date", Nothing, Format(LOC_sub_NPADataGridView.Item(3, q4).Value, "yyyy-MM-ddZ"))
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "title", Nothing, LOC_sub_NPADataGridView.Item(4, q4).Value)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "authority", Nothing, LOC_sub_NPADataGridView.Item(5, q4).Value)
                    xmlW.WriteString(vbNewLine)
                    xmlW.WriteElementString("etlmsz", "URL", Nothing, LOC_sub_NPADataGridView.Item(6, q4).Value)
                    xmlW.WriteString(vbNewLine)

                    xmlW.WriteEndElement()
                    xmlW.WriteString(vbNewLine)
                Next

                xmlW.WriteEndElement()
                xmlW.WriteString(vbNewLine)

                xmlW.WriteElementString("etlmsz", "KBKCode", Nothing, LOC_KL_MSZDataGridView.Item(10, q).Value)
                xmlW.WriteString(vbNewLine)
                ' Stamped with the current UTC time for each measure, for example
                ' 2024-03-15T09:30:00Z. It is written in the package namespace, not the
                ' local-measure one.
                xmlW.WriteElementString("etplmsz", "lastChanging", Nothing, Format(Now.ToUniversalTime(), "yyyy-MM-ddTHH:mm:ssZ"))
                xmlW.WriteString(vbNewLine)

                xmlW.WriteEndElement()
                xmlW.WriteString(vbNewLine)
            Next


            ' Ending the document also closes every element still open, here elements, package and
            ' request.
            xmlW.WriteEndDocument()
            xmlW.WriteString(vbNewLine)
            xmlW.Close()

            MsgBox("Выгрузка успешно произведена.")

        Catch ex As Exception
            ' The writer may still be Nothing if its constructor failed, for example on a path
            ' that cannot be written.
            If xmlW IsNot Nothing Then xmlW.Close()
            MessageBox.Show("Ошибка при выгрузке локальной меры " + err_id + ": " + ex.ToString, "ОШИБКА!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the data and starts the export as soon as the form is shown. Cancelling the dialog
    ''' leaves the form open with the loaded data.
    ''' </summary>
    Private Sub export_locMSZ_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Only the main table is restricted by id_postav. The child tables are loaded in full and
        ' narrowed later, per measure, by the binding-source filters in vig.
        Me.LOC_KL_MSZTableAdapter.Fill(Me.LocMSZ_DataSet.LOC_KL_MSZ, id_postav)
        Me.LOC_sub_istFINTableAdapter.FillFull(Me.LocMSZ_DataSet.LOC_sub_istFIN)
        Me.LOC_sub_NPATableAdapter.FillFull(Me.LocMSZ_DataSet.LOC_sub_NPA)
        Me.Loc_catTableAdapter.FillFull(Me.LocMSZ_DataSet.Loc_cat)
        Me.LOC_sub_territoriesTableAdapter.FillFull(Me.LocMSZ_DataSet.LOC_sub_territories)

        ' The suggested name joins global_kod_postav, the 10.05.I message type and
        ' global_number_export. For example, values 123 and 7 give 123_10.05.I_7.XML.
        SaveFileDialog1.FileName = global_kod_postav + "_10.05.I_" + global_number_export + ".XML"

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            vig(SaveFileDialog1.FileName)
            ' The form closes after the export attempt whether it succeeded or failed, because vig
            ' catches and reports its own errors.
            Me.Close()
        End If
    End Sub
End Class
