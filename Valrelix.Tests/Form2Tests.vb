''' <summary>
''' Checks the password window that Form1 opens from its navigator. The test clicks the add-password
''' button twice and expects exactly one Form2. It then adds two passwords, checking that the box
''' empties after each one. A last add with the box empty must show one message. Finally the
''' Passwords table must hold exactly the two passwords, with IDs 1 and 2.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub AddPassword_StoresEachTypedPasswordAndNoEmptyOne()
        TestDatabase.Create()
        Using form As New Valrelix.Form1()
            form.Show()
            Dim navigator As BindingNavigator = CType(form.Controls.Find("Таблица1BindingNavigator", True)(0), BindingNavigator)
            navigator.Items("AddPasswordToolStripButton").PerformClick()
            navigator.Items("AddPasswordToolStripButton").PerformClick()
            Dim windows As Form() = Application.OpenForms.OfType(Of Valrelix.Form2)().ToArray()
            Using window As Form = Assert.Single(windows)
                Dim box As Control = window.Controls("PasswordTextBox")
                Dim add As Button = CType(window.Controls("AddButton"), Button)
                For Each password As String In {"first secret", "second secret"}
                    box.Text = password
                    add.PerformClick()
                    Assert.Equal("", box.Text)
                Next
                ' The box is empty after the last add, so this click must show one message and
                ' store nothing.
                Assert.Equal(1, TestDatabase.ClosingMessages(AddressOf add.PerformClick))
            End Using
        End Using
        Assert.Equal({"1|first secret", "2|second secret"}, TestDatabase.Query(TestDatabase.Valrelix, "SELECT [ID], [Password] FROM [Passwords] ORDER BY [ID]"))
    End Sub

End Class
