' Part 002's example: students through studentTableAdapter, then one row of each of a student's records.
' Needs the SQL Server stand-in running (see README). The first argument is the first student number (default 1),
' so that the example can run again on the same data with other numbers.
Module Example

    Sub Main(args As String())
        ' Decimal.Parse because the student key is a Decimal; the example works on first and first
        ' + 1.
        Dim first = If(args.Length > 0, Decimal.Parse(args(0)), 1D)
        Dim adapter As New studentTableAdapter()
        Dim data As New project_DataDataSet()

        adapter.Fill(data.student)
        Show("loaded", data.student)

        ' Eleven values in column order; the adapter tests show password is the one that cannot be
        ' Nothing.
        adapter.Insert(first, "Ann", "Lee", "secret", 1, 599123456D, "Nablus", "F", 91.5, "scientific", 2026)
        ' Every other column is Nothing and is stored as NULL, which Text prints as NULL.
        adapter.Insert(first + 1, "Omar", Nothing, "secret", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Fill(data.student)
        Show("added two", data.student)

        ' Eleven new values, then eleven originals equal to the inserted row; only password and
        ' city change.
        adapter.Update(first, "Ann", "Lee", "changed", 1, 599123456D, "Ramallah", "F", 91.5, "scientific", 2026,
                       first, "Ann", "Lee", "secret", 1, 599123456D, "Nablus", "F", 91.5, "scientific", 2026)
        adapter.Fill(data.student)
        Show("changed the first, guarded by its original values", data.student)

        ' The row comes from the Fill just above, after both inserts.
        Dim second = data.student.FindBystdno(first + 1)
        second.lname = "Saleh"
        second.enteryear = 2025
        ' Saves the lname and enteryear edit, guarded by the values the row had when loaded.
        adapter.Update(data.student)
        Show("edited the second and saved the table", data.student)

        ' The originals must be the stored row after that save: lname "Saleh" and enteryear 2025,
        ' the rest NULL.
        adapter.Delete(first + 1, "Omar", "Saleh", "secret", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 2025)
        adapter.Fill(data.student)
        Show("deleted the second", data.student)

        Dim registrations As New regcuorsesTableAdapter()
        ' The insert stores mark 75.0, and the update right after changes it to 82.5 only while it
        ' is still 75.0.
        registrations.Insert(first, 101, 75.0, "first", 2026D)
        registrations.Update(first, 101, 82.5, "first", 2026D, first, 101, 75.0, "first", 2026D)
        registrations.Fill(data.regcuorses)
        Dim situations As New acadamic_situationTableAdapter()
        ' Here semester is a number, while the registration and finance rows take it as text.
        situations.Insert(first, 1, 2026D, 82.5, 84.0, 1, "bachelor", False, True, "active", "very good")
        situations.Fill(data.acadamic_situation)
        Dim finances As New financial_statusTableAdapter()
        finances.Insert(first, "first", 2026, 1200.0, 1200.0, 0.0, Nothing)
        finances.Fill(data.financial_status)
        Dim conversions As New convervionTableAdapter()
        ' CInt rounds a fractional first and throws OverflowException past the Integer range; with
        ' the default 1 the new number is 900001.
        conversions.Insert(first, "first", 2026D, CInt(first) + 900000, 2, 1)
        conversions.Fill(data.convervion)

        Dim student = data.student.FindBystdno(first)
        Console.WriteLine("-- records of student {0} {1} {2}", student.stdno, student.fname, student.lname)
        ' Each Get...Rows call follows a relation from the student row, so it finds only rows
        ' filled into this same dataset above.
        For Each registration In student.GetregcuorsesRows()
            Console.WriteLine("   course {0}, {1} {2}: mark {3}", registration.cno, registration.semester, registration.years, registration.mark)
        Next
        For Each situation In student.Getacadamic_situationRows()
            Console.WriteLine("   semester {0} {1}: average {2}, major average {3}, honours {4}, {5}", situation.semester, situation.years,
                              situation.accavg, situation.majoravg, situation.honores, situation.grade)
        Next
        For Each finance In student.Getfinancial_statusRows()
            Console.WriteLine("   {0} {1}: balance {2}, credit {3}, debit {4}", finance.semester, finance.years, finance.balance, finance.credit, finance.debit)
        Next
        For Each conversion In student.GetconvervionRows()
            Console.WriteLine("   converted to number {0}, major {1}, college {2}", conversion.newstdno, conversion.newmajorno, conversion.newcolleno)
        Next
    End Sub

    ''' <summary>
    ''' password is printed without a null check, while the nullable columns go through Text.
    ''' </summary>
    Private Sub Show(title As String, table As project_DataDataSet.studentDataTable)
        Console.WriteLine("-- " & title & ": " & table.Count & " student(s)")
        For Each row As project_DataDataSet.studentRow In table
            Console.WriteLine("   {0} | {1} {2} | {3} | major {4} | tel {5} | {6} | {7} | average {8} | {9} | {10}", row.stdno,
                              Text(row, "fname"), Text(row, "lname"), row.password, Text(row, "majorno"), Text(row, "telno"),
                              Text(row, "city"), Text(row, "gender"), Text(row, "tawjehiavg"), Text(row, "twjehitype"), Text(row, "enteryear"))
        Next
    End Sub

    ''' <summary>
    ''' Reading by column name lets one helper serve columns of any type; a misspelled name throws
    ''' ArgumentException.
    ''' </summary>
    Private Function Text(row As project_DataDataSet.studentRow, column As String) As String
        Return If(row.IsNull(column), "NULL", row(column).ToString())
    End Function

End Module
