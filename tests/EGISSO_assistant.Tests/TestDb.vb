' Each test that needs the database gets a new one made from the program's schema.sql,
' and the program's connection setting points at it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestDb

    ' Runs a form's private event handler, as the control's event would.
    Public Sub Handler(target As Object, name As String, ParamArray args As Object())
        target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Sub

    Public Function Fresh() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "egisso-" & Guid.NewGuid().ToString("N") & ".sqlite")
        Dim connectionString = "Data Source=" & path
        Using connection As New Devart.Data.SQLite.SQLiteConnection(connectionString)
            connection.Open()
            Dim command = connection.CreateCommand()
            command.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            command.ExecuteNonQuery()
        End Using
        Global.EGISSO_assistant.My.MySettings.Default.ConnectionString = connectionString
        Return connectionString
    End Function

    Public Function Scalar(sql As String) As Object
        Using connection As New Devart.Data.SQLite.SQLiteConnection(Global.EGISSO_assistant.My.MySettings.Default.ConnectionString)
            connection.Open()
            Dim command = connection.CreateCommand()
            command.CommandText = sql
            Return command.ExecuteScalar()
        End Using
    End Function

    ' Closes the dialogs the screens open (file dialogs, message boxes) while a test drives them.
    Public Function DialogCloser() As Timer
        Dim timer As New Timer() With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

End Module
