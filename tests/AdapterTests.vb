Imports Xunit

Public Class AdapterTests

    <Fact>
    Public Sub NewEntryTakesItsRecNoSoItCanBeEditedAndSavedAgain()
        TestDatabase.Create()
        Dim data As New Nature_Diary_DatabaseDataSet
        Dim manager As Nature_Diary_DatabaseDataSetTableAdapters.TableAdapterManager = TestDatabase.NewManager()
        manager.Table1TableAdapter.Fill(data.Table1)
        Dim entry As Nature_Diary_DatabaseDataSet.Table1Row = data.Table1.AddTable1Row(#6/1/2026#, Nothing, Nothing, Nothing, Nothing, Nothing, "Lake", Nothing, Nothing, Nothing, "Grebe", Nothing, Nothing, Nothing, Nothing)
        manager.UpdateAll(data)
        entry.Bird = "Coot"
        manager.UpdateAll(data)
        Dim table As Nature_Diary_DatabaseDataSet.Table1DataTable = TestDatabase.Read()
        Assert.Equal(3, table.Count)
        Assert.Equal(entry.Rec_No, table(2).Rec_No)
        Assert.Equal("Coot", table(2).Bird)
    End Sub

    <Fact>
    Public Sub DeletedEntryIsGoneFromTheDatabase()
        TestDatabase.Create()
        Dim data As New Nature_Diary_DatabaseDataSet
        Dim manager As Nature_Diary_DatabaseDataSetTableAdapters.TableAdapterManager = TestDatabase.NewManager()
        manager.Table1TableAdapter.Fill(data.Table1)
        data.Table1(0).Delete()
        manager.UpdateAll(data)
        Dim table As Nature_Diary_DatabaseDataSet.Table1DataTable = TestDatabase.Read()
        Assert.Equal(1, table.Count)
        Assert.Equal("Robin", table(0).Bird)
    End Sub
End Class
