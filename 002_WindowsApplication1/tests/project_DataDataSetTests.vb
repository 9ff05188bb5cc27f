' project_DataDataSet in memory: no database needed.

Public Class project_DataDataSetTests

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test starts with an
    ''' empty data set and keys such as stdno 1 can be reused from test to test.
    ''' </summary>
    Private ReadOnly data As New project_DataDataSet()

    ' A student with the chain of parents that AddstudentRow reads its major from.
    Private Function AddStudent(stdno As Decimal) As project_DataDataSet.studentRow
        ' A major with majorno 1 is looked up first, so a second call in the same test reuses it.
        ' Only the first call adds college 1, department 1 and major 1.
        Dim major = data.major.FindBymajorno(1)
        If major Is Nothing Then
            Dim college = data.college.AddcollegeRow(1, "science")
            Dim department = data.department.AdddepartmentRow(1, "computing", college)
            major = data.major.AddmajorRow(1, department, "132", "computer science")
        End If
        Return data.student.AddstudentRow(stdno, "Ann", "Lee", "pw", major, 599123D, "Nablus", "F", 90.5, "scientific", 2026)
    End Function

    <Fact>
    Public Sub RowsAreAddedFoundAndRemovedTypedBySingleAndCompositeKeys()
        Dim student = AddStudent(20261D)
        Dim situation = data.acadamic_situation.Addacadamic_situationRow(student, 1, 2026D, 80.0, 82.5, 2, "bachelor", True, False, "active", "good")
        Dim warning = data.warning.AddwarningRow(student, 1, New Date(2026, 2, 1), "attendance")
        Dim made = data.administrator.NewadministratorRow()
        made.username = "admin"
        made.password = "secret"
        data.administrator.AddadministratorRow(made)

        Assert.Same(student, data.student.FindBystdno(20261D))
        Assert.Equal(1, student.majorno)
        Assert.Equal(599123D, student.telno)
        Assert.Same(situation, data.acadamic_situation.FindBystdnosemesteryears(20261D, 1, 2026D))
        ' Only an exact match on the composite key is found. The same student and year with
        ' semester 2 gives Nothing.
        Assert.Null(data.acadamic_situation.FindBystdnosemesteryears(20261D, 2, 2026D))
        Assert.True(situation.adjorning)
        Assert.Equal(82.5, situation.majoravg)
        Assert.Same(warning, data.warning.FindBystdnowarningno(20261D, 1))
        Assert.Equal(New Date(2026, 2, 1), warning.dates)
        Assert.Same(made, data.administrator.FindByusername("admin"))

        data.warning.RemovewarningRow(warning)
        data.acadamic_situation.Removeacadamic_situationRow(situation)
        Assert.Null(data.warning.FindBystdnowarningno(20261D, 1))
        ' After both removals the table holds no rows, so Removeacadamic_situationRow takes the
        ' row out of the table entirely.
        Assert.Equal(0, data.acadamic_situation.Count)
    End Sub

    <Fact>
    Public Sub NullColumnsAreReportedSetAndRefusedOnRead()
        Dim student = AddStudent(1D)
        Assert.False(student.IscityNull())

        student.SetcityNull()
        student.SettelnoNull()
        Assert.True(student.IscityNull() AndAlso student.IstelnoNull())
        ' Reading a column that holds null throws StrongTypingException instead of returning a
        ' default. The lambda defers the read so Assert.Throws can catch it.
        Assert.Throws(Of StrongTypingException)(Function() student.city)
        Assert.Throws(Of StrongTypingException)(Function() student.telno)
        Dim conversion = data.convervion.NewconvervionRow()
        conversion.newstdno = 9
        data.convervion.AddconvervionRow(conversion)
        Assert.True(conversion.IsstdnoNull())
        Assert.Throws(Of StrongTypingException)(Function() conversion.years)
        ' Nulling city and telno leaves the student's other columns readable.
        Assert.Equal("Ann", student.fname)
    End Sub

    <Fact>
    Public Sub ADuplicateKeyIsRefused()
        Dim student = AddStudent(1D)
        ' The second call finds major 1 and adds only the student. The duplicate stdno 1 is
        ' therefore what raises ConstraintException.
        Assert.Throws(Of ConstraintException)(Function() AddStudent(1D))
        data.regcuorses.AddregcuorsesRow(student, data.courses.AddcoursesRow(101, "algorithms", 3, data.coursestype.AddcoursestypeRow(1, "core"), 1), 70.0, "first", 2026D)
        Assert.Throws(Of ConstraintException)(Function() data.regcuorses.AddregcuorsesRow(student, data.courses.FindBycno(101), 80.0, "first", 2026D))
        data.financial_status.Addfinancial_statusRow(student, "first", 2026, 0, 0, 0, 0)
        Assert.Throws(Of ConstraintException)(Function() data.financial_status.Addfinancial_statusRow(student, "first", 2026, 1, 1, 1, 1))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim seen As New List(Of String)
        AddHandler data.student.studentRowChanging, Sub(sender, e) seen.Add("changing " & e.Action.ToString() & " " & e.Row.stdno)
        AddHandler data.student.studentRowChanged, Sub(sender, e) seen.Add("changed " & e.Action.ToString() & " " & e.Row.stdno)
        AddHandler data.student.studentRowDeleting, Sub(sender, e) seen.Add("deleting " & e.Row.stdno)
        ' Only Action is read here. The row is already deleted when this event fires, and reading
        ' its stdno would throw.
        AddHandler data.student.studentRowDeleted, Sub(sender, e) seen.Add("deleted " & e.Action.ToString())

        Dim student = AddStudent(3D)
        student.city = "Gaza"
        student.Delete()

        ' Adding a row raises changing and changed with Add, setting city raises them with Change,
        ' and Delete raises deleting before deleted, in that order.
        Assert.Equal({"changing Add 3", "changed Add 3", "changing Change 3", "changed Change 3", "deleting 3", "deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub RelationsLeadFromAStudentToItsChildrenAndBack()
        Dim student = AddStudent(1D)
        Dim other = AddStudent(2D)
        Dim kind = data.coursestype.AddcoursestypeRow(1, "core")
        Dim course = data.courses.AddcoursesRow(101, "algorithms", 3, kind, 1)
        Dim registration = data.regcuorses.AddregcuorsesRow(student, course, 88.0, "first", 2026D)
        Dim situation = data.acadamic_situation.Addacadamic_situationRow(student, 1, 2026D, 80.0, 82.0, 2, "bachelor", False, False, "active", "good")
        Dim money = data.financial_status.Addfinancial_statusRow(student, "first", 2026, 100.0, 0, 100.0, 0)
        Dim conversion = data.convervion.AddconvervionRow(student, "first", 2026D, 77, 2, 1)
        Dim warning = data.warning.AddwarningRow(student, 1, New Date(2026, 3, 1), "marks")

        Assert.Equal({registration}, student.GetregcuorsesRows())
        Assert.Equal({situation}, student.Getacadamic_situationRows())
        Assert.Equal({money}, student.Getfinancial_statusRows())
        Assert.Equal({conversion}, student.GetconvervionRows())
        Assert.Equal({warning}, student.GetwarningRows())
        Assert.Same(student, registration.studentRow)
        Assert.Same(course, registration.coursesRow)
        Assert.Equal({registration}, course.GetregcuorsesRows())
        Assert.Same(kind, course.coursestypeRow)
        Assert.Equal({course}, kind.GetcoursesRows())
        Assert.Same(student, situation.studentRow)
        Assert.Same(student, money.studentRow)
        Assert.Same(student, conversion.studentRow)
        Assert.Same(student, warning.studentRow)
        Dim major = student.majorRow
        ' Both students point at major 1, so both come back from it in the order they were added.
        Assert.Equal({student, other}, major.GetstudentRows())
        Assert.Equal({major}, major.departmentRow.GetmajorRows())
        Assert.Equal({major.departmentRow}, major.departmentRow.collegeRow.GetdepartmentRows())

        warning.studentRow = other
        money.studentRow = other
        Assert.Equal(2D, warning.stdno)
        Assert.Equal({warning}, other.GetwarningRows())
        Assert.Equal({money}, other.Getfinancial_statusRows())
        Assert.Empty(student.GetwarningRows())
        ' One relation per parent–child link exercised above: student to its five child tables,
        ' course to registrations, course type to courses, major to students, department to
        ' majors, college to departments.
        Assert.Equal(10, data.Relations.Count)
    End Sub

    <Fact>
    Public Sub CopyAndCloneKeepTheTypedTables()
        AddStudent(1D)

        Dim copy = Assert.IsType(Of project_DataDataSet)(data.Copy())
        Assert.Equal("Nablus", copy.student.FindBystdno(1D).city)
        Assert.Equal(12, copy.Tables.Count)
        ' Clone keeps the schema (12 tables and 10 relations) but no rows, so clone.student is
        ' empty.
        Dim clone = Assert.IsType(Of project_DataDataSet)(data.Clone())
        Assert.Equal(0, clone.student.Count)
        Assert.Equal(10, clone.Relations.Count)
        Assert.IsType(Of project_DataDataSet.acadamic_situationDataTable)(data.acadamic_situation.Clone())
    End Sub

    <Fact>
    Public Sub XmlRoundTripsGiveBackTypedRows()
        Dim student = AddStudent(1D)
        data.acadamic_situation.Addacadamic_situationRow(student, 1, 2026D, 80.0, 82.0, 2, "bachelor", True, False, "active", "good")
        data.AcceptChanges()

        Dim written As New StringWriter()
        ' WriteSchema puts the schema into the XML ahead of the rows, and ReadXml fills a fresh
        ' typed set from it.
        data.WriteXml(written, XmlWriteMode.WriteSchema)
        Dim read As New project_DataDataSet()
        read.ReadXml(New StringReader(written.ToString()))
        Assert.Equal("Nablus", read.student.FindBystdno(1D).city)
        ' The Boolean adjorning column survives the text round trip as True.
        Assert.True(read.acadamic_situation.FindBystdnosemesteryears(1D, 1, 2026D).adjorning)
        Assert.Contains("<city>Nablus</city>", data.GetXml())

        Dim serializer As New XmlSerializer(GetType(project_DataDataSet))
        Dim serialized As New StringWriter()
        serializer.Serialize(serialized, data)
        Dim back = CType(serializer.Deserialize(New StringReader(serialized.ToString())), project_DataDataSet)
        Dim situation = back.acadamic_situation.FindBystdnosemesteryears(1D, 1, 2026D)
        Assert.Equal(82.0, situation.majoravg)
        ' After XmlSerializer deserialization the relations are rebuilt, so the situation's parent
        ' is the very student row found by key.
        Assert.Same(back.student.FindBystdno(1D), situation.studentRow)
    End Sub

End Class
