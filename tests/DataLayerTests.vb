''' <summary>
''' Checks the register_tbl table adapter and TableAdapterManager against a fresh copy of the
''' database seeded with fixture rows. Each test loads rows by ID number through FillBy3, changes
''' the dataset, then compares it, or what StoredRows reads back from the file, with the expected
''' rows.
''' </summary>
Public Class DataLayerTests
    ''' <summary>
    ''' Fixture rows follow the column order that NewDatabase inserts and StoredRows returns:
    ''' idy_number, full_name, gender, location, reg_date.
    ''' </summary>
    Private ReadOnly Ann As String() = {"AAAA111111", "Ann Lee", "Female", "Nairobi", "2026/12/01 10:00:00"}
    Private ReadOnly Bob As String() = {"BBBB222222", "Bob Kim", "Male", "Mombasa", "2026/12/02 11:00:00"}
    Private ReadOnly Cy As String() = {"CCCC333333", "Cy Ode", "Male", "Kisumu", "2026/12/03 12:00:00"}

    <Fact>
    Public Sub FillBy3EmptiesTheTableFirstOnlyWhenClearBeforeFill()
        NewDatabase(Ann, Bob)
        Dim records As New simulationDataSet()
        Dim adapter As New register_tblTableAdapter()
        Assert.True(adapter.ClearBeforeFill)
        ' A stale local row shows whether FillBy3 empties the table first: with ClearBeforeFill
        ' on, only Bob's row is left afterwards.
        records.register_tbl.Addregister_tblRow("ZZZZ000000", "Old", "Male", "Here", "2026/01/01 00:00:00")

        Assert.Equal(1, adapter.FillBy3(records.register_tbl, "BBBB222222"))
        Assert.Equal({"Bob Kim"}, records.register_tbl.Cast(Of simulationDataSet.register_tblRow)().Select(Function(r) r.full_name))

        ' With clearing off, the second fill appends, so Bob keeps index 0 and Ann follows him.
        adapter.ClearBeforeFill = False
        Assert.Equal(1, adapter.FillBy3(records.register_tbl, "AAAA111111"))
        Assert.Equal({"Bob Kim", "Ann Lee"}, records.register_tbl.Cast(Of simulationDataSet.register_tblRow)().Select(Function(r) r.full_name))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRows()
        Dim file As String = NewDatabase(Ann, Bob)
        Dim records As New simulationDataSet()
        Dim manager As New TableAdapterManager With {.register_tblTableAdapter = New register_tblTableAdapter With {.ClearBeforeFill = False}}
        ' ClearBeforeFill is off, so the two fills accumulate, leaving Ann at index 0 and Bob at
        ' index 1.
        manager.register_tblTableAdapter.FillBy3(records.register_tbl, "AAAA111111")
        manager.register_tblTableAdapter.FillBy3(records.register_tbl, "BBBB222222")
        records.register_tbl(0).location = "Eldoret"
        records.register_tbl(1).Delete()
        records.register_tbl.Addregister_tblRow(Cy(0), Cy(1), Cy(2), Cy(3), Cy(4))

        ' The expected count of 3 is one modified row, one deleted row and one added row.
        Assert.Equal(3, manager.UpdateAll(records))
        Assert.False(records.HasChanges())
        ' Bob is gone, and Cy's new row gets a higher ID than Ann's, so it comes second under
        ' ORDER BY ID.
        Assert.Equal({({"AAAA111111", "Ann Lee", "Female", "Eldoret", "2026/12/01 10:00:00"}), Cy}, StoredRows(file))
    End Sub

    <Fact>
    Public Sub UpdateAllStoresNothingWhenARowFailsAndRestoresTheBackup()
        Dim file As String = NewDatabase(Ann, Bob)
        Dim records As New simulationDataSet()
        Dim manager As New TableAdapterManager With {.register_tblTableAdapter = New register_tblTableAdapter(), .BackupDataSetBeforeUpdate = True}
        manager.register_tblTableAdapter.FillBy3(records.register_tbl, "BBBB222222")
        ' Accepting a changed ID makes the dataset believe row 99 is stored, so the later update
        ' of it matches nothing and raises the concurrency exception.
        records.register_tbl(0).ID = 99
        records.register_tbl.AcceptChanges()
        records.register_tbl(0).location = "Eldoret"
        records.register_tbl.Addregister_tblRow(Cy(0), Cy(1), Cy(2), Cy(3), Cy(4))

        Assert.Throws(Of System.Data.DBConcurrencyException)(Function() manager.UpdateAll(records))
        ' Cy's insert must not reach the file even though it is not the failing row.
        Assert.Equal({Ann, Bob}, StoredRows(file))
        ' Cy's row must still be pending as an addition after the failure.
        Assert.Equal(1, records.register_tbl.GetChanges(System.Data.DataRowState.Added).Rows.Count)
    End Sub
End Class
