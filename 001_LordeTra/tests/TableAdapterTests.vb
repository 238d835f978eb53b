''' <summary>
''' The table adapters' named queries against a database made from App_Data\LordeTra.sql in a
''' temporary folder (|DataDirectory|).
''' </summary>
<Collection("Database")>
Public Class TableAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder, so the database made in the constructor starts empty for
    ''' every test.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "LordeTraTests" & Guid.NewGuid().ToString("N"))
    Private ReadOnly ds As New LordeTraDataSet

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' DataDirectory is set before the database is created, so the connection's |DataDirectory|
        ' resolves here; the first test finds App_Data\LordeTra.sdf inside this folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        DatabaseSetup.CreateDatabaseIfMissing()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Cleared before the folder goes, so nothing later resolves |DataDirectory| to a deleted
        ' path.
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(folder, True)
    End Sub

    Private Sub AddEvent(empID As Integer, eventDate As Date, autoDelete As Boolean)
        ds.Events.AddEventsRow(empID, eventDate, "event", autoDelete)
    End Sub

    <Fact>
    Public Sub EmployeesAreStoredUnderANewRecIDThatIsNotCopiedBack()
        Assert.True(File.Exists(Path.Combine(folder, "App_Data", "LordeTra.sdf")))
        Dim adapter As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
        Dim row = ds.Employees.NewEmployeesRow()
        row.FormattedName = "John Q Public"
        row.Status = "Active"
        row.Rate = 12.75D
        ds.Employees.AddEmployeesRow(row)
        adapter.Update(ds.Employees)
        ' Update does not copy the stored key back, so the row keeps -1, its key in the dataset;
        ' only a Fill brings the real RecID.
        Assert.Equal(-1, row.RecID)

        adapter.Fill(ds.Employees)
        Dim stored = ds.Employees(0)
        Assert.True(stored.RecID > 0)
        Assert.Equal(12.75D, stored.Rate)
        Assert.Equal("John Q Public", adapter.GetEmpName(stored.RecID))
        ' GetEmpName gives Nothing for a RecID that has no row.
        Assert.Null(adapter.GetEmpName(stored.RecID + 1))

        ' A second start finds the database there and leaves it as it is.
        DatabaseSetup.CreateDatabaseIfMissing()
        stored.Status = "Inactive"
        adapter.Update(ds.Employees)
        adapter.Fill(ds.Employees)
        Assert.Equal("Inactive", ds.Employees(0).Status)
        ds.Employees(0).Delete()
        adapter.Update(ds.Employees)
        adapter.Fill(ds.Employees)
        Assert.Equal(0, ds.Employees.Count)
    End Sub

    <Fact>
    Public Sub WagesYearsAreDistinctAndSortedAndFollowTheEmployee()
        Dim adapter As New LordeTraDataSetTableAdapters.WagesTableAdapter
        ' Employee 1 gets 2024 twice and 2023 once, and employee 2 gets 2024; FillYears must give
        ' {2023, 2024}.
        For Each w In {(1, 2024S), (1, 2023S), (1, 2024S), (2, 2024S)}
            Dim row = ds.Wages.NewWagesRow()
            row.EmpID = w.Item1
            row.CurYear = w.Item2
            row.CheckDate = New Date(w.Item2, 3, 15)
            row.Gross = 1234.56D
            ds.Wages.AddWagesRow(row)
        Next
        adapter.Update(ds.Wages)

        adapter.FillYears(ds.Wages)
        Assert.Equal({2023S, 2024S}, ds.Wages.Select(Function(r) r.CurYear).ToArray())

        ' RestoreEmpID takes the new ID first: employee 1's three rows become 7. After employee
        ' 2's row is deleted, 3 rows remain, all with 7.
        adapter.RestoreEmpID(7, 1)
        adapter.DeleteEmpWages(2)
        adapter.Fill(ds.Wages)
        Assert.Equal(3, ds.Wages.Count)
        Assert.All(ds.Wages, Sub(r) Assert.Equal(7, r.EmpID))
        Assert.Equal(1234.56D, ds.Wages(0).Gross)
        Assert.Equal(New Date(2024, 3, 15), ds.Wages(0).CheckDate)
    End Sub

    <Fact>
    Public Sub EventsAreDeletedByDateEmployeeAndAutoDelete()
        Dim adapter As New LordeTraDataSetTableAdapters.EventsTableAdapter
        Dim today = Date.Today
        ' Trace: AutoDelete(today) removes days -2 (employee 1) and -1 (employee 2), which makes
        ' 2. Employee 1's past delete then takes day -1, which makes 1. Its coming delete takes
        ' today and +1, which makes 2.
        AddEvent(1, today.AddDays(-2), True)
        AddEvent(1, today.AddDays(-1), False)
        AddEvent(1, today, False)
        AddEvent(1, today.AddDays(1), True)
        AddEvent(2, today.AddDays(-1), True)
        AddEvent(3, today, False)
        AddEvent(5, today.AddDays(3), False)
        adapter.Update(ds.Events)
        adapter.Fill(ds.Events)
        Dim ids = ds.Events.Select(Function(r) r.RecID).ToArray()
        ' ids(5) is employee 3's event, the sixth one added.
        Assert.Equal(3, adapter.GetEmpID(ids(5)))
        ' GetEmpID has no value for a RecID with no row.
        Assert.False(adapter.GetEmpID(ids.Max() + 1).HasValue)

        ' Past events marked AutoDelete go, of every employee; the coming one stays.
        Assert.Equal(2, adapter.AutoDelete(today))
        Assert.Equal(1, adapter.DeleteEmpPastEvents(1, today))
        ' "Coming" takes today's event too.
        Assert.Equal(2, adapter.DeleteEmpComingEvents(1, today))
        adapter.RestoreEmpID(4, 3)
        Assert.Equal(4, adapter.GetEmpID(ids(5)))
        Assert.Equal(1, adapter.DeleteEmpEvents(4))
        Assert.Equal(1, adapter.DeleteEvent(ids(6)))

        ' The main screen disposes its adapter on restore and goes on using it.
        adapter.Dispose()
        ' Fill still works after Dispose and shows every event gone.
        adapter.Fill(ds.Events)
        Assert.Equal(0, ds.Events.Count)
    End Sub

End Class
