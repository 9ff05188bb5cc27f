' The table adapters of DatabaseDataSet, against the SQL Server stand-in that the README's test command starts.
' Each test works on keys of its own.

Public Class advertismentTableAdapterTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own adapter
    ''' and ClearBeforeFill starts at its default.
    ''' </summary>
    Private ReadOnly adapter As New advertismentTableAdapter()
    ''' <summary>
    ''' The assertions compare this value exactly, so the stored column has to keep it to the
    ''' second.
    ''' </summary>
    Private ReadOnly day As New Date(2026, 3, 4, 5, 6, 7)

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        adapter.Insert(1001, Nothing, Nothing, "stored", 1, Nothing, Nothing)
        Dim table As New DatabaseDataSet.advertismentDataTable()
        ' The marker row has a negative key that no insert here uses, so its presence after Fill
        ' tells whether Fill cleared the table.
        Dim addLocal =
            Sub()
                Dim local = table.NewadvertismentRow()
                local.adv_id = -1001
                local.source_id = 1
                table.AddadvertismentRow(local)
            End Sub
        addLocal()

        ' Fill returns how many rows it loaded; the test asks only for at least one because rows
        ' of the other tests share the table.
        Assert.True(adapter.Fill(table) >= 1)
        Assert.Null(table.FindByadv_id(-1001))
        Assert.Equal("stored", table.FindByadv_id(1001).subject)

        ' The first Fill removed the marker, so it is added again before checking the other
        ' setting.
        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindByadv_id(-1001))
        Assert.NotNull(adapter.GetData().FindByadv_id(1001))
    End Sub

    <Fact>
    Public Sub InsertStoresValuesAndNulls()
        Assert.Equal(1, adapter.Insert(1011, day, 30, "spring sale", 2, 1, 4))
        ' Only adv_id and source_id are given, so the other five columns must come back as NULL.
        Assert.Equal(1, adapter.Insert(1012, Nothing, Nothing, Nothing, 2, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindByadv_id(1011)
        Assert.Equal(day, full.create_date)
        Assert.Equal(30, full.no_day)
        Assert.Equal("spring sale", full.subject)
        Assert.Equal(2, full.source_id)
        Assert.Equal(1, full.visible)
        Assert.Equal(4, full.type)
        Dim empty = table.FindByadv_id(1012)
        Assert.True(empty.Iscreate_dateNull() AndAlso empty.Isno_dayNull() AndAlso empty.IssubjectNull() AndAlso empty.IsvisibleNull() AndAlso empty.IstypeNull())
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(1021, Nothing, 7, "old", 2, Nothing, 1)

        ' Seven new values, then seven originals; the Nothing originals have to match the NULLs
        ' stored by the insert for this to report one row.
        Assert.Equal(1, adapter.Update(1021, day, 8, "new", 2, 1, 1, 1021, Nothing, 7, "old", 2, Nothing, 1))
        ' The originals are now stale because subject is "new", and the by-value Update reports
        ' that as 0 rows rather than throwing.
        Assert.Equal(0, adapter.Update(1021, day, 9, "newer", 2, 1, 1, 1021, Nothing, 7, "old", 2, Nothing, 1))

        Dim row = adapter.GetData().FindByadv_id(1021)
        Assert.Equal("new", row.subject)
        Assert.Equal(day, row.create_date)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(1031, day, 5, "gone", 3, 0, Nothing)

        ' no_day 6 does not match the stored 5, so nothing is deleted.
        Assert.Equal(0, adapter.Delete(1031, day, 6, "gone", 3, 0, Nothing))
        Assert.NotNull(adapter.GetData().FindByadv_id(1031))
        Assert.Equal(1, adapter.Delete(1031, day, 5, "gone", 3, 0, Nothing))
        Assert.Null(adapter.GetData().FindByadv_id(1031))
    End Sub

    <Fact>
    Public Sub UpdateTableSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(1041, Nothing, Nothing, "change me", 2, Nothing, Nothing)
        adapter.Insert(1042, Nothing, Nothing, "delete me", 2, Nothing, Nothing)
        Dim table = adapter.GetData()
        table.FindByadv_id(1041).subject = "changed"
        table.FindByadv_id(1042).Delete()
        Dim added = table.NewadvertismentRow()
        added.adv_id = 1043
        added.source_id = 2
        added.create_date = day
        table.AddadvertismentRow(added)

        ' One changed, one deleted and one added row give three affected rows in a single call.
        Assert.Equal(3, adapter.Update(table))
        Dim stored = adapter.GetData()
        Assert.Equal("changed", stored.FindByadv_id(1041).subject)
        Assert.Null(stored.FindByadv_id(1042))
        Assert.Equal(day, stored.FindByadv_id(1043).create_date)

        ' Another writer changes the row behind the table's back; after the successful save the
        ' table holds "changed" as that row's original.
        adapter.Update(1041, Nothing, Nothing, "elsewhere", 2, Nothing, Nothing, 1041, Nothing, Nothing, "changed", 2, Nothing, Nothing)
        table.FindByadv_id(1041).subject = "mine"
        ' The stale original makes the save throw DBConcurrencyException, and the stored subject
        ' stays as the other writer left it.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
        Assert.Equal("elsewhere", adapter.GetData().FindByadv_id(1041).subject)
    End Sub

End Class

Public Class adv_contantTableAdapterTests

    Private ReadOnly adapter As New adv_contantTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        ' Arguments run counter, type, adv_id, path, text, type_name, as the assertions below read
        ' them back.
        adapter.Insert(2001, 1, 1001, "a.png", "stored", "image")
        Dim table As New DatabaseDataSet.adv_contantDataTable()
        Dim addLocal =
            Sub()
                Dim local = table.Newadv_contantRow()
                local.counter = -2001
                table.Addadv_contantRow(local)
            End Sub
        addLocal()

        adapter.Fill(table)
        Assert.Null(table.FindBycounter(-2001))
        Assert.Equal("stored", table.FindBycounter(2001).text)

        addLocal()
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindBycounter(-2001))
        Assert.NotNull(adapter.GetData().FindBycounter(2001))
    End Sub

    <Fact>
    Public Sub InsertStoresLongTextsAndNulls()
        ' 400 copies of a 19-character string give 7600 characters, over the 4000 checked below,
        ' with non-ASCII letters in each copy.
        Dim longText = String.Concat(Enumerable.Repeat("Ünïcode and ascii, ", 400))
        Assert.Equal(1, adapter.Insert(2011, 2, 1011, "videos/clip.mp4", longText, "video"))
        ' Every column but counter is Nothing and must read back as NULL.
        Assert.Equal(1, adapter.Insert(2012, Nothing, Nothing, Nothing, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindBycounter(2011)
        Assert.True(longText.Length > 4000)
        Assert.Equal(longText, full.text)
        Assert.Equal("videos/clip.mp4", full.path)
        Assert.Equal(2, full.type)
        Assert.Equal(1011, full.adv_id)
        Assert.Equal("video", full.type_name)
        Dim empty = table.FindBycounter(2012)
        Assert.True(empty.IstypeNull() AndAlso empty.Isadv_idNull() AndAlso empty.IspathNull() AndAlso empty.IstextNull() AndAlso empty.Istype_nameNull())
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(2021, 1, Nothing, "p", "t", Nothing)

        ' Six new values but only four originals: counter, type, adv_id and type_name; path and
        ' text have no original argument.
        Assert.Equal(1, adapter.Update(2021, 1, 1021, "p2", "t2", "image", 2021, 1, Nothing, Nothing))
        ' adv_id is now 1021, so the Nothing original no longer matches and 0 rows change.
        Assert.Equal(0, adapter.Update(2021, 1, 1021, "p3", "t3", "image", 2021, 1, Nothing, Nothing))
        Assert.Equal("t2", adapter.GetData().FindBycounter(2021).text)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(2031, 3, 1031, "p", "t", "sound")

        ' The stored type_name is "sound", so the guard against "image" deletes nothing.
        Assert.Equal(0, adapter.Delete(2031, 3, 1031, "image"))
        Assert.Equal(1, adapter.Delete(2031, 3, 1031, "sound"))
        Assert.Null(adapter.GetData().FindBycounter(2031))
    End Sub

    <Fact>
    Public Sub UpdateDataSetSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(2041, 1, Nothing, Nothing, "change me", Nothing)
        adapter.Insert(2042, 1, Nothing, Nothing, "delete me", Nothing)
        Dim data As New DatabaseDataSet()
        adapter.Fill(data.adv_contant)
        data.adv_contant.FindBycounter(2041).text = "changed"
        data.adv_contant.FindBycounter(2042).Delete()
        Dim added = data.adv_contant.Newadv_contantRow()
        added.counter = 2043
        added.text = "added"
        data.adv_contant.Addadv_contantRow(added)

        ' Update on the whole DatabaseDataSet saves the pending rows of adv_contant, three here.
        Assert.Equal(3, adapter.Update(data))
        Dim stored = adapter.GetData()
        Assert.Equal("changed", stored.FindBycounter(2041).text)
        Assert.Null(stored.FindBycounter(2042))
        Assert.Equal("added", stored.FindBycounter(2043).text)

        ' Another writer changes row 2043, whose originals all match the row just saved with only
        ' counter and text set.
        adapter.Update(2043, 5, Nothing, Nothing, "elsewhere", Nothing, 2043, Nothing, Nothing, Nothing)
        data.adv_contant.FindBycounter(2043).Delete()
        ' Deleting the now stale row throws DBConcurrencyException and the row stays in the
        ' database.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(data))
        Assert.NotNull(adapter.GetData().FindBycounter(2043))
    End Sub

End Class

Public Class devicesTableAdapterTests

    Private ReadOnly adapter As New devicesTableAdapter()

    <Fact>
    Public Sub FillClearsTheTableFirstUnlessClearBeforeFillIsOff()
        adapter.Insert(3001, "stored", Nothing, Nothing, Nothing)
        Dim table As New DatabaseDataSet.devicesDataTable()
        ' AdddevicesRow takes id, xml_id, user_agent, fallback and actual_device_root in one call.
        table.AdddevicesRow(-3001, "local", Nothing, Nothing, 0)

        adapter.Fill(table)
        Assert.Null(table.FindByid(-3001))
        Assert.Equal("stored", table.FindByid(3001).xml_id)

        table.AdddevicesRow(-3001, "local", Nothing, Nothing, 0)
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(table.FindByid(-3001))
        Assert.NotNull(adapter.GetData().FindByid(3001))
    End Sub

    <Fact>
    Public Sub InsertStoresValuesAndNulls()
        Assert.Equal(1, adapter.Insert(3011, "generic_phone", "Mozilla/5.0 (Phone)", "generic", 1))
        Assert.Equal(1, adapter.Insert(3012, "bare", Nothing, Nothing, Nothing))

        Dim table = adapter.GetData()
        Dim full = table.FindByid(3011)
        Assert.Equal("generic_phone", full.xml_id)
        Assert.Equal("Mozilla/5.0 (Phone)", full.user_agent)
        Assert.Equal("generic", full.fallback)
        Assert.Equal(1, full.actual_device_root)
        Dim empty = table.FindByid(3012)
        Assert.True(empty.Isuser_agentNull() AndAlso empty.IsfallbackNull() AndAlso empty.Isactual_device_rootNull())
    End Sub

    <Fact>
    Public Sub InsertRefusesAMissingXmlIdAndAnExistingKey()
        ' The adapter is expected to refuse a Nothing xml_id with ArgumentNullException, while the
        ' other three nullable arguments take Nothing.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(3013, Nothing, "agent", Nothing, Nothing))
        adapter.Insert(3014, "first", Nothing, Nothing, Nothing)
        ' A second insert under an existing id fails in the database with SqlException, and the
        ' first row stays unchanged.
        Assert.Throws(Of SqlClient.SqlException)(Function() adapter.Insert(3014, "second", Nothing, Nothing, Nothing))
        Assert.Equal("first", adapter.GetData().FindByid(3014).xml_id)
    End Sub

    <Fact>
    Public Sub UpdateByValuesChangesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(3021, "x", "agent", Nothing, 0)

        ' Five new values then five originals; the Nothing fallback original matches the stored
        ' NULL.
        Assert.Equal(1, adapter.Update(3021, "x", "agent 2", "fallback", 1, 3021, "x", "agent", Nothing, 0))
        Assert.Equal(0, adapter.Update(3021, "x", "agent 3", "fallback", 1, 3021, "x", "agent", Nothing, 0))
        Assert.Equal("agent 2", adapter.GetData().FindByid(3021).user_agent)
    End Sub

    <Fact>
    Public Sub DeleteByValuesRemovesTheRowOnlyWhileItsOriginalValuesMatch()
        adapter.Insert(3031, "x", Nothing, "f", Nothing)

        ' fallback "g" does not match the stored "f", so nothing is deleted.
        Assert.Equal(0, adapter.Delete(3031, "x", Nothing, "g", Nothing))
        Assert.Equal(1, adapter.Delete(3031, "x", Nothing, "f", Nothing))
        Assert.Null(adapter.GetData().FindByid(3031))
    End Sub

    <Fact>
    Public Sub UpdateRowsSavesAddedChangedAndDeletedRowsAndRefusesAStaleRow()
        adapter.Insert(3041, "change me", Nothing, Nothing, Nothing)
        adapter.Insert(3042, "delete me", Nothing, Nothing, Nothing)
        Dim table = adapter.GetData()
        Dim changed = table.FindByid(3041)
        changed.xml_id = "changed"
        Dim deleted = table.FindByid(3042)
        deleted.Delete()
        Dim added = table.AdddevicesRow(3043, "added", Nothing, Nothing, 2)

        ' Update on one row saves just that row; the array overload below saves the deleted and
        ' the added row together.
        Assert.Equal(1, adapter.Update(changed))
        Assert.Equal(2, adapter.Update(New DataRow() {deleted, added}))
        Dim stored = adapter.GetData()
        Assert.Equal("changed", stored.FindByid(3041).xml_id)
        Assert.Null(stored.FindByid(3042))
        Assert.Equal(2, stored.FindByid(3043).actual_device_root)

        ' Another writer renames the added row, whose original after the save is "added", so the
        ' local edit below is stale.
        adapter.Update(3043, "elsewhere", Nothing, Nothing, 2, 3043, "added", Nothing, Nothing, 2)
        added.user_agent = "mine"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(added))
    End Sub

End Class
