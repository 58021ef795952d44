''' <summary>
''' Checks the typed employee row and its table adapter against a MySQL tblEmployee table. RowTests
''' works only in memory, showing that typed setters land in their named columns and that reading a
''' column never set throws StrongTypingException. TableAdapterTests builds 78-value employees with
''' Employee, writes them through the adapter's positional Insert and Update wrappers, and reads the
''' stored row back with a plain SELECT to compare every value. The constructor empties the table
''' before each test, so Stored can require exactly one row.
''' </summary>
Public Class RowTests

    <Fact>
    Public Sub TypedFieldsReadBackAndRefuseDBNull()
        Dim table As New tblEmployeeDataTable()
        Dim row = CType(table.NewRow(), tblEmployeeRow)
        ' EmployeeNumber is set through the column indexer; the other fields go through typed
        ' properties.
        row("EmployeeNumber") = "E-1"
        row.Age = 36
        row.SecBirthdate = New Date(1991, 2, 3)
        ' _Pag_IBIGIDNumber writes the column named Pag-IBIGIDNumber, as the indexed read below
        ' confirms.
        row._Pag_IBIGIDNumber = "1234-5678"
        row.DegreeCourse = "BS Accountancy"
        table.AddtblEmployeeRow(row)

        Assert.Equal(36, table(0).Age)
        Assert.Equal(New Date(1991, 2, 3), table(0).SecBirthdate)
        Assert.Equal("1234-5678", CStr(table(0)("Pag-IBIGIDNumber")))
        Assert.Equal("BS Accountancy", table(0).DegreeCourse)
        ' PAddress and STATUSL were never set, so they hold DBNull and the typed getter throws;
        ' the message names the column in quotes.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() table(0).PAddress)
        Assert.Contains("'PAddress'", e.Message)
        Assert.Throws(Of StrongTypingException)(Function() table(0).STATUSL)
    End Sub

End Class

