' Compares the program's Major.Minor.Build version with the version string read from the database
' and reports whether they match. On a mismatch it shows Button1, which runs schema statements one
' by one through update_bd and then rewrites the stored version. The form then reloads itself so
' the label reflects the result.
Imports Devart.Data.SQLite
Public Class Version_Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim zap As String
        zap = "  CREATE TABLE VERSION (V VARCHAR(10), p1 integer, p2 VARCHAR(20));  "
        ' Runs first so the VERSION table exists for the later delete and insert; if the table
        ' already exists, update_bd swallows the error.
        update_bd(zap)
        ' 1.0.6.4
        zap = "ALTER TABLE Fakt_nazn ADD COLUMN equivalentAmount DECIMAL; "
        update_bd(zap)
        ' Replaces all rows with one row holding the program version, e.g. "1.0.6", so the next
        ' load finds a match.
        zap = " DELETE FROM VERSION; " & _
              "INSERT INTO VERSION (V, p1, p2) VALUES ('" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "', null, null); "
        update_bd(zap)

        Version_Form_Load(Nothing, Nothing)

        MessageBox.Show("Обновление структуры БД произведено", "ГОТОВО")
    End Sub
    Sub update_bd(ByVal zap As String)
        Try
            ' Each statement is set as the adapter's update command text before Update is called;
            ' any exception is discarded, so failures go unreported.
            VersionTableAdapter.Adapter.UpdateCommand.CommandText = zap
            VersionTableAdapter.Update()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Version_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim version As String
        Dim v_prog As String = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        version = ""
        Try
            ' Any read failure, such as a missing VERSION table, leaves the version empty, which
            ' the label shows as unknown.
            version = VersionTableAdapter.Fill
        Catch ex As Exception
            version = ""
        End Try

        If version = v_prog Then
            Label1.Text = "Версии ПО и БД совпадают"
        Else
            Label1.Text = "Версии ПО: " & v_prog & ", версия БД: " & IIf(version = "", "Неизвестна", version)
            ' Если версия базы не совпадает, делаем доступным обновление
            Button1.Visible = True
        End If
    End Sub

End Class
