Imports Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters

' Forms and the database are shared: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DataLayerTests

    Public Sub New()
        ' Loads the program's connection string into My.Settings before any adapter runs.
        ProgramSettings.Load()
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenClearBeforeFillIsTrue()
        Dim dataSet As New CottagesDataSet()
        Dim adapter As New RoomsTableAdapter()
        ' Fill must remove this added row, leaving only the three rooms read from the database.
        dataSet.Rooms.Rows.Add("Extra", "T", False, False, False)
        Assert.Equal(3, adapter.Fill(dataSet.Rooms))
        Assert.Equal({"Bayview", "Garden", "Loft"}, dataSet.Rooms.Select().Select(Function(row) row("Room")))

        adapter.ClearBeforeFill = False
        dataSet.Rooms.Rows.Add("Extra", "T", False, False, False)
        Assert.Equal(3, adapter.Fill(dataSet.Rooms))
        ' 3 rows from the first fill, plus the added row, plus 3 appended rows, gives 7.
        Assert.Equal(7, dataSet.Rooms.Rows.Count)
    End Sub

    <Fact>
    Public Sub GuestsFilledBeforeRoomsAreEachRoomsGuests()
        Dim dataSet As New CottagesDataSet()
        Assert.Equal(3, New GuestsTableAdapter().Fill(dataSet.Guests))
        ' Filling Rooms after Guests still links the rows, because the relation has no constraint
        ' and GetChildRows matches Room values when it is called.
        Call New RoomsTableAdapter().Fill(dataSet.Rooms)
        ' Takes a Rooms row index and returns the last names of the guests whose Room matches that
        ' row.
        Dim guestsOf = Function(room As Integer) dataSet.Rooms.Rows(room).GetChildRows("Guests_FK00").Select(Function(guest) guest("Last Name"))
        Assert.Equal({"Alvarez", "Brown"}, guestsOf(0))
        Assert.Equal({"Chen"}, guestsOf(1))
        Assert.Empty(guestsOf(2))
        Assert.Equal(True, dataSet.Rooms.Rows(0)("Private Access"))
    End Sub
End Class
