' Lets the user pick XML request files, checks each one against the req.xsd schema beside the
' executable, and lists the results in ListBox1. Button1_Click sends each file to ident or valid,
' chosen by its name. Each of those resets the file's protocol, reads the document through a
' validating reader, and then compares the text of the root's first child with the file name.
' Validation events and parse errors are reported through the form fields err, err_text and n_str,
' so these must be reset before a file's check and read right after it. Button2_Click saves the
' listed lines to PROTOCOL.txt in a chosen folder.
Imports System.Xml
Imports System.Xml.Schema
Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Public Class Check_Form
    ''' <summary>
    ''' err counts the messages for the current file and is reset for each file; err_file counts the
    ''' files that had at least one.
    ''' </summary>
    Dim err, err_file As Integer
    ''' <summary>
    ''' Holds the messages for the current file, each ended by ~, which Button1_Click splits into
    ''' list lines.
    ''' </summary>
    Dim err_text As String = ""
    ''' <summary>
    ''' Running count shown as the line number in validation messages. It is set to a start offset
    ''' and goes up by one for each element read.
    ''' </summary>
    Dim n_str As Integer = 0

    ''' <summary>
    ''' Checks a file as an identification request: schema validation while reading, then the name
    ''' check. A parse error ends the method early, so the name check runs only for well-formed
    ''' files.
    ''' </summary>
    Sub ident(ByVal file_ As String)
        Dim reader As XmlReader
        ' Each run starts a fresh protocol beside the file; File.Delete does not fail when no such
        ' file exists.
        System.IO.File.Delete(file_ & "_.protokol")
        Dim settings As New XmlReaderSettings()
        ' The settings are built anew on each call, so the handler is attached once per call and
        ' the schema is read from disk each time.
        settings.Schemas.Add(Nothing, My.Application.Info.DirectoryPath & "\req.xsd")
        settings.ValidationType = ValidationType.Schema
        AddHandler settings.ValidationEventHandler, AddressOf booksSettingsValidationEventHandler
        ' The handler writes the protocol to this shared path, so it must be set before reading
        ' starts.
        file = file_
        reader = XmlReader.Create(file, settings)
        n_str = 2
        Try
            ' Reading to the end is what drives validation; the handler fires from inside Read.
            While reader.Read()
                Try
                    If reader.NodeType = XmlNodeType.Element Then
                        n_str = n_str + 1
                    End If
                Catch ex As Exception
                End Try
            End While
        Catch ex As XmlException
            ' A file that is not well-formed is one error of its own; the other files are still checked.
            err_text = err_text + "В строке " & ex.LineNumber & ".  " & "ERROR: " + ex.Message + "~"
            ' The protocol gets the message without the line number, in code page 1251 and ended
            ' by vbCr, like the other entries.
            System.IO.File.AppendAllText(file + "_.protokol", "ERROR: " + ex.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
            Exit Sub
        End Try

        Dim xml_doc As Xml.XmlDocument
        xml_doc = New XmlDocument
        ' With no resolver, loading does not fetch external DTDs or entities.
        xml_doc.XmlResolver = Nothing
        xml_doc.Load(file_)
        ' The comparison ignores case and uses the text of the root's first child. A root other
        ' than ФайлПФР, already a schema error, gives Nothing, which never matches the name.
        If Path.GetFileName(file).ToUpper <> xml_doc.SelectNodes("ФайлПФР").Item(0)?.ChildNodes(0)?.InnerText.ToUpper Then
            err = err + 1
            err_text = err_text + "Тэг ""ИмяФайла"" не совпадает с именем проверяемого файла"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as ident, for validation requests; the only difference is a start
    ''' count of 3 for the reported lines.
    ''' </summary>
    Sub valid(ByVal file_ As String)
        Dim reader As XmlReader
        System.IO.File.Delete(file_ & "_.protokol")
        Dim settings As New XmlReaderSettings()
        settings.Schemas.Add(Nothing, My.Application.Info.DirectoryPath & "\req.xsd")
        settings.ValidationType = ValidationType.Schema
        AddHandler settings.ValidationEventHandler, AddressOf booksSettingsValidationEventHandler
        file = file_
        reader = XmlReader.Create(file, settings)
        n_str = 3
        Try
            While reader.Read()
                Try
                    If reader.NodeType = XmlNodeType.Element Then
                        n_str = n_str + 1
                    End If
                Catch ex As Exception
                End Try
            End While
        Catch ex As XmlException
            ' A file that is not well-formed is one error of its own; the other files are still checked.
            err_text = err_text + "В строке " & ex.LineNumber & ".  " & "ERROR: " + ex.Message + "~"
            System.IO.File.AppendAllText(file + "_.protokol", "ERROR: " + ex.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
            Exit Sub
        End Try

        Dim xml_doc As Xml.XmlDocument
        xml_doc = New XmlDocument
        xml_doc.XmlResolver = Nothing
        xml_doc.Load(file_)
        ' Same case-insensitive name check as in ident.
        If Path.GetFileName(file).ToUpper <> xml_doc.SelectNodes("ФайлПФР").Item(0)?.ChildNodes(0)?.InnerText.ToUpper Then
            err = err + 1
            err_text = err_text + "Тэг ""ИмяФайла"" не совпадает с именем проверяемого файла"
        End If
    End Sub

    ''' <summary>
    ''' Every warning and every error adds one to err. The list text carries the n_str position and
    ''' the protocol line does not.
    ''' </summary>
    Sub booksSettingsValidationEventHandler(ByVal sender As Object, ByVal e As ValidationEventArgs)
        If e.Severity = XmlSeverityType.Warning Then
            err_text = err_text + "В строке " & n_str & ".  " & "WARNING: " + e.Message + "~"
            System.IO.File.AppendAllText(file + "_.protokol", "WARNING: " + e.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
        ElseIf e.Severity = XmlSeverityType.Error Then
            err_text = err_text + "В строке " & n_str & ".  " & "ERROR: " + e.Message + "~"
            System.IO.File.AppendAllText(file + "_.protokol", "ERROR: " + e.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
        End If
    End Sub

    ''' <summary>
    ''' For each selected file, the name decides the check: the part before the first hyphen must be
    ''' IDENTIFICATION or VALIDATION and the next part REQ, in any case. For example,
    ''' validation-Req-7.xml splits into validation, Req and 7.xml and goes to valid. A name with no
    ''' hyphen, or with another pair, is logged as misnamed and counts as one error.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.Clear()
            err_file = 0
            For Each file As String In OpenFileDialog1.FileNames
                err = 0
                Dim arr_1() As String = Path.GetFileName(file).Split("-")
                Dim arr() As String = Path.GetFileName(file).Split("_")
                If arr_1.Length > 1 Then
                    If UCase(arr_1(1)) = "REQ" Then
                        Dim tmp As String = UCase(arr_1(0))
                        If tmp = "IDENTIFICATION" Then
                            err_text = ""
                            ident(file)
                            ' Shows the file name held in Egisso_Modul.file, followed by either
                            ' the error count or the no-errors text.
                            ListBox1.Items.Add(Path.GetFileName(Egisso_Modul.file) & ": " & IIf(err > 0, " ERROR. Количество ошибок - " & err.ToString, "Ошибок не обнаружено"))
                            ' Entries ending with ~ leave an empty last item, which shows as a
                            ' blank line after the file's messages.
                            Dim tmp_arr() As String = err_text.Split("~")
                            For Each n As String In tmp_arr
                                ListBox1.Items.Add(n)
                            Next
                        ElseIf tmp = "VALIDATION" Then
                            err_text = ""
                            valid(file)
                            ListBox1.Items.Add(Path.GetFileName(Egisso_Modul.file) & ": " & IIf(err > 0, " ERROR. Количество ошибок - " & err.ToString, "Ошибок не обнаружено"))
                            Dim tmp_arr() As String = err_text.Split("~")
                            For Each n As String In tmp_arr
                                ListBox1.Items.Add(n)
                            Next
                        Else
                            err_name_file(Path.GetFileName(file))
                            err += 1
                        End If
                    Else
                        err_name_file(Path.GetFileName(file))
                        err += 1
                    End If
                Else
                    err_name_file(Path.GetFileName(file))
                    err += 1
                End If

                ' A file with any message or naming error counts once toward err_file.
                If err > 0 Then
                    err_file += 1
                Else
                    ListBox1.Items.Add(Path.GetFileName(Egisso_Modul.file) & ":  Ошибок не обнаружено")
                End If
            Next
            ' The summary line gives the number of files selected and the number with errors.
            ListBox1.Items.Add("Проверено " & OpenFileDialog1.FileNames.Length.ToString & " файлов. Из них ошибочных: " & err_file)
            MsgBox("Проверка файлов успешно завершена")
        End If
    End Sub

    ''' <summary>
    ''' Replaces the protocol of a misnamed file with a single error line and adds the name to the
    ''' list.
    ''' </summary>
    Sub err_name_file(ByRef file As String)
        System.IO.File.Delete(file + "_.protokol")
        System.IO.File.AppendAllText(file + "_.protokol", "ERROR: Ошибочное наименование файла")
        ListBox1.Items.Add(file + ": " + "Ошибочное наименование файла")
    End Sub

    Private Sub Check_Form_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Attaches the form to the main MDI window each time it is activated.
        MdiParent = My.Forms.Main_Parent
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim myFBD As New FolderBrowserDialog()
        ' The folder dialog opens at the folder of the first selected file.
        myFBD.SelectedPath = Path.GetDirectoryName(OpenFileDialog1.FileName)


        If myFBD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Rewrites PROTOCOL.txt from scratch with every list line, in code page 1251, each
            ' ended by vbCr.
            System.IO.File.Delete(myFBD.SelectedPath + "\PROTOCOL.txt")
            For Each i As String In ListBox1.Items
                System.IO.File.AppendAllText(myFBD.SelectedPath + "\PROTOCOL.txt", i.ToString + vbCr, System.Text.Encoding.GetEncoding(1251))
            Next
        End If
    End Sub
End Class
