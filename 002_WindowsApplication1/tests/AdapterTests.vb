' The table adapters of project_DataDataSet, against the SQL Server stand-in that the README's test command starts.
' Each test works on student numbers of its own.

Public Class studentTableAdapterTests

    ''' <summary>
    ''' xUnit makes a new instance per test, so each test starts with its own adapter.
    ''' </summary>
    Private ReadOnly adapter As New studentTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        adapter.Insert(1001D, "Stored", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim table As New project_DataDataSet.studentDataTable()
        Dim addLocal =
            Sub()
                ' The marker row gets a negative stdno that no insert uses, plus a password.
                Dim local = table.NewstudentRow()
                local.stdno = -1001D
                local.password = "local"
                table.AddstudentRow(local)
            End Sub
        addLocal()

        ' With ClearBeforeFill at its default the marker is gone after Fill.
        adapter.Fill(table)
        Assert.Null(table.FindBystdno(-1001D))
        Assert.Equal("Stored", table.FindBystdno(1001D).fname)

        ' The marker is added again because the first Fill removed it.
        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindBystdno(-1001D))
        Assert.NotNull(adapter.GetData().FindBystdno(1001D))
    End Sub

    <Fact>
    Public Sub InsertStoresValuesAndNulls()
        ' telno has twelve digits, more than an Integer holds, and must read back exactly as a
        ' Decimal; 91.25 is exact in binary, so the Double comparison below holds.
        Assert.Equal(1, adapter.Insert(20261011D, "Ann", "Lee", "secret", 3, 970599123456D, "Nablus", "F", 91.25, "scientific", 2026))
        ' Only stdno and password get values; the other nine columns must read back as NULL.
        Assert.Equal(1, adapter.Insert(20261012D, Nothing, Nothing, "secret", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindBystdno(20261011D)
        Assert.Equal({"Ann", "Lee", "secret", "Nablus", "F", "scientific"}, {full.fname, full.lname, full.password, full.city, full.gender, full.twjehitype})
        Assert.Equal(3, full.majorno)
        Assert.Equal(970599123456D, full.telno)
        Assert.Equal(91.25, full.tawjehiavg)
        Assert.Equal(2026, full.enteryear)
        Dim empty = table.FindBystdno(20261012D)
        Assert.True(empty.IsfnameNull() AndAlso empty.IslnameNull() AndAlso empty.IsmajornoNull() AndAlso empty.IstelnoNull() AndAlso empty.IscityNull() AndAlso
                    empty.IsgenderNull() AndAlso empty.IstawjehiavgNull() AndAlso empty.IstwjehitypeNull() AndAlso empty.IsenteryearNull())
    End Sub

    <Fact>
    Public Sub InsertRefusesAMissingPasswordAndAnExistingKey()
        ' Only password is Nothing, and that alone makes Insert throw ArgumentNullException.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(1013D, "Ann", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        adapter.Insert(1014D, "First", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Reusing stdno 1014 fails in the database with SqlException, leaving fname "First".
        Assert.Throws(Of SqlClient.SqlException)(Function() adapter.Insert(1014D, "Second", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal("First", adapter.GetData().FindBystdno(1014D).fname)
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(1021D, "Ann", Nothing, "pw", 1, 5990D, Nothing, Nothing, 80.5, Nothing, 2025)

        ' Eleven new values then eleven originals; fname, password and city change, and the
        ' Nothing originals match the stored NULLs.
        Assert.Equal(1, adapter.Update(1021D, "Anne", Nothing, "pw2", 1, 5990D, "Gaza", Nothing, 80.5, Nothing, 2025,
                                       1021D, "Ann", Nothing, "pw", 1, 5990D, Nothing, Nothing, 80.5, Nothing, 2025))
        ' The originals still say fname "Ann", so this stale update reports 0 rows.
        Assert.Equal(0, adapter.Update(1021D, "Anna", Nothing, "pw3", 1, 5990D, "Gaza", Nothing, 80.5, Nothing, 2025,
                                       1021D, "Ann", Nothing, "pw", 1, 5990D, Nothing, Nothing, 80.5, Nothing, 2025))
        Dim row = adapter.GetData().FindBystdno(1021D)
        Assert.Equal("Anne", row.fname)
        Assert.Equal("Gaza", row.city)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(1031D, "Omar", "Ali", "pw", 2, Nothing, "Jenin", "M", 70.0, "literary", 2024)

        ' tawjehiavg 71.0 does not match the stored 70.0, so nothing is deleted; the next call
        ' with 70.0 removes the row.
        Assert.Equal(0, adapter.Delete(1031D, "Omar", "Ali", "pw", 2, Nothing, "Jenin", "M", 71.0, "literary", 2024))
        Assert.Equal(1, adapter.Delete(1031D, "Omar", "Ali", "pw", 2, Nothing, "Jenin", "M", 70.0, "literary", 2024))
        Assert.Null(adapter.GetData().FindBystdno(1031D))
    End Sub

    <Fact>
    Public Sub UpdateTableSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(1041D, "Change", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Insert(1042D, "Delete", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim table = adapter.GetData()
        table.FindBystdno(1041D).fname = "Changed"
        table.FindBystdno(1042D).Delete()
        Dim added = table.NewstudentRow()
        added.stdno = 1043D
        added.password = "new"
        added.tawjehiavg = 88.8
        table.AddstudentRow(added)

        ' The changed, deleted and added rows count as three.
        Assert.Equal(3, adapter.Update(table))
        Dim stored = adapter.GetData()
        Assert.Equal("Changed", stored.FindBystdno(1041D).fname)
        Assert.Null(stored.FindBystdno(1042D))
        Assert.Equal(88.8, stored.FindBystdno(1043D).tawjehiavg)

        ' Another writer changes fname after the save made "Changed" the local original.
        adapter.Update(1041D, "Elsewhere", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                       1041D, "Changed", Nothing, "pw", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        table.FindBystdno(1041D).fname = "Mine"
        ' The stale local edit throws DBConcurrencyException and the other writer's value stays.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
        Assert.Equal("Elsewhere", adapter.GetData().FindBystdno(1041D).fname)
    End Sub

End Class

Public Class regcuorsesTableAdapterTests

    Private ReadOnly adapter As New regcuorsesTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        ' Arguments run stdno, cno, mark, semester, years, as the assertions read them back.
        adapter.Insert(2001D, 101, 90.0, "first", 2026D)
        Dim table As New project_DataDataSet.regcuorsesDataTable()
        Dim addLocal =
            Sub()
                Dim local = table.NewregcuorsesRow()
                ' All three key columns are set, since FindBystdnosemesteryears looks rows up by
                ' the full key.
                local.stdno = -2001D
                local.semester = "first"
                local.years = 2026D
                table.AddregcuorsesRow(local)
            End Sub
        addLocal()

        adapter.Fill(table)
        Assert.Null(table.FindBystdnosemesteryears(-2001D, "first", 2026D))
        Assert.Equal(90.0, table.FindBystdnosemesteryears(2001D, "first", 2026D).mark)

        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindBystdnosemesteryears(-2001D, "first", 2026D))
        Assert.NotNull(adapter.GetData().FindBystdnosemesteryears(2001D, "first", 2026D))
    End Sub

    <Fact>
    Public Sub InsertStoresValuesAndNullsUnderTheCompositeKey()
        ' Three rows share stdno 2011 and differ in semester or years, which the three-part key
        ' allows.
        Assert.Equal(1, adapter.Insert(2011D, 101, 77.75, "first", 2026D))
        Assert.Equal(1, adapter.Insert(2011D, Nothing, Nothing, "second", 2026D))
        Assert.Equal(1, adapter.Insert(2011D, 101, 60.0, "first", 2027D))

        Dim table = adapter.GetData()
        Dim full = table.FindBystdnosemesteryears(2011D, "first", 2026D)
        Assert.Equal(101, full.cno)
        Assert.Equal(77.75, full.mark)
        Assert.Equal(60.0, table.FindBystdnosemesteryears(2011D, "first", 2027D).mark)
        Dim empty = table.FindBystdnosemesteryears(2011D, "second", 2026D)
        ' cno and mark may be NULL; only the key columns need values.
        Assert.True(empty.IscnoNull() AndAlso empty.IsmarkNull())
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheMarkOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(2021D, 101, Nothing, "first", 2026D)

        ' The Nothing original for mark matches the stored NULL, so mark becomes 85.5.
        Assert.Equal(1, adapter.Update(2021D, 101, 85.5, "first", 2026D, 2021D, 101, Nothing, "first", 2026D))
        ' mark is now 85.5, so the Nothing original fails and 0 rows change.
        Assert.Equal(0, adapter.Update(2021D, 101, 95.5, "first", 2026D, 2021D, 101, Nothing, "first", 2026D))
        Assert.Equal(85.5, adapter.GetData().FindBystdnosemesteryears(2021D, "first", 2026D).mark)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(2031D, 102, 50.0, "summer", 2026D)

        ' mark 51.0 does not match the stored 50.0, so nothing is deleted.
        Assert.Equal(0, adapter.Delete(2031D, 102, 51.0, "summer", 2026D))
        Assert.Equal(1, adapter.Delete(2031D, 102, 50.0, "summer", 2026D))
        Assert.Null(adapter.GetData().FindBystdnosemesteryears(2031D, "summer", 2026D))
    End Sub

    <Fact>
    Public Sub UpdateDataSetSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(2041D, 101, 40.0, "first", 2026D)
        adapter.Insert(2041D, 102, 45.0, "second", 2026D)
        Dim data As New project_DataDataSet()
        adapter.Fill(data.regcuorses)
        data.regcuorses.FindBystdnosemesteryears(2041D, "first", 2026D).mark = 65.0
        data.regcuorses.FindBystdnosemesteryears(2041D, "second", 2026D).Delete()
        Dim added = data.regcuorses.NewregcuorsesRow()
        added.stdno = 2041D
        added.semester = "summer"
        added.years = 2026D
        added.cno = 103
        data.regcuorses.AddregcuorsesRow(added)

        ' Update on the dataset saves the modified, deleted and added rows of regcuorses, three in
        ' all.
        Assert.Equal(3, adapter.Update(data))
        Dim stored = adapter.GetData()
        Assert.Equal(65.0, stored.FindBystdnosemesteryears(2041D, "first", 2026D).mark)
        Assert.Null(stored.FindBystdnosemesteryears(2041D, "second", 2026D))
        Assert.Equal(103, stored.FindBystdnosemesteryears(2041D, "summer", 2026D).cno)

        ' Another writer changes mark after the save made 65.0 the local original.
        adapter.Update(2041D, 101, 99.0, "first", 2026D, 2041D, 101, 65.0, "first", 2026D)
        data.regcuorses.FindBystdnosemesteryears(2041D, "first", 2026D).mark = 70.0
        ' The local change of the same row is now stale and throws DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(data))
    End Sub

End Class

Public Class acadamic_situationTableAdapterTests

    ''' <summary>
    ''' A fresh adapter per test, as xUnit builds a new instance each time.
    ''' </summary>
    Private ReadOnly adapter As New acadamic_situationTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        ' Arguments run stdno, semester, years, accavg, majoravg, currlevel, siantaficdegree,
        ' adjorning, honores, stdstatus, grade; semester is a number here.
        adapter.Insert(3001D, 1, 2026D, Nothing, 75.0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim table As New project_DataDataSet.acadamic_situationDataTable()
        Dim addLocal =
            Sub()
                Dim local = table.Newacadamic_situationRow()
                local.stdno = -3001D
                local.semester = 1
                local.years = 2026D
                ' The key columns and majoravg are set; every row in these tests gives majoravg a
                ' value.
                local.majoravg = 0
                table.Addacadamic_situationRow(local)
            End Sub
        addLocal()

        adapter.Fill(table)
        Assert.Null(table.FindBystdnosemesteryears(-3001D, 1, 2026D))
        Assert.Equal(75.0, table.FindBystdnosemesteryears(3001D, 1, 2026D).majoravg)

        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindBystdnosemesteryears(-3001D, 1, 2026D))
        Assert.NotNull(adapter.GetData().FindBystdnosemesteryears(3001D, 1, 2026D))
    End Sub

    <Fact>
    Public Sub InsertStoresBitsCharsFloatsAndNulls()
        ' True and False for adjorning and honores read back as Booleans; 81.5 and 84.25 are exact
        ' in binary.
        Assert.Equal(1, adapter.Insert(3011D, 2, 2026D, 81.5, 84.25, 3, "bachelor", True, False, "active", "very good"))
        ' Every column but the key and majoravg is Nothing and must read back as NULL.
        Assert.Equal(1, adapter.Insert(3011D, 1, 2026D, Nothing, 70.0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindBystdnosemesteryears(3011D, 2, 2026D)
        Assert.Equal(81.5, full.accavg)
        Assert.Equal(84.25, full.majoravg)
        Assert.Equal(3, full.currlevel)
        Assert.True(full.adjorning)
        Assert.False(full.honores)
        Assert.Equal({"bachelor", "active", "very good"}, {full.siantaficdegree, full.stdstatus, full.grade})
        Dim empty = table.FindBystdnosemesteryears(3011D, 1, 2026D)
        Assert.True(empty.IsaccavgNull() AndAlso empty.IscurrlevelNull() AndAlso empty.IssiantaficdegreeNull() AndAlso empty.IsadjorningNull() AndAlso
                    empty.IshonoresNull() AndAlso empty.IsstdstatusNull() AndAlso empty.IsgradeNull())
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(3021D, 1, 2026D, 60.0, 65.0, 1, Nothing, False, False, "active", "good")

        ' accavg, currlevel, adjorning and grade change; the Nothing siantaficdegree original
        ' matches the stored NULL.
        Assert.Equal(1, adapter.Update(3021D, 1, 2026D, 70.0, 65.0, 2, Nothing, True, False, "active", "very good",
                                       3021D, 1, 2026D, 60.0, 65.0, 1, Nothing, False, False, "active", "good"))
        ' The originals still hold the values before the first update, so 0 rows change and grade
        ' stays "very good".
        Assert.Equal(0, adapter.Update(3021D, 1, 2026D, 80.0, 65.0, 2, Nothing, True, False, "active", "excellent",
                                       3021D, 1, 2026D, 60.0, 65.0, 1, Nothing, False, False, "active", "good"))
        Dim row = adapter.GetData().FindBystdnosemesteryears(3021D, 1, 2026D)
        Assert.Equal("very good", row.grade)
        Assert.True(row.adjorning)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(3031D, 1, 2026D, Nothing, 55.0, Nothing, Nothing, True, Nothing, Nothing, Nothing)

        ' adjorning False does not match the stored True, so the Boolean column takes part in the
        ' guard.
        Assert.Equal(0, adapter.Delete(3031D, 1, 2026D, Nothing, 55.0, Nothing, Nothing, False, Nothing, Nothing, Nothing))
        Assert.Equal(1, adapter.Delete(3031D, 1, 2026D, Nothing, 55.0, Nothing, Nothing, True, Nothing, Nothing, Nothing))
        Assert.Null(adapter.GetData().FindBystdnosemesteryears(3031D, 1, 2026D))
    End Sub

    <Fact>
    Public Sub UpdateRowsSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(3041D, 1, 2026D, Nothing, 50.0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Insert(3041D, 2, 2026D, Nothing, 52.0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim table = adapter.GetData()
        Dim changed = table.FindBystdnosemesteryears(3041D, 1, 2026D)
        changed.honores = True
        Dim deleted = table.FindBystdnosemesteryears(3041D, 2, 2026D)
        deleted.Delete()
        Dim added = table.Newacadamic_situationRow()
        added.stdno = 3041D
        added.semester = 3
        added.years = 2026D
        added.majoravg = 58.5
        table.Addacadamic_situationRow(added)

        ' One array holds a modified, a deleted and an added row, and each is saved with its own
        ' statement.
        Assert.Equal(3, adapter.Update(New DataRow() {changed, deleted, added}))
        Dim stored = adapter.GetData()
        Assert.True(stored.FindBystdnosemesteryears(3041D, 1, 2026D).honores)
        Assert.Null(stored.FindBystdnosemesteryears(3041D, 2, 2026D))
        Assert.Equal(58.5, stored.FindBystdnosemesteryears(3041D, 3, 2026D).majoravg)

        ' Another writer deletes the row that the save just added, with originals matching its
        ' stored values.
        adapter.Delete(3041D, 3, 2026D, Nothing, 58.5, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        added.grade = "good"
        ' The local edit of that row finds nothing to update and throws DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(New DataRow() {added}))
    End Sub

End Class

Public Class financial_statusTableAdapterTests

    ''' <summary>
    ''' Each test gets its own adapter.
    ''' </summary>
    Private ReadOnly adapter As New financial_statusTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        ' Arguments run stdno, semester, years, balance, credit, debit, assistant; years is an
        ' Integer here, not a Decimal as in regcuorses.
        adapter.Insert(4001D, "first", 2026, 100.0, Nothing, Nothing, Nothing)
        Dim table As New project_DataDataSet.financial_statusDataTable()
        Dim addLocal =
            Sub()
                Dim local = table.Newfinancial_statusRow()
                local.stdno = -4001D
                local.semester = "first"
                local.years = 2026
                table.Addfinancial_statusRow(local)
            End Sub
        addLocal()

        adapter.Fill(table)
        Assert.Null(table.FindBystdnosemesteryears(-4001D, "first", 2026))
        Assert.Equal(100.0, table.FindBystdnosemesteryears(4001D, "first", 2026).balance)

        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindBystdnosemesteryears(-4001D, "first", 2026))
        Assert.NotNull(adapter.GetData().FindBystdnosemesteryears(4001D, "first", 2026))
    End Sub

    <Fact>
    Public Sub InsertStoresFloatsAndNulls()
        ' Each value is a sum of powers of two, so the Double comparison below is exact.
        Assert.Equal(1, adapter.Insert(4011D, "first", 2026, 1250.5, 300.25, 1550.75, 0.125))
        ' All four money columns are Nothing and must read back as NULL.
        Assert.Equal(1, adapter.Insert(4011D, "second", 2026, Nothing, Nothing, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindBystdnosemesteryears(4011D, "first", 2026)
        Assert.Equal({1250.5, 300.25, 1550.75, 0.125}, {full.balance, full.credit, full.debit, full.assistant})
        Dim empty = table.FindBystdnosemesteryears(4011D, "second", 2026)
        Assert.True(empty.IsbalanceNull() AndAlso empty.IscreditNull() AndAlso empty.IsdebitNull() AndAlso empty.IsassistantNull())
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(4021D, "first", 2026, 10.0, Nothing, 10.0, Nothing)

        ' balance goes from 10.0 to 0.0 and credit from NULL to 10.0; the Nothing credit original
        ' matches the stored NULL.
        Assert.Equal(1, adapter.Update(4021D, "first", 2026, 0.0, 10.0, 10.0, Nothing, 4021D, "first", 2026, 10.0, Nothing, 10.0, Nothing))
        ' The credit original is stale, so 0 rows change and credit stays 10.0.
        Assert.Equal(0, adapter.Update(4021D, "first", 2026, 5.0, 5.0, 10.0, Nothing, 4021D, "first", 2026, 10.0, Nothing, 10.0, Nothing))
        Assert.Equal(10.0, adapter.GetData().FindBystdnosemesteryears(4021D, "first", 2026).credit)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(4031D, "first", 2026, 1.5, 2.5, Nothing, Nothing)

        ' A 0.0 debit original does not match a stored NULL, so nothing is deleted.
        Assert.Equal(0, adapter.Delete(4031D, "first", 2026, 1.5, 2.5, 0.0, Nothing))
        ' With Nothing for debit the originals match and the row goes.
        Assert.Equal(1, adapter.Delete(4031D, "first", 2026, 1.5, 2.5, Nothing, Nothing))
        Assert.Null(adapter.GetData().FindBystdnosemesteryears(4031D, "first", 2026))
    End Sub

    <Fact>
    Public Sub UpdateRowSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(4041D, "first", 2026, 10.0, Nothing, Nothing, Nothing)
        adapter.Insert(4041D, "second", 2026, 20.0, Nothing, Nothing, Nothing)
        Dim table = adapter.GetData()
        Dim changed = table.FindBystdnosemesteryears(4041D, "first", 2026)
        changed.balance = 15.0
        Dim deleted = table.FindBystdnosemesteryears(4041D, "second", 2026)
        deleted.Delete()
        Dim added = table.Newfinancial_statusRow()
        added.stdno = 4041D
        added.semester = "summer"
        added.years = 2026
        added.debit = 7.5
        table.Addfinancial_statusRow(added)

        ' Each single-row Update saves one row and returns 1.
        Assert.Equal(1, adapter.Update(changed))
        Assert.Equal(1, adapter.Update(deleted))
        Assert.Equal(1, adapter.Update(added))
        Dim stored = adapter.GetData()
        Assert.Equal(15.0, stored.FindBystdnosemesteryears(4041D, "first", 2026).balance)
        Assert.Null(stored.FindBystdnosemesteryears(4041D, "second", 2026))
        Assert.Equal(7.5, stored.FindBystdnosemesteryears(4041D, "summer", 2026).debit)

        ' Another writer changes balance after the save made 15.0 the local original.
        adapter.Update(4041D, "first", 2026, 99.0, Nothing, Nothing, Nothing, 4041D, "first", 2026, 15.0, Nothing, Nothing, Nothing)
        changed.balance = 16.0
        ' The stale local row throws DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(changed))
    End Sub

End Class

Public Class convervionTableAdapterTests

    ''' <summary>
    ''' Each test gets its own adapter.
    ''' </summary>
    Private ReadOnly adapter As New convervionTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        ' Arguments run stdno, semester, years, newstdno, newmajorno, newcolleno; the key is
        ' newstdno, an Integer.
        adapter.Insert(5001D, "first", 2026D, 5001, 1, Nothing)
        Dim table As New project_DataDataSet.convervionDataTable()
        Dim addLocal =
            Sub()
                Dim local = table.NewconvervionRow()
                ' Only the newstdno key is set on the marker.
                local.newstdno = -5001
                table.AddconvervionRow(local)
            End Sub
        addLocal()

        adapter.Fill(table)
        Assert.Null(table.FindBynewstdno(-5001))
        Assert.Equal(5001D, table.FindBynewstdno(5001).stdno)

        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindBynewstdno(-5001))
        Assert.NotNull(adapter.GetData().FindBynewstdno(5001))
    End Sub

    <Fact>
    Public Sub InsertStoresDecimalsAndNulls()
        Assert.Equal(1, adapter.Insert(20265011D, "second", 2026D, 5011, 4, 2))
        ' Every column but the newstdno key is Nothing, stdno included.
        Assert.Equal(1, adapter.Insert(Nothing, Nothing, Nothing, 5012, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindBynewstdno(5011)
        Assert.Equal(20265011D, full.stdno)
        Assert.Equal("second", full.semester)
        Assert.Equal(2026D, full.years)
        Assert.Equal(4, full.newmajorno)
        Assert.Equal(2, full.newcolleno)
        Dim empty = table.FindBynewstdno(5012)
        Assert.True(empty.IsstdnoNull() AndAlso empty.IssemesterNull() AndAlso empty.IsyearsNull() AndAlso empty.IsnewmajornoNull() AndAlso empty.IsnewcollenoNull())
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(5021D, "first", 2026D, 5021, 1, 1)

        ' Only newmajorno changes, from 1 to 2; the second call's original 1 is stale and changes
        ' 0 rows.
        Assert.Equal(1, adapter.Update(5021D, "first", 2026D, 5021, 2, 1, 5021D, "first", 2026D, 5021, 1, 1))
        Assert.Equal(0, adapter.Update(5021D, "first", 2026D, 5021, 3, 1, 5021D, "first", 2026D, 5021, 1, 1))
        Assert.Equal(2, adapter.GetData().FindBynewstdno(5021).newmajorno)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(Nothing, "first", Nothing, 5031, Nothing, 3)

        ' A 5031 stdno original does not match the stored NULL, so nothing is deleted.
        Assert.Equal(0, adapter.Delete(5031D, "first", Nothing, 5031, Nothing, 3))
        ' Nothing matches the stored NULL, so this call removes the row.
        Assert.Equal(1, adapter.Delete(Nothing, "first", Nothing, 5031, Nothing, 3))
        Assert.Null(adapter.GetData().FindBynewstdno(5031))
    End Sub

    <Fact>
    Public Sub UpdateTableSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(5041D, "first", 2026D, 5041, 1, 1)
        adapter.Insert(5042D, "first", 2026D, 5042, 1, 1)
        Dim table = adapter.GetData()
        table.FindBynewstdno(5041).newmajorno = 9
        table.FindBynewstdno(5042).Delete()
        Dim added = table.NewconvervionRow()
        added.newstdno = 5043
        added.stdno = 5043D
        table.AddconvervionRow(added)

        ' The modified, deleted and added rows count as three.
        Assert.Equal(3, adapter.Update(table))
        Dim stored = adapter.GetData()
        Assert.Equal(9, stored.FindBynewstdno(5041).newmajorno)
        Assert.Null(stored.FindBynewstdno(5042))
        Assert.Equal(5043D, stored.FindBynewstdno(5043).stdno)

        ' Another writer deletes the row that the save added, guarded by its stored values.
        adapter.Delete(5043D, Nothing, Nothing, 5043, Nothing, Nothing)
        table.FindBynewstdno(5043).newcolleno = 1
        ' The local edit of that deleted row finds nothing to update and throws
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
    End Sub

End Class
