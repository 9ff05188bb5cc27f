' DatabaseDataSet in memory: no database needed.

Public Class DatabaseDataSetTests

    ''' <summary>
    ''' Each test gets a new instance and so starts with an empty DatabaseDataSet.
    ''' </summary>
    Private ReadOnly data As New DatabaseDataSet()

    Private Function AddAdvertisment(id As Integer) As DatabaseDataSet.advertismentRow
        ' The binary If reuses source 1 when it exists and adds it otherwise, so every
        ' advertisement shares one parent row; the typed Add takes that row and copies its key
        ' into source_id.
        Dim source = If(data.source.FindBysource_id(1), data.source.AddsourceRow(1, "newspaper"))
        Return data.advertisment.AddadvertismentRow(id, New Date(2026, 5, 1), 10, "sale " & id, source, 1, 0)
    End Function

    <Fact>
    Public Sub RowsAreAddedFoundAndRemovedTyped()
        Dim added = AddAdvertisment(7)
        Dim made = data.devices.NewdevicesRow()
        made.id = 8
        made.xml_id = "phone"
        data.devices.AdddevicesRow(made)

        Assert.Same(added, data.advertisment.FindByadv_id(7))
        Assert.Equal("sale 7", added.subject)
        Assert.Equal(New Date(2026, 5, 1), added.create_date)
        Assert.Equal(1, added.source_id)
        Assert.Same(made, data.devices.FindByid(8))
        Assert.Equal(1, data.devices.Count)

        ' RemoveadvertismentRow takes the row out of the table at once, so lookup and Count no
        ' longer see it.
        data.advertisment.RemoveadvertismentRow(added)
        Assert.Null(data.advertisment.FindByadv_id(7))
        Assert.Equal(0, data.advertisment.Count)
    End Sub

    <Fact>
    Public Sub NullColumnsAreReportedSetAndRefusedOnRead()
        Dim row = data.devices.AdddevicesRow(1, "phone", "agent", "generic", 3)
        Assert.False(row.Isuser_agentNull())

        row.Setuser_agentNull()
        Assert.True(row.Isuser_agentNull())
        ' Reading a null column through the typed property throws StrongTypingException, so
        ' callers check Is...Null first.
        Assert.Throws(Of StrongTypingException)(Function() row.user_agent)
        ' The null-check rule holds for non-string columns too, and the fallback value set earlier
        ' is untouched by these changes.
        row.Setactual_device_rootNull()
        Assert.Throws(Of StrongTypingException)(Function() row.actual_device_root)
        Assert.Equal("generic", row.fallback)
    End Sub

    <Fact>
    Public Sub ADuplicateKeyIsRefused()
        data.devices.AdddevicesRow(1, "phone", Nothing, Nothing, 0)
        ' A second row with an existing primary key is refused in memory with ConstraintException.
        Assert.Throws(Of ConstraintException)(Function() data.devices.AdddevicesRow(1, "tablet", Nothing, Nothing, 0))
        Dim group = data.user_group.Adduser_groupRow(1, "staff")
        data.users.AddusersRow("ann", "pw", "Ann", "1", "a@b", group, 1, "q", "a", 1)
        ' The second row repeats "ann" with another password and is still refused.
        Assert.Throws(Of ConstraintException)(Function() data.users.AddusersRow("ann", "other", "Ann", "1", "a@b", group, 1, "q", "a", 1))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim seen As New List(Of String)
        ' Changing handlers run before and Changed handlers after the row is altered, each with
        ' the typed row and the action.
        AddHandler data.advertisment.advertismentRowChanging, Sub(sender, e) seen.Add("changing " & e.Action.ToString() & " " & e.Row.adv_id)
        AddHandler data.advertisment.advertismentRowChanged, Sub(sender, e) seen.Add("changed " & e.Action.ToString() & " " & e.Row.adv_id)
        AddHandler data.advertisment.advertismentRowDeleting, Sub(sender, e) seen.Add("deleting " & e.Row.adv_id)
        ' This handler records only the action, since a deleted row's values can no longer be read
        ' as current values.
        AddHandler data.advertisment.advertismentRowDeleted, Sub(sender, e) seen.Add("deleted " & e.Action.ToString())

        Dim row = AddAdvertisment(3)
        row.subject = "new subject"
        row.Delete()

        Assert.Equal({"changing Add 3", "changed Add 3", "changing Change 3", "changed Change 3", "deleting 3", "deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub RelationsLeadFromParentToChildrenAndBack()
        Dim first = AddAdvertisment(1)
        Dim second = AddAdvertisment(2)
        Dim picture = data.adv_contant.Addadv_contantRow(10, 1, first, "a.png", "text", "image")
        Dim sound = data.adv_contant.Addadv_contantRow(11, 2, first, "a.wav", Nothing, "sound")
        Dim device = data.devices.AdddevicesRow(5, "phone", Nothing, Nothing, 0)
        Dim capability = data.capabilities.AddcapabilitiesRow(20, device, "colors", "256")
        ' Source 1 exists here because AddAdvertisment created it.
        Dim college = data.college.AddcollegeRow(30, "science", data.source.FindBysource_id(1))
        Dim dept = data.dept.AdddeptRow(40, "physics", college)
        Dim group = data.user_group.Adduser_groupRow(50, "staff")
        Dim user = data.users.AddusersRow("ann", "pw", "Ann", "1", "a@b", group, 1, "q", "a", 1)

        ' Child rows come back in the order they were added.
        Assert.Equal({picture, sound}, first.Getadv_contantRows())
        Assert.Same(first, picture.advertismentRow)
        Assert.Equal(1, picture.adv_id)
        Assert.Equal({first, second}, data.source.FindBysource_id(1).GetadvertismentRows())
        Assert.Same(device, capability.devicesRow)
        Assert.Equal({capability}, device.GetcapabilitiesRows())
        Assert.Equal({college}, data.source.FindBysource_id(1).GetcollegeRows())
        Assert.Same(college, dept.collegeRow)
        Assert.Equal({dept}, college.GetdeptRows())
        Assert.Same(group, user.user_groupRow)
        Assert.Equal({user}, group.GetusersRows())

        ' Setting the parent row rewrites the child's adv_id and moves it to the other parent's
        ' children.
        sound.advertismentRow = second
        Assert.Equal(2, sound.adv_id)
        Assert.Equal({sound}, second.Getadv_contantRows())
        ' Six relations, one for each parent-child pair tested above.
        Assert.Equal(6, data.Relations.Count)
    End Sub

    <Fact>
    Public Sub CopyAndCloneKeepTheTypedTables()
        AddAdvertisment(1)

        Dim copy = Assert.IsType(Of DatabaseDataSet)(data.Copy())
        Assert.Equal("sale 1", copy.advertisment.FindByadv_id(1).subject)
        ' Nine tables: the nine typed tables used in these tests.
        Assert.Equal(9, copy.Tables.Count)
        ' Clone copies the schema without rows, relations included.
        Dim clone = Assert.IsType(Of DatabaseDataSet)(data.Clone())
        Assert.Equal(0, clone.advertisment.Count)
        Assert.Equal(6, clone.Relations.Count)
        Assert.IsType(Of DatabaseDataSet.adv_contantDataTable)(data.adv_contant.Clone())
    End Sub

    <Fact>
    Public Sub XmlRoundTripsGiveBackTypedRows()
        Dim row = AddAdvertisment(1)
        data.adv_contant.Addadv_contantRow(10, 1, row, "a.png", "text", "image")
        data.AcceptChanges()

        Dim written As New StringWriter()
        ' WriteSchema writes the schema ahead of the data.
        data.WriteXml(written, XmlWriteMode.WriteSchema)
        Dim read As New DatabaseDataSet()
        read.ReadXml(New StringReader(written.ToString()))
        Assert.Equal("sale 1", read.advertisment.FindByadv_id(1).subject)
        Assert.Equal("image", read.advertisment.FindByadv_id(1).Getadv_contantRows()(0).type_name)
        Assert.Contains("<subject>sale 1</subject>", data.GetXml())

        ' XmlSerializer is a separate path from WriteXml and must also give back typed rows.
        Dim serializer As New XmlSerializer(GetType(DatabaseDataSet))
        Dim serialized As New StringWriter()
        serializer.Serialize(serialized, data)
        Dim back = CType(serializer.Deserialize(New StringReader(serialized.ToString())), DatabaseDataSet)
        Assert.Equal("text", back.adv_contant.FindBycounter(10).text)
        ' The relation is rebuilt after deserializing, so the child's parent is the very row the
        ' table lookup returns.
        Assert.Same(back.advertisment.FindByadv_id(1), back.adv_contant.FindBycounter(10).advertismentRow)
    End Sub

End Class