' Each test starts from an empty tblEmployee in the database that My.Settings names (see EmployeeData.sql).
Public Class TableAdapterTests

    ''' <summary>
    ''' Every helper uses this adapter, and the constructor and Stored reuse its Connection rather
    ''' than opening their own.
    ''' </summary>
    Private ReadOnly adapter As New tblEmployeeTableAdapter()

    ''' <summary>
    ''' xUnit builds a fresh instance for each test, so this DELETE runs before every test and no
    ''' rows carry over from earlier ones.
    ''' </summary>
    Public Sub New()
        adapter.Connection.Open()
        Using command As New MySqlCommand("DELETE FROM `tblEmployee`", adapter.Connection)
            command.ExecuteNonQuery()
        End Using
        adapter.Connection.Close()
    End Sub

    ' The 78 values of an employee in the table's column order: text columns hold "<column> <tag>", Department is Nothing.
    Private Shared Function Employee(tag As String) As Object()
        Return New tblEmployeeDataTable().Columns.Cast(Of DataColumn).Select(Of Object)(
            Function(c)
                Select Case c.ColumnName
                    Case "EmployeeNumber" : Return "E-1"
                    Case "Department" : Return Nothing
                    ' The 250 ms part makes the comparison also check that fractional seconds
                    ' survive the round trip.
                    Case "BirthDate", "SecBirthdate" : Return New Date(1990, 5, 17, 8, 30, 0, 250)
                    Case "Age" : Return 36
                    ' The last byte is the tag's length, so "first" gives {1, 2, 5} and "second"
                    ' gives {1, 2, 6}, making photos differ between tags.
                    Case "tblPhoto" : Return New Byte() {1, 2, CByte(tag.Length)}
                    ' For example Employee("first") puts "FirstName first" in FirstName.
                    Case Else : Return c.ColumnName & " " & tag
                End Select
            End Function).ToArray()
    End Function

    Private Function Insert(n As Object()) As Integer
        ' Spreads the array over the adapter's 78 positional parameters in column order and
        ' returns the affected row count.
        Return adapter.Insert(n(0), n(1), n(2), n(3), n(4), n(5), n(6), n(7), n(8), n(9), n(10), n(11), n(12), n(13), n(14), n(15), n(16), n(17), n(18), n(19), n(20), n(21), n(22), n(23), n(24), n(25), n(26), n(27), n(28), n(29), n(30), n(31), n(32), n(33), n(34), n(35), n(36), n(37), n(38), n(39), n(40), n(41), n(42), n(43), n(44), n(45), n(46), n(47), n(48), n(49), n(50), n(51), n(52), n(53), n(54), n(55), n(56), n(57), n(58), n(59), n(60), n(61), n(62), n(63), n(64), n(65), n(66), n(67), n(68), n(69), n(70), n(71), n(72), n(73), n(74), n(75), n(76), n(77))
    End Function

    Private Function Update(n As Object(), o As Object()) As Integer
        ' Passes the 78 new values, then the originals o(0) through o(76) for the adapter's match
        ' on the stored row; the count is 0 when no row matches.
        Return adapter.Update(n(0), n(1), n(2), n(3), n(4), n(5), n(6), n(7), n(8), n(9), n(10), n(11), n(12), n(13), n(14), n(15), n(16), n(17), n(18), n(19), n(20), n(21), n(22), n(23), n(24), n(25), n(26), n(27), n(28), n(29), n(30), n(31), n(32), n(33), n(34), n(35), n(36), n(37), n(38), n(39), n(40), n(41), n(42), n(43), n(44), n(45), n(46), n(47), n(48), n(49), n(50), n(51), n(52), n(53), n(54), n(55), n(56), n(57), n(58), n(59), n(60), n(61), n(62), n(63), n(64), n(65), n(66), n(67), n(68), n(69), n(70), n(71), n(72), n(73), n(74), n(75), n(76), n(77), o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), o(20), o(21), o(22), o(23), o(24), o(25), o(26), o(27), o(28), o(29), o(30), o(31), o(32), o(33), o(34), o(35), o(36), o(37), o(38), o(39), o(40), o(41), o(42), o(43), o(44), o(45), o(46), o(47), o(48), o(49), o(50), o(51), o(52), o(53), o(54), o(55), o(56), o(57), o(58), o(59), o(60), o(61), o(62), o(63), o(64), o(65), o(66), o(67), o(68), o(69), o(70), o(71), o(72), o(73), o(74), o(75), o(76))
    End Function

    Private Function Stored() As Object()
        Dim table As New tblEmployeeDataTable()
        Using fill As New MySqlDataAdapter("SELECT * FROM `tblEmployee`", adapter.Connection)
            fill.Fill(table)
        End Using
        ' Fails the test unless exactly one employee is stored.
        Assert.Equal(1, table.Count)
        Return table(0).ItemArray
    End Function

    Private Shared Function AsStored(values As Object()) As Object()
        ' Nothing becomes DBNull.Value, which is how a filled DataRow reports a null column, so
        ' given and stored arrays compare element by element.
        Return values.Select(Function(v) If(v, DBNull.Value)).ToArray()
    End Function

    <Fact>
    Public Sub InsertStoresTheEmployee()
        Dim given = Employee("first")
        ' Index 7 is PAddress, so it is stored as NULL alongside the Nothing Department.
        given(7) = Nothing

        Assert.Equal(1, Insert(given))
        Assert.Equal(AsStored(given), Stored())
    End Sub

    <Fact>
    Public Sub UpdateChangesTheEmployeeWhoseOriginalsMatch()
        Dim original = Employee("first")
        Dim changed = Employee("second")
        ' Department (index 1) and Age (index 6) change too, not only the tagged text columns.
        changed(1) = "Sales"
        changed(6) = 37
        Insert(original)

        Assert.Equal(1, Update(changed, original))
        Assert.Equal(AsStored(changed), Stored())
    End Sub

    <Fact>
    Public Sub UpdateLeavesAnEmployeeChangedMeanwhile()
        Dim original = Employee("first")
        Dim meanwhile = Employee("meanwhile")
        Insert(original)
        ' This write replaces the row, so original no longer describes what is stored.
        Update(meanwhile, original)

        ' The stale originals match no row, so nothing is updated and the meanwhile values stay.
        Assert.Equal(0, Update(Employee("second"), original))
        Assert.Equal(AsStored(meanwhile), Stored())
    End Sub

End Class
