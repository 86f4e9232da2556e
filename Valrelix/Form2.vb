''' <summary>
''' Inserts the typed password as a new row of Passwords in the Valrelix database, shows a message
''' instead when the box is empty, and clears the box afterwards.
''' </summary>
Public Class Form2

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If Me.PasswordTextBox.Text = "" Then
            MessageBox.Show("Type a password to add.")
            Return
        End If
        Using connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("My.MySettings.ValrelixConnectionString").ConnectionString)
            Dim command As New SqliteCommand("INSERT INTO [Passwords] ([Password]) VALUES (?)", connection)
            command.Parameters.Add(New SqliteParameter(DbType.String, CObj(Me.PasswordTextBox.Text)))
            connection.Open()
            command.ExecuteNonQuery()
        End Using
        ' The box is cleared only after the insert returns, so a failed insert leaves the text in
        ' place.
        Me.PasswordTextBox.Clear()

    End Sub
End Class
