<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test starts with TestDatabase.Create, which points the process-wide DataDirectory at a new
''' folder, so the tests run one at a time rather than in parallel.
''' </summary>
Public Class Form1Tests

    ' Form1 as the program opens it, over the database that the test made.
    Private Shared Function Open() As Valrelix.Form1
        Dim form As New Valrelix.Form1()
        ' Show raises the form's Load event, so whatever Form1 does on loading has run before a
        ' test reads the grid.
        form.Show()
        Return form
    End Function

    Private Shared Function Grid(ByVal form As Form) As DataGridView
        Return CType(form.Controls.Find("Таблица1DataGridView", True)(0), DataGridView)
    End Function

    ' Types a value into a cell of the grid, as a user who clicks into it; the cell stays in edit until the user moves on.
    Private Shared Sub Type(ByVal form As Form, ByVal row As Integer, ByVal column As Integer, ByVal value As String)
        ' BeginEdit works on the current cell, so the cell is made current first; True selects the
        ' text already in it.
        Grid(form).CurrentCell = Grid(form).Rows(row).Cells(column)
        Grid(form).BeginEdit(True)
        Grid(form).EditingControl.Text = value
    End Sub

    Private Shared Sub Click(ByVal form As Form, ByVal item As String)
        CType(form.Controls.Find("Таблица1BindingNavigator", True)(0), BindingNavigator).Items(item).PerformClick()
    End Sub

    ' The last names and firms that the grid shows, row by row.
    Private Shared Function Shown(ByVal form As Form) As List(Of String)
        ' Column 2 comes before column 1, so a contact reads as last name, then firm; a cell with
        ' no value adds nothing, so a row without a firm reads as "Стоянов|".
        Return Grid(form).Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(2).Value & "|" & row.Cells(1).Value)).ToList()
    End Function

    <Fact>
    Public Sub Load_FillsTheGridFromTheDatabase()
        TestDatabase.Create()
        TestDatabase.AddContact("Acme", "Петров")
        TestDatabase.AddContact("Beta", "Андреев")
        Using form As Valrelix.Form1 = Open()
            ' Rows keep the order they were added in, unlike the last-name order tested below.
            Assert.Equal({"Петров|Acme", "Андреев|Beta"}, Shown(form))
        End Using
    End Sub

    <Fact>
    Public Sub Save_WritesAddedEditedAndDeletedRows()
        TestDatabase.Create()
        TestDatabase.AddContact("Acme", "Петров")
        TestDatabase.AddContact("Beta", "Андреев")
        Using form As Valrelix.Form1 = Open()
            Type(form, 0, 1, "Acme Ltd")
            ' Moving to the next row leaves the edited cell, and the delete then removes Beta, the
            ' row that is now current.
            Click(form, "BindingNavigatorMoveNextItem")
            Click(form, "BindingNavigatorDeleteItem")
            Click(form, "BindingNavigatorAddNewItem")
            Type(form, 1, 2, "Стоянов")
            Click(form, "Таблица1BindingNavigatorSaveItem")
        End Using
        ' Beta's ИД 2 is gone and the added contact is expected to get 3; its firm was never
        ' typed, so it reads as empty between the bars.
        Assert.Equal({"1|Acme Ltd|Петров", "3||Стоянов"}, TestDatabase.Query(TestDatabase.XOffice, "SELECT [ИД], [Фирма], [Фамилно име] FROM [Таблица1] ORDER BY [ИД]"))
    End Sub

    <Fact>
    Public Sub Save_GivesAnAddedRowTheDatabaseИД_SoItCanBeEditedAndSavedAgain()
        TestDatabase.Create()
        ' ИД 1 is taken and gone, so the database gives the next record 2.
        TestDatabase.AddContact("Acme", "Петров")
        TestDatabase.Execute(TestDatabase.XOffice, "DELETE FROM [Таблица1]")
        Using form As Valrelix.Form1 = Open()
            Click(form, "BindingNavigatorAddNewItem")
            Type(form, 0, 2, "Стоянов")
            Click(form, "Таблица1BindingNavigatorSaveItem")
            ' Lets queued window messages run, so the grid has settled before it is checked.
            Application.DoEvents()
            Assert.Equal({"Стоянов|"}, Shown(form))
            ' The current cell is still in column 2, where the last name was typed.
            Assert.Equal(2, Grid(form).CurrentCellAddress.X)
            ' The grid holds the ИД that the database gave, which is what the second save needs to
            ' change this same row.
            Assert.Equal(2, Grid(form).Rows(0).Cells(0).Value)
            Type(form, 0, 1, "Gamma")
            Click(form, "Таблица1BindingNavigatorSaveItem")
        End Using
        ' A single row with ИД 2 shows that the second save updated the added row rather than
        ' inserting it again.
        Assert.Equal({"2|Gamma|Стоянов"}, TestDatabase.Query(TestDatabase.XOffice, "SELECT [ИД], [Фирма], [Фамилно име] FROM [Таблица1]"))
    End Sub

    <Fact>
    Public Sub Save_WithNothingChanged_WritesNothing()
        TestDatabase.Create()
        TestDatabase.AddContact("Acme", "Петров")
        Using form As Valrelix.Form1 = Open()
            ' The database changes behind the form's back, and a save with nothing changed in the
            ' grid must leave "Elsewhere" in place.
            TestDatabase.Execute(TestDatabase.XOffice, "UPDATE [Таблица1] SET [Фирма] = ?", "Elsewhere")
            Click(form, "Таблица1BindingNavigatorSaveItem")
        End Using
        Assert.Equal({"Elsewhere|Петров"}, TestDatabase.Query(TestDatabase.XOffice, "SELECT [Фирма], [Фамилно име] FROM [Таблица1]"))
    End Sub

    <Fact>
    Public Sub Save_ThatFailsPartWay_WritesNone_AndTheNextSaveWritesAll()
        TestDatabase.Create()
        TestDatabase.AddContact("Acme", "Петров")
        Using form As Valrelix.Form1 = Open()
            Click(form, "BindingNavigatorAddNewItem")
            Type(form, 1, 2, "Стоянов")
            ' Typing in row 0 moves the current cell off the new row, so one insert and one update
            ' wait to be saved.
            Type(form, 0, 1, "Acme Ltd")
            TestDatabase.Execute(TestDatabase.XOffice, "DELETE FROM [Таблица1]")
            ' With the row gone, the update finds nothing to change; the save shows exactly one
            ' message, and the next check shows the insert of Стоянов was not kept either.
            Assert.Equal(1, TestDatabase.ClosingMessages(Sub() Click(form, "Таблица1BindingNavigatorSaveItem")))
            Assert.Empty(TestDatabase.Query(TestDatabase.XOffice, "SELECT * FROM [Таблица1]"))
            ' With the contact back, the next save writes the edit and the new contact both.
            TestDatabase.Execute(TestDatabase.XOffice, "INSERT INTO [Таблица1] ([ИД], [Фирма], [Фамилно име]) VALUES (1, ?, ?)", "Acme", "Петров")
            Click(form, "Таблица1BindingNavigatorSaveItem")
        End Using
        Assert.Equal({"1|Acme Ltd|Петров", "2||Стоянов"}, TestDatabase.Query(TestDatabase.XOffice, "SELECT [ИД], [Фирма], [Фамилно име] FROM [Таблица1] ORDER BY [ИД]"))
    End Sub

    <Theory>
    <InlineData("LatsNameToolStripButton")>
    <InlineData("FillByLatsNameToolStripButton")>
    Public Sub OrderByLastName_RefillsTheGridInLastNameOrder(ByVal button As String)
        TestDatabase.Create()
        TestDatabase.AddContact("Acme", "Петров")
        TestDatabase.AddContact("Beta", "Андреев")
        TestDatabase.AddContact("Gamma", "Стоянов")
        Using form As Valrelix.Form1 = Open()
            Click(form, button)
            ' Андреев, Петров, Стоянов is alphabetical order and differs from the insertion order,
            ' so this check passes only if the grid was refilled sorted.
            Assert.Equal({"Андреев|Beta", "Петров|Acme", "Стоянов|Gamma"}, Shown(form))
        End Using
    End Sub

End Class
