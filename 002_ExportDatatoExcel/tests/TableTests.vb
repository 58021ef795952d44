''' <summary>
''' Exercises the typed tblEmployee DataTable in memory, without a database. Rows are added two
''' ways: AddByValues passes all 78 values by position, and AddAsRow fills only EmployeeNumber and
''' Age, leaving every other column DBNull. The tests then check lookup and duplicate rejection on
''' EmployeeNumber, that Clone keeps the typed schema and key, the order and payload of the typed
''' row events, and how typed properties read, write and refuse DBNull.
''' </summary>
Public Class TableTests

    ''' <summary>
    ''' Shared by AddByValues and compared by value in the field test.
    ''' </summary>
    Private Shared ReadOnly Photo As Byte() = {1, 2, 3}

    ' Adds an employee through the 78-value AddtblEmployeeRow; text columns hold "<column>-<number>".
    Private Shared Function AddByValues(table As tblEmployeeDataTable, number As String) As tblEmployeeRow
        ' With number "E-1", t("FirstName") gives "FirstName-E-1"; number is also the
        ' EmployeeNumber, so each row's text is unique to it.
        Dim t As Func(Of String, String) = Function(column) column & "-" & number
        ' The method takes its arguments by position, so they must follow the table's column
        ' order, with the two dates, Age 36 and Photo placed where those columns fall.
        Return table.AddtblEmployeeRow(number, t("Department"), t("FirstName"), t("MiddleName"), t("LastName"), New Date(1990, 5, 17), 36,
            t("PAddress"), t("CitizenShip"), t("ContactNumber"), t("PlaceOfBirth"), t("Height"), t("Weight"), t("BloodType"), t("Gender"),
            t("STATUSL"), t("EmailAddress"), t("Pag-IBIGIDNumber"), t("GSISID"), t("PhilHealth"), t("SSS"), t("TIN"), t("EmployeeStatus"),
            t("SecFirstName"), t("SecNameExtension"), t("SecMiddleName"), t("SecLastName"), New Date(1991, 2, 3), t("SecOccupation"),
            t("SecContactNumber"), t("MoFirstName"), t("MoMiddleName"), t("MoLastName"), t("MoOccupation"), t("FaFirstName"),
            t("FaNameExtension"), t("FaMiddleName"), t("FaLastName"), t("FaOccupation"), t("Elementary"), t("HighSchool"), t("College"),
            t("VocationalTradeCourse"), t("DegreeCourse"), t("DegreeCourse1"), t("DegreeCourse2"), t("DegreeCourse3"), t("DegreeCourse4"),
            t("ElementaryYearGrad"), t("HighSchoolYearGrad"), t("CollegeYearGrad"), t("VocationalTradeCourseYearGrad"),
            t("DegreeCourseYearGrad"), t("DegreeCourse1YearGrad"), t("DegreeCourse2YearGrad"), t("DegreeCourse3YearGrad"),
            t("DegreeCourse4YearGrad"), t("ChildName1"), t("ChildName2"), t("ChildName3"), t("ChildName4"), t("ChildName5"), t("ChildName6"),
            t("ChildName7"), t("ChildName8"), t("ChildName9"), t("ChildName10"), t("ChildName1Age"), t("ChildName2Age"), t("ChildName3Age"),
            t("ChildName4Age"), t("ChildName5Age"), t("ChildName6Age"), t("ChildName7Age"), t("ChildName8Age"), t("ChildName9Age"),
            t("ChildName10Age"), Photo)
    End Function

    Private Shared Function AddAsRow(table As tblEmployeeDataTable, number As String) As tblEmployeeRow
        ' NewRow gives a detached row with the table's schema; it joins the table only at
        ' AddtblEmployeeRow, which is where the duplicate check can fail.
        Dim row = CType(table.NewRow(), tblEmployeeRow)
        row("EmployeeNumber") = number
        row.Age = 41
        table.AddtblEmployeeRow(row)
        Return row
    End Function

    <Fact>
    Public Sub AddsEmployeesByValuesAndAsRow()
        Dim table As New tblEmployeeDataTable()
        Dim first = AddByValues(table, "E-1")
        Dim second = AddAsRow(table, "E-2")

        Assert.Equal(2, table.Count)
        Assert.Same(first, table(0))
        Assert.Same(second, table(1))
        ' All 78 columns exist even though AddAsRow set only two of them.
        Assert.Equal(78, table.Columns.Count)
        Assert.Equal("E-1", CStr(table(0)("EmployeeNumber")))
        Assert.Equal(41, table(1).Age)
    End Sub

    <Fact>
    Public Sub FindsByEmployeeNumberAndRefusesADuplicate()
        Dim table As New tblEmployeeDataTable()
        AddByValues(table, "E-1")
        Dim wanted = AddAsRow(table, "E-2")

        Assert.Same(wanted, table.FindByEmployeeNumber("E-2"))
        Assert.Null(table.FindByEmployeeNumber("E-3"))
        ' E-1 is already present, so the constraint on EmployeeNumber rejects the row and the
        ' table keeps its two rows.
        Assert.Throws(Of ConstraintException)(Sub() AddAsRow(table, "E-1"))
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub CloneIsAnEmptyTableWithTheSameTypedColumns()
        Dim table As New tblEmployeeDataTable()
        AddByValues(table, "E-1")

        ' Clone copies the schema but none of the rows.
        Dim clone = CType(table.Clone(), tblEmployeeDataTable)
        Assert.Equal(0, clone.Count)
        Assert.Equal(table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & ":" & c.DataType.Name),
                     clone.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & ":" & c.DataType.Name))

        Dim row = AddByValues(clone, "E-9")
        ' The clone's typed column properties point at its own columns, and FindByEmployeeNumber
        ' works on it, so the key is copied as well.
        Assert.Same(clone.AgeColumn, clone.Columns("Age"))
        Assert.Equal("Department-E-9", CStr(row(clone.DepartmentColumn)))
        Assert.Equal(36, row.Age)
        Assert.Same(row, clone.FindByEmployeeNumber("E-9"))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndTheAction()
        Dim table As New tblEmployeeDataTable()
        Dim seen As New List(Of String)
        Dim rows As New List(Of tblEmployeeRow)
        ' Logs each event's name with its action and keeps e.Row to confirm that every event hands
        ' over the same typed row.
        Dim record = Sub(name As String, e As tblEmployeeRowChangeEvent)
                         seen.Add(name & ":" & e.Action.ToString())
                         rows.Add(e.Row)
                     End Sub
        AddHandler table.tblEmployeeRowChanging, Sub(s, e) record("Changing", e)
        AddHandler table.tblEmployeeRowChanged, Sub(s, e) record("Changed", e)
        AddHandler table.tblEmployeeRowDeleting, Sub(s, e) record("Deleting", e)
        AddHandler table.tblEmployeeRowDeleted, Sub(s, e) record("Deleted", e)

        Dim row = AddAsRow(table, "E-1")
        ' Deleting a row that was only added raises the Delete pair of events after the Add pair.
        row.Delete()

        Assert.Equal({"Changing:Add", "Changed:Add", "Deleting:Delete", "Deleted:Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub TypedFieldsReadBackAndRefuseDBNull()
        Dim table As New tblEmployeeDataTable()
        Dim full = AddByValues(table, "E-1")
        Dim bare = AddAsRow(table, "E-2")

        Assert.Equal(New Date(1990, 5, 17), full.BirthDate)
        Assert.Equal(36, full.Age)
        Assert.Equal("Pag-IBIGIDNumber-E-1", full._Pag_IBIGIDNumber)
        Assert.Equal(New Date(1991, 2, 3), full.SecBirthdate)
        Assert.Equal("College-E-1", full.College)
        Assert.Equal("VocationalTradeCourse-E-1", full.VocationalTradeCourse)
        Assert.Equal("ChildName10Age-E-1", full.ChildName10Age)
        Assert.Equal(Photo, full.tblPhoto)
        Assert.False(full.IsDepartmentNull())

        ' The typed setter writes the underlying FaMiddleName column, as the indexed read shows.
        full.FaMiddleName = "Changed"
        Assert.Equal("Changed", CStr(full("FaMiddleName")))

        ' bare never set Department, so IsDepartmentNull tests it without the typed getter
        ' throwing.
        Assert.True(bare.IsDepartmentNull())
        Dim e = Assert.Throws(Of StrongTypingException)(Function() bare.HighSchool)
        Assert.Contains("'HighSchool'", e.Message)
        ' String, date and byte-array getters all throw alike on DBNull.
        Assert.Throws(Of StrongTypingException)(Function() bare.BirthDate)
        Assert.Throws(Of StrongTypingException)(Function() bare.tblPhoto)
    End Sub

End Class
