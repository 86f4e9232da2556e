' Makes the program's databases for a test from the schemas that ship with it, and reads them back.
Friend Module TestDatabase

    Friend Const XOffice As String = "My.MySettings.X_OfficeConnectionString"
    Friend Const Valrelix As String = "My.MySettings.ValrelixConnectionString"

    ' A new folder with both databases in it; |DataDirectory| points the program's connection strings at it.
    Friend Sub Create()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(XOffice, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "X Office.sql")))
        Execute(Valrelix, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Valrelix.sql")))
    End Sub

    Friend Sub AddContact(ByVal firm As String, ByVal lastName As String)
        Execute(XOffice, "INSERT INTO [Таблица1] ([Фирма], [Фамилно име]) VALUES (?, ?)", firm, lastName)
    End Sub

    Friend Sub Execute(ByVal database As String, ByVal sql As String, ParamArray values() As Object)
        Using connection As SqliteConnection = Open(database)
            Dim command As New SqliteCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter(DbType.String, value))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Each row of the query as its values joined by "|", in the order the query gives.
    Friend Function Query(ByVal database As String, ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As SqliteConnection = Open(database)
            Dim reader As SqliteDataReader = New SqliteCommand(sql, connection).ExecuteReader()
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                rows.Add(String.Join("|", values))
            End While
        End Using
        Return rows
    End Function

    ' Runs a click, closes each message box that it shows, and tells how many it closed.
    Friend Function ClosingMessages(ByVal click As Action) As Integer
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim messages As Integer = 0
        Using closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        For Each message As Form In Application.OpenForms.Cast(Of Form)().Except(before).ToArray()
                                            messages += 1
                                            message.Close()
                                        Next
                                    End Sub
            click()
        End Using
        Return messages
    End Function

    Private Function Open(ByVal database As String) As SqliteConnection
        Dim connection As New SqliteConnection(ConfigurationManager.ConnectionStrings(database).ConnectionString)
        connection.Open()
        Return connection
    End Function

End Module
