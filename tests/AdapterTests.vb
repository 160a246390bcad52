Imports Xunit

''' <summary>
''' xUnit makes a new instance for each test, so each test starts from its own new database file
''' with two entries, loaded into a data set of its own.
''' </summary>
Public Class AdapterTests

    Private ReadOnly data As New Nature_Diary_DatabaseDataSet
    Private ReadOnly manager As Nature_Diary_DatabaseDataSetTableAdapters.TableAdapterManager

    Public Sub New()
        TestDatabase.Create()
        Me.manager = TestDatabase.NewManager()
        Me.manager.Table1TableAdapter.Fill(Me.data.Table1)
    End Sub

    <Fact>
    Public Sub NewEntryTakesItsRecNoSoItCanBeEditedAndSavedAgain()
        ' The second save can reach the stored row only if the first save gave the row the key the
        ' database assigned, which the Rec_No assertion checks.
        Dim entry As Nature_Diary_DatabaseDataSet.Table1Row = Me.data.Table1.AddTable1Row(#6/1/2026#, Nothing, Nothing, Nothing, Nothing, Nothing, "Lake", Nothing, Nothing, Nothing, "Grebe", Nothing, Nothing, Nothing, Nothing)
        Me.manager.UpdateAll(Me.data)
        entry.Bird = "Coot"
        Me.manager.UpdateAll(Me.data)
        Dim table As Nature_Diary_DatabaseDataSet.Table1DataTable = TestDatabase.Read()
        Assert.Equal(3, table.Count)
        Assert.Equal(entry.Rec_No, table(2).Rec_No)
        Assert.Equal("Coot", table(2).Bird)
    End Sub

    <Fact>
    Public Sub DeletedEntryIsGoneFromTheDatabase()
        ' Deletes the first of the two entries, so only Robin should remain after saving.
        Me.data.Table1(0).Delete()
        Me.manager.UpdateAll(Me.data)
        Dim table As Nature_Diary_DatabaseDataSet.Table1DataTable = TestDatabase.Read()
        Assert.Equal(1, table.Count)
        Assert.Equal("Robin", table(0).Bird)
    End Sub
End Class
