' Part 001's example: advertisements through advertismentTableAdapter, then one content row and one device.
' Needs the SQL Server stand-in running (see README). The first argument is the first advertisement's key (default 1),
' so that the example can run again on the same data with other keys.
Module Example

    Sub Main(args As String())
        ' Only the first argument is read, and Integer.Parse throws on text that is not a whole
        ' number; the example then works on the keys first and first + 1.
        Dim first = If(args.Length > 0, Integer.Parse(args(0)), 1)
        Dim adapter As New advertismentTableAdapter()
        Dim data As New DatabaseDataSet()

        ' Each Fill reloads the table from the database, so each Show prints what is stored rather
        ' than local edits.
        adapter.Fill(data.advertisment)
        Show("loaded", data.advertisment)

        adapter.Insert(first, New Date(2026, 12, 1), 30, "winter sale", 1, 1, 0)
        ' Nothing stores NULL in each nullable column; only adv_id and source_id get values here,
        ' and Show prints the rest as NULL.
        adapter.Insert(first + 1, Nothing, Nothing, "new shop", 2, Nothing, Nothing)
        adapter.Fill(data.advertisment)
        Show("added two", data.advertisment)

        ' The first seven arguments are the new values and the last seven the row as inserted; the
        ' change lands only while the stored row still equals those originals.
        adapter.Update(first, New Date(2026, 12, 1), 45, "winter sale, longer", 1, 1, 0,
                       first, New Date(2026, 12, 1), 30, "winter sale", 1, 1, 0)
        adapter.Fill(data.advertisment)
        Show("changed the first, guarded by its original values", data.advertisment)

        ' FindByadv_id returns Nothing if the row is absent, and the assignments below would then
        ' throw NullReferenceException.
        Dim second = data.advertisment.FindByadv_id(first + 1)
        second.visible = 1
        second.no_day = 7
        ' Saves the pending edit of the second row, guarded by the values it had when last loaded.
        adapter.Update(data.advertisment)
        Show("edited the second and saved the table", data.advertisment)

        ' The originals must equal the stored row after that save: visible 1 and no_day 7 from the
        ' edit, the other values as inserted.
        adapter.Delete(first + 1, Nothing, 7, "new shop", 2, 1, Nothing)
        adapter.Fill(data.advertisment)
        Show("deleted the second", data.advertisment)

        Dim contents As New adv_contantTableAdapter()
        ' The third argument ties the content to advertisement first, which is how
        ' Getadv_contantRows finds it once both tables sit in the same DatabaseDataSet.
        contents.Insert(first, 1, first, "images/winter.png", "Everything half price", "image")
        contents.Fill(data.adv_contant)
        For Each content In data.advertisment.FindByadv_id(first).Getadv_contantRows()
            Console.WriteLine("content {0} of advertisement {1}: {2} ({3})", content.counter, content.advertismentRow.adv_id, content.text, content.type_name)
        Next

        Dim devices As New devicesTableAdapter()
        devices.Insert(first, "generic_phone", "Mozilla/5.0 (Phone)", Nothing, 1)
        devices.Fill(data.devices)
        Dim device = data.devices.FindByid(first)
        Console.WriteLine("device {0}: {1}, {2}, fallback {3}", device.id, device.xml_id, device.user_agent, If(device.IsfallbackNull(), "none", device.fallback))
    End Sub

    ''' <summary>
    ''' Nullable columns are checked first because reading a null through the typed property throws
    ''' StrongTypingException.
    ''' </summary>
    Private Sub Show(title As String, table As DatabaseDataSet.advertismentDataTable)
        Console.WriteLine("-- " & title & ": " & table.Count & " advertisement(s)")
        For Each row As DatabaseDataSet.advertismentRow In table
            Console.WriteLine("   {0} | {1} | {2} days | {3} | source {4} | visible {5} | type {6}", row.adv_id,
                              If(row.Iscreate_dateNull(), "NULL", row.create_date.ToString("yyyy-MM-dd")),
                              If(row.Isno_dayNull(), "NULL", row.no_day.ToString()),
                              If(row.IssubjectNull(), "NULL", row.subject), row.source_id,
                              If(row.IsvisibleNull(), "NULL", row.visible.ToString()),
                              If(row.IstypeNull(), "NULL", row.type.ToString()))
        Next
    End Sub

End Module
