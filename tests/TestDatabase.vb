Imports System.Drawing
Imports System.IO

' A database of the tests' own, made by the program from its schema, with two entries (unless asked
' for none): the first with both pictures, the second with none.
Friend Module TestDatabase

    ''' <summary>
    ''' PNG bytes of a 4 by 4 bitmap, stored in both picture columns of the first entry and compared
    ''' against what the database returns.
    ''' </summary>
    Friend ReadOnly Picture As Byte() = MakePicture()

    Friend Function Create(Optional ByVal withEntries As Boolean = True) As String
        ' A new file name on every call, so no test starts from another test's database.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
        ' Points every adapter made after this at the new file, because the generated adapters
        ' read their connection string from this setting.
        My.Settings("Nature_Diary_DatabaseConnectionString") = "Data Source=" & path
        ' With no entries wanted, the path is returned before anything is saved.
        If Not withEntries Then Return path
        Dim data As New Nature_Diary_DatabaseDataSet
        data.Table1.AddTable1Row(#5/1/2026#, Nothing, Nothing, Nothing, Nothing, "Sunny", "Marsh", Nothing, Nothing, "Heron at dawn", "Grey Heron", Picture, Picture, "Yes", "Pelecaniformes")
        data.Table1.AddTable1Row(#5/2/2026#, Nothing, Nothing, Nothing, Nothing, "Rain", "Wood", Nothing, Nothing, "Robin singing", "Robin", Nothing, Nothing, "No", "Passeriformes")
        ' Saves both added rows through a new manager, which now uses the new file.
        NewManager().UpdateAll(data)
        Return path
    End Function

    ''' <summary>
    ''' A manager with a new Table1 adapter, so UpdateAll has an adapter to save Table1 rows
    ''' through.
    ''' </summary>
    Friend Function NewManager() As Nature_Diary_DatabaseDataSetTableAdapters.TableAdapterManager
        Dim manager As New Nature_Diary_DatabaseDataSetTableAdapters.TableAdapterManager
        manager.Table1TableAdapter = New Nature_Diary_DatabaseDataSetTableAdapters.Table1TableAdapter
        Return manager
    End Function

    ''' <summary>
    ''' Fills a new table from the file, apart from any data set a test is editing, so the
    ''' assertions see only what was saved.
    ''' </summary>
    Friend Function Read() As Nature_Diary_DatabaseDataSet.Table1DataTable
        Dim table As New Nature_Diary_DatabaseDataSet.Table1DataTable
        Call New Nature_Diary_DatabaseDataSetTableAdapters.Table1TableAdapter().Fill(table)
        Return table
    End Function

    Private Function MakePicture() As Byte()
        ' Width 4 is what ViewTests checks on the picture the day view loads.
        Using bitmap As New Bitmap(4, 4), stream As New MemoryStream
            bitmap.SetPixel(1, 1, Color.Red)
            bitmap.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function
End Module
