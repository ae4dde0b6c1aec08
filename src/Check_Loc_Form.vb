' Checks selected XML files against every schema file found under the xsd folder beside the
' executable and lists the results in ListBox1. Button1_Click accepts a file only when the parts
' of its name, split on underscores, have the expected lengths. It then calls loc, whose
' validating reader reports through the handler into the form fields err and err_text. The reader
' settings live in a form field, so schemas and the handler carry over from one file to the next.
' Button2_Click saves the listed lines to PROTOCOL.txt in a chosen folder.
Imports System.Xml
Imports System.Xml.Schema
Imports System.IO
Imports System.Text

Public Class Check_Loc_Form
    Dim err, err_file As Integer
    Dim err_text As String = ""
    Dim n_str As Integer = 0
    ''' <summary>
    ''' Shared by every loc call; schemas added by earlier calls stay in its set.
    ''' </summary>
    Dim booksSettings As New XmlReaderSettings()

    ''' <summary>
    ''' Adds one schema file to the shared set.
    ''' </summary>
    Sub import_xsd(ByVal file As String)
        booksSettings.Schemas.Add(Nothing, file)
    End Sub

    ''' <summary>
    ''' Validates one file; the caller must reset err and err_text beforehand.
    ''' </summary>
    Sub loc(ByVal file_ As String)
        Dim reader As XmlReader
        System.IO.File.Delete(file_ + "_.protokol")

        Dim xsd_file, dir As String
        ' Loads files from the xsd folder, from each of its subfolders and from each of theirs.
        ' Deeper folders are not scanned, and every file found is added as a schema.
        For Each xsd_file In Directory.GetFiles(My.Application.Info.DirectoryPath & "\xsd")
            import_xsd(xsd_file)
        Next
        For Each dir In Directory.GetDirectories(My.Application.Info.DirectoryPath & "\xsd")
            For Each xsd_file In Directory.GetFiles(dir)
                import_xsd(xsd_file)
            Next
            Dim dir2 As String
            For Each dir2 In Directory.GetDirectories(dir)
                For Each xsd_file In Directory.GetFiles(dir2)
                    import_xsd(xsd_file)
                Next
            Next
        Next

        booksSettings.ValidationType = ValidationType.Schema
        ' Removing the handler before adding it keeps a single subscription on the shared
        ' settings, so repeated calls do not report a message more than once.
        RemoveHandler booksSettings.ValidationEventHandler, AddressOf booksSettingsValidationEventHandler
        AddHandler booksSettings.ValidationEventHandler, AddressOf booksSettingsValidationEventHandler
        file = file_
        reader = XmlReader.Create(file, booksSettings)
        n_str = 4
        ' Reading to the end is what raises the validation events; a malformed file throws from
        ' Read instead, and that counts as one error of this file.
        Try
            While reader.Read()
            End While
        Catch ex As XmlException
            err_text = err_text + "В строке " & ex.LineNumber & ".  " & "ERROR: " + ex.Message + "~"
            System.IO.File.AppendAllText(file + "_.protokol", "ERROR: " + ex.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
        End Try
        ' Runs after a parse error too, so the file is released either way.
        reader.Close()

    End Sub

    ''' <summary>
    ''' Reports the line number taken from the schema exception; warnings and errors both add one to
    ''' err.
    ''' </summary>
    Sub booksSettingsValidationEventHandler(ByVal sender As Object, ByVal e As ValidationEventArgs)
        If e.Severity = XmlSeverityType.Warning Then
            err_text = err_text + "В строке " & e.Exception.LineNumber & ".  " & "WARNING: " + e.Message + "~"
            System.IO.File.AppendAllText(file + "_.protokol", "WARNING: " + e.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
        ElseIf e.Severity = XmlSeverityType.Error Then
            err_text = err_text + "В строке " & e.Exception.LineNumber & ".  " & "ERROR: " + e.Message + "~"
            System.IO.File.AppendAllText(file + "_.protokol", "ERROR: " + e.Message + vbCr, System.Text.Encoding.GetEncoding(1251))
            err = err + 1
        End If
    End Sub

    ''' <summary>
    ''' A file is checked only when, split on _, its first part has 4 characters and its third has
    ''' exactly 7. For example, 0001_AB_1234567_01.xml gives 0001, AB, 1234567 and 01.xml and is
    ''' checked. 0001_AB_1234567.xml fails because its third part is 1234567.xml.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.Clear()
            err_file = 0
            For Each file As String In OpenFileDialog1.FileNames
                err = 0
                Dim arr() As String = Path.GetFileName(file).Split("_")
                If arr.Length > 1 Then
                    If Len(arr(0)) = 4 And (arr.Length > 2 AndAlso Len(arr(2)) = 7) Then
                        err_text = ""
                        loc(file)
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
                    ' With no underscore the full path is passed, so the protocol is written
                    ' beside the file and the list shows the path.
                    err_name_file(file)
                    err += 1
                End If

                ' Counts each file with any error toward the summary.
                If err > 0 Then
                    err_file += 1
                Else
                    ListBox1.Items.Add(Path.GetFileName(Egisso_Modul.file) & ":  Ошибок не обнаружено")
                End If
            Next
            ListBox1.Items.Add("Проверено " & OpenFileDialog1.FileNames.Length.ToString & " файлов. Из них ошибочных: " & err_file)
            MsgBox("Проверка файлов успешно завершена")
        End If
    End Sub

    Sub err_name_file(ByRef file As String)
        System.IO.File.Delete(file + "_.protokol")
        System.IO.File.AppendAllText(file + "_.protokol", "ERROR: Ошибочное наименование файла")
        ListBox1.Items.Add(file + ": " + "Ошибочное наименование файла")
    End Sub

    Private Sub Check_Form_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        MdiParent = My.Forms.Main_Parent
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim myFBD As New FolderBrowserDialog()
        ' The folder dialog starts at the folder of the first selected file.
        myFBD.SelectedPath = Path.GetDirectoryName(OpenFileDialog1.FileName)

        If myFBD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Replaces PROTOCOL.txt with every list line, in code page 1251, each ended by vbCr.
            System.IO.File.Delete(myFBD.SelectedPath + "\PROTOCOL.txt")
            For Each i As String In ListBox1.Items
                System.IO.File.AppendAllText(myFBD.SelectedPath + "\PROTOCOL.txt", i.ToString + vbCr, System.Text.Encoding.GetEncoding(1251))
            Next
        End If
    End Sub

    Private Sub Check_Form_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load


    End Sub
End Class
