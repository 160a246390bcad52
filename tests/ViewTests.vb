Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms against a new database for each test, then reads the file back to check
''' what was saved. The assembly attribute runs the tests one at a time, because every test rewrites
''' the shared connection-string setting and opens forms in the same Application.
''' </summary>
Public Class ViewTests

    <Fact>
    Public Sub MainWindowOpensBothViewsFilledFromTheDatabase()
        ' Both views are default instances, so Single expects each to be open exactly once;
        ' DoEvents lets their loads run first.
        TestDatabase.Create()
        Using main As New Form1
            main.Show()
            main.DayViewButton.PerformClick()
            main.ListViewButton.PerformClick()
            Application.DoEvents()
            Dim day As FrmDayList = Application.OpenForms.OfType(Of FrmDayList)().Single()
            Dim list As FrmListView = Application.OpenForms.OfType(Of FrmListView)().Single()
            ' The first entry's location and a count of two show that the day view loaded both
            ' entries.
            Assert.Equal("Marsh", day.LocationTextBox.Text)
            Assert.Equal("of 2", day.BindingNavigatorCountItem.Text)
            ' Column 1 of the second row holds the second entry's bird.
            Assert.Equal("Robin", list.Table1DataGridView(1, 1).Value)
            ' The default instances outlive the Using of the main form, so they are closed here to
            ' keep them out of later tests' OpenForms.
            day.Close()
            list.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DayViewMovesAddsAndSavesStraightFromTheLastBox()
        TestDatabase.Create()
        Using view As New FrmDayList
            view.Show()
            ' A width of 4 shows that the first entry's stored picture was decoded into the box.
            Assert.Equal(4, view.PicBox1PictureBox.Image.Width)
            ' Each edit is left by a mouse click on the navigator rather than by a focus change,
            ' so the click itself has to commit the focused box.
            Type(view.LocationTextBox, "Marsh north")
            Click(view.BindingNavigatorMoveNextItem)
            Assert.Equal("Wood", view.LocationTextBox.Text)
            Type(view.LocationTextBox, "Wood south")
            Click(view.BindingNavigatorAddNewItem)
            ' The new entry is third, and its boxes start empty.
            Assert.Equal("3", view.BindingNavigatorPositionItem.Text)
            Assert.Equal("", view.LocationTextBox.Text)
            Type(view.DateTextBox, "2026-06-01")
            Type(view.LocationTextBox, "Lake")
            Type(view.PersonalFirstTextBox, "Yes")
            Type(view.NotesTextBox, "Grebe")
            ' Saves while the Location box still holds the focus and its typed text.
            view.Table1BindingNavigatorSaveItem.PerformClick()
            ' Adds again straight after the save; this entry gets only a location, so its date
            ' must stay null.
            view.BindingNavigatorAddNewItem.PerformClick()
            Type(view.LocationTextBox, "Orchard")
            view.Table1BindingNavigatorSaveItem.PerformClick()
        End Using
        ' Read from the file, not the form's data set, so only saved values count.
        Dim table As Nature_Diary_DatabaseDataSet.Table1DataTable = TestDatabase.Read()
        Assert.Equal(4, table.Count)
        Assert.Equal(New String() {"Marsh north", "Wood south"}, New String() {table(0).Location, table(1).Location})
        Assert.Equal(New Object() {#6/1/2026#, "Lake", "Grebe", "Yes"}, New Object() {table(2)._Date, table(2).Location, table(2).Notes, table(2).PersonalFirst})
        Assert.Equal("Orchard", table(3).Location)
        Assert.True(table(3).Is_DateNull())
        ' The pictures come through unchanged: the first entry still holds the test picture, and
        ' the second still has none.
        Assert.Equal(TestDatabase.Picture, table(0).PicBox2)
        Assert.True(table(1).IsPicBox1Null())
    End Sub

    <Fact>
    Public Sub DayViewStoresNoDateThatIsNotADate()
        TestDatabase.Create()
        Using view As New FrmDayList
            view.Show()
            ' Text that does not parse as a date: the save must leave the first entry's stored
            ' date as it was.
            Type(view.DateTextBox, "tomorrowish")
            view.Table1BindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal(#5/1/2026#, TestDatabase.Read()(0)._Date)
    End Sub

    <Fact>
    Public Sub DayViewMovesToATypedPosition()
        TestDatabase.Create()
        Using view As New FrmDayList
            view.Show()
            view.BindingNavigatorPositionItem.Text = "2"
            ' Raises KeyDown on the position box's inner TextBox through Control's protected
            ' OnKeyDown, as an Enter key would. The typed 2 is one-based, so it moves to the
            ' second entry.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view.BindingNavigatorPositionItem.TextBox, New Object() {New KeyEventArgs(Keys.Enter)})
            Assert.Equal("Wood", view.LocationTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ListViewEditsAddsDeletesAndSavesStraightFromTheOpenCell()
        TestDatabase.Create()
        Using view As New FrmListView
            view.Show()
            Dim grid As DataGridView = view.Table1DataGridView
            ' Two rows for two entries: the grid shows no extra row for adding.
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal("of 2", view.BindingNavigatorCountItem.Text)
            ' Going by the final checks, columns 1, 2, 3, 5 and 7 hold bird, Text1, date, notes
            ' and first. Emptying the date cell must store null.
            TypeCell(grid, 5, 0, "Heron edited")
            TypeCell(grid, 3, 0, "")
            grid.CurrentCell = grid(1, 1)
            ' Two adds in a row: the second comes while the first new row is still empty, and both
            ' must stay, giving a count of 4.
            view.BindingNavigatorAddNewItem.PerformClick()
            view.BindingNavigatorAddNewItem.PerformClick()
            Assert.Equal("of 4", view.BindingNavigatorCountItem.Text)
            TypeCell(grid, 1, 2, "Wren")
            ' Tab leaves the bird cell for the next cell of the same new row.
            Press(grid, Keys.Tab)
            TypeCell(grid, 2, 2, "Passeriformes")
            Press(grid, Keys.Enter)
            TypeCell(grid, 1, 3, "Coot")
            ' Goes back to Robin's row and edits it, then deletes that row while its cell is still
            ' in edit.
            TypeCell(grid, 1, 1, "Robin edited")
            view.BindingNavigatorDeleteItem.PerformClick()
            ' This cell is still in edit when Save is clicked, so the save must commit it. The
            ' deleted row is gone afterwards, which leaves 3 rows.
            TypeCell(grid, 7, 0, "No")
            view.Table1BindingNavigatorSaveItem.PerformClick()
            Assert.Equal(3, grid.Rows.Count)
        End Using
        Dim table As Nature_Diary_DatabaseDataSet.Table1DataTable = TestDatabase.Read()
        ' The heron comes first, then the two added entries; Robin is gone.
        Assert.Equal(New String() {"Grey Heron", "Wren", "Coot"}, (From row As Nature_Diary_DatabaseDataSet.Table1Row In table Select row.Bird).ToArray())
        Assert.Equal(New String() {"Heron edited", "No", "Passeriformes"}, New String() {table(0).Notes, table(0).PersonalFirst, table(1).Text1})
        Assert.True(table(0).Is_DateNull())
    End Sub

    <Fact>
    Public Sub ListViewAddsTheFirstEntryOfAnEmptyDiary()
        ' No entries, so the first add works on an empty table.
        TestDatabase.Create(withEntries:=False)
        Using view As New FrmListView
            view.Show()
            view.BindingNavigatorAddNewItem.PerformClick()
            TypeCell(view.Table1DataGridView, 1, 0, "Sparrowhawk")
            Press(view.Table1DataGridView, Keys.Enter)
            view.Table1BindingNavigatorSaveItem.PerformClick()
            ' One row after saving, with no blank row left behind.
            Assert.Equal(1, view.Table1DataGridView.Rows.Count)
        End Using
        Assert.Equal(New String() {"Sparrowhawk"}, (From row As Nature_Diary_DatabaseDataSet.Table1Row In TestDatabase.Read() Select row.Bird).ToArray())
    End Sub

    <Fact>
    Public Sub ListViewRefusesADateThatIsNotADate()
        TestDatabase.Create()
        Using view As New FrmListView
            view.Show()
            TypeCell(view.Table1DataGridView, 3, 0, "tomorrowish")
            view.Table1BindingNavigatorSaveItem.PerformClick()
            ' The unparsable date keeps the cell in edit, and the stored date stays as it was.
            Assert.True(view.Table1DataGridView.IsCurrentCellInEditMode)
        End Using
        Assert.Equal(#5/1/2026#, TestDatabase.Read()(0)._Date)
    End Sub

    ' Types into a box with the focus in it, as a user does.
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        ' The focus comes first, so the text is committed later by leaving the box, as it is for a
        ' user.
        box.Focus()
        box.Text = text
        Application.DoEvents()
    End Sub

    ' Clicks a navigator button with the mouse, as a user does.
    Private Shared Sub Click(ByVal item As ToolStripItem)
        ' Two pixels inside the item's bounds, which are in the owner ToolStrip's coordinates, so
        ' the strip finds this item under the pointer.
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, item.Bounds.X + 2, item.Bounds.Y + 2, 0)
        ' Move, down, then up through ToolStrip's protected handlers, in the order a real click
        ' arrives.
        For Each handler As String In New String() {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            GetType(ToolStrip).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item.Owner, New Object() {mouse})
        Next
        Application.DoEvents()
    End Sub

    ' Presses a key in the grid, as a user does.
    Private Shared Sub Press(ByVal grid As DataGridView, ByVal key As Keys)
        ' ProcessDialogKey handles Tab and Enter the way the grid handles a real key press.
        GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {key})
        Application.DoEvents()
    End Sub

    ' Types into a cell of the grid, leaving it in edit, as a user does.
    Private Shared Sub TypeCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer, ByVal text As String)
        grid.CurrentCell = grid(column, row)
        ' BeginEdit creates the editing control, which has to exist before its Text is set.
        grid.BeginEdit(True)
        ' The text now sits only in the editing control and has not yet reached the cell.
        grid.EditingControl.Text = text
        Application.DoEvents()
    End Sub
End Class
