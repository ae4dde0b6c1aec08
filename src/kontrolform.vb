''' <summary>
''' Checks for errors by filling DataTable1 and reporting its row count, and exports
''' DataTable1DataGridView to Kontrol.csv in a folder the user picks, one semicolon-separated line
''' per row.
''' </summary>
Public Class KontrolForm

 

    Private Sub KontrolForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.MdiParent = Main_Parent
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click refills the table, so the binding source count is the number of error rows
        ' from this run, and zero shows Ок.
        Me.DataTable1TableAdapter.Fill(Me.Kontrol_DataSet.DataTable1)
        If DataTable1BindingSource.Count > 0 Then
            MsgBox("Обнаружено " & DataTable1BindingSource.Count.ToString & " ошибок(а)!")
        Else
            MsgBox("Ок")

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim pth As String = FolderBrowserDialog1.SelectedPath
            Try
                ' Deleted first because AppendAllText adds to any existing file; a failure here is
                ' ignored and the export still appends.
                System.IO.File.Delete(pth & "\Kontrol.csv")
            Catch ex As Exception
            End Try

            Dim i As Int32
            For i = 0 To DataTable1DataGridView.RowCount - 1
                ' Only the first three columns are written, so a row A, B, C becomes A;B;C ended
                ' by a lone carriage return, in code page 1251.
                System.IO.File.AppendAllText(pth & "\Kontrol.csv", CStr(DataTable1DataGridView.Item(0, i).Value & ";" & DataTable1DataGridView.Item(1, i).Value & ";" & DataTable1DataGridView.Item(2, i).Value & vbCr), System.Text.Encoding.GetEncoding(1251))
            Next i
            MsgBox("Протокол ошибок выгружен в файл " & pth & "\Kontrol.csv")
        End If
    End Sub

    Private Sub KontrolForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
      
    End Sub
End Class
