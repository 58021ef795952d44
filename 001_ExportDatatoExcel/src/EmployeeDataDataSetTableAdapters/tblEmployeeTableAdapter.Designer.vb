Option Strict Off
Option Explicit On

Namespace EmployeeDataDataSetTableAdapters
    
    Partial Public Class tblEmployeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.MySqlConnector.MySqlDataAdapter
        
        Private _connection As Global.MySqlConnector.MySqlConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.MySqlConnector.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.MySqlConnector.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySqlConnector.MySqlDataAdapter()
            Me._adapter.InsertCommand = New Global.MySqlConnector.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand = New Global.MySqlConnector.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            'One placeholder a column in the table's order; the WHERE clause compares each original but tblPhoto.
            Dim table As Global.ExportDatatoExcel.EmployeeDataDataSet.tblEmployeeDataTable = New Global.ExportDatatoExcel.EmployeeDataDataSet.tblEmployeeDataTable()
            Dim names As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)()
            Dim conditions As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)()
            Dim originals As Global.System.Collections.Generic.List(Of Global.MySqlConnector.MySqlParameter) = New Global.System.Collections.Generic.List(Of Global.MySqlConnector.MySqlParameter)()
            For Each column As Global.System.Data.DataColumn In table.Columns
                Dim name As String = ("`" & column.ColumnName & "`")
                names.Add(name)
                Me._adapter.InsertCommand.Parameters.Add(New Global.MySqlConnector.MySqlParameter() With {.ParameterName = column.ColumnName})
                Me._adapter.UpdateCommand.Parameters.Add(New Global.MySqlConnector.MySqlParameter() With {.ParameterName = column.ColumnName})
                If (column Is table.PrimaryKey(0)) Then
                    conditions.Add(("(" & name & " = ?)"))
                    originals.Add(New Global.MySqlConnector.MySqlParameter() With {.ParameterName = ("Original_" & column.ColumnName)})
                ElseIf (Not (column.DataType) Is GetType(Byte())) Then
                    conditions.Add(("((? = 1 AND " & name & " IS NULL) OR (" & name & " = ?))"))
                    originals.Add(New Global.MySqlConnector.MySqlParameter() With {.ParameterName = ("IsNull_" & column.ColumnName)})
                    originals.Add(New Global.MySqlConnector.MySqlParameter() With {.ParameterName = ("Original_" & column.ColumnName)})
                End If
            Next
            Me._adapter.InsertCommand.CommandText = ("INSERT INTO `tblEmployee` (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", names.Count)) & ")")
            Me._adapter.UpdateCommand.CommandText = ("UPDATE `tblEmployee` SET " & String.Join(" = ?, ", names) & " = ? WHERE (" & String.Join(" AND ", conditions) & ")")
            Me._adapter.UpdateCommand.Parameters.AddRange(originals.ToArray())
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySqlConnector.MySqlConnection()
            Me._connection.ConnectionString = Global.ExportDatatoExcel.My.MySettings.Default.EmployeeDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal EmployeeNumber As String,  _
                    ByVal Department As String,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal LastName As String,  _
                    ByVal BirthDate As Global.System.Nullable(Of Date),  _
                    ByVal Age As Global.System.Nullable(Of Integer),  _
                    ByVal PAddress As String,  _
                    ByVal CitizenShip As String,  _
                    ByVal ContactNumber As String,  _
                    ByVal PlaceOfBirth As String,  _
                    ByVal Height As String,  _
                    ByVal Weight As String,  _
                    ByVal BloodType As String,  _
                    ByVal Gender As String,  _
                    ByVal STATUSL As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal _Pag_IBIGIDNumber As String,  _
                    ByVal GSISID As String,  _
                    ByVal PhilHealth As String,  _
                    ByVal SSS As String,  _
                    ByVal TIN As String,  _
                    ByVal EmployeeStatus As String,  _
                    ByVal SecFirstName As String,  _
                    ByVal SecNameExtension As String,  _
                    ByVal SecMiddleName As String,  _
                    ByVal SecLastName As String,  _
                    ByVal SecBirthdate As Global.System.Nullable(Of Date),  _
                    ByVal SecOccupation As String,  _
                    ByVal SecContactNumber As String,  _
                    ByVal MoFirstName As String,  _
                    ByVal MoMiddleName As String,  _
                    ByVal MoLastName As String,  _
                    ByVal MoOccupation As String,  _
                    ByVal FaFirstName As String,  _
                    ByVal FaNameExtension As String,  _
                    ByVal FaMiddleName As String,  _
                    ByVal FaLastName As String,  _
                    ByVal FaOccupation As String,  _
                    ByVal Elementary As String,  _
                    ByVal HighSchool As String,  _
                    ByVal College As String,  _
                    ByVal VocationalTradeCourse As String,  _
                    ByVal DegreeCourse As String,  _
                    ByVal DegreeCourse1 As String,  _
                    ByVal DegreeCourse2 As String,  _
                    ByVal DegreeCourse3 As String,  _
                    ByVal DegreeCourse4 As String,  _
                    ByVal ElementaryYearGrad As String,  _
                    ByVal HighSchoolYearGrad As String,  _
                    ByVal CollegeYearGrad As String,  _
                    ByVal VocationalTradeCourseYearGrad As String,  _
                    ByVal DegreeCourseYearGrad As String,  _
                    ByVal DegreeCourse1YearGrad As String,  _
                    ByVal DegreeCourse2YearGrad As String,  _
                    ByVal DegreeCourse3YearGrad As String,  _
                    ByVal DegreeCourse4YearGrad As String,  _
                    ByVal ChildName1 As String,  _
                    ByVal ChildName2 As String,  _
                    ByVal ChildName3 As String,  _
                    ByVal ChildName4 As String,  _
                    ByVal ChildName5 As String,  _
                    ByVal ChildName6 As String,  _
                    ByVal ChildName7 As String,  _
                    ByVal ChildName8 As String,  _
                    ByVal ChildName9 As String,  _
                    ByVal ChildName10 As String,  _
                    ByVal ChildName1Age As String,  _
                    ByVal ChildName2Age As String,  _
                    ByVal ChildName3Age As String,  _
                    ByVal ChildName4Age As String,  _
                    ByVal ChildName5Age As String,  _
                    ByVal ChildName6Age As String,  _
                    ByVal ChildName7Age As String,  _
                    ByVal ChildName8Age As String,  _
                    ByVal ChildName9Age As String,  _
                    ByVal ChildName10Age As String,  _
                    ByVal tblPhoto() As Byte) As Integer
            If (EmployeeNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EmployeeNumber,String)
            End If
            If (Department Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Department,String)
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FirstName,String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MiddleName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LastName,String)
            End If
            If (BirthDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(BirthDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Age.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Age.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PAddress,String)
            End If
            If (CitizenShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CitizenShip,String)
            End If
            If (ContactNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ContactNumber,String)
            End If
            If (PlaceOfBirth Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PlaceOfBirth,String)
            End If
            If (Height Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Height,String)
            End If
            If (Weight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Weight,String)
            End If
            If (BloodType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BloodType,String)
            End If
            If (Gender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Gender,String)
            End If
            If (STATUSL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(STATUSL,String)
            End If
            If (EmailAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(EmailAddress,String)
            End If
            If (_Pag_IBIGIDNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(_Pag_IBIGIDNumber,String)
            End If
            If (GSISID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(GSISID,String)
            End If
            If (PhilHealth Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PhilHealth,String)
            End If
            If (SSS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SSS,String)
            End If
            If (TIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(TIN,String)
            End If
            If (EmployeeStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EmployeeStatus,String)
            End If
            If (SecFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SecFirstName,String)
            End If
            If (SecNameExtension Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SecNameExtension,String)
            End If
            If (SecMiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SecMiddleName,String)
            End If
            If (SecLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SecLastName,String)
            End If
            If (SecBirthdate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SecBirthdate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SecOccupation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SecOccupation,String)
            End If
            If (SecContactNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SecContactNumber,String)
            End If
            If (MoFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MoFirstName,String)
            End If
            If (MoMiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MoMiddleName,String)
            End If
            If (MoLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MoLastName,String)
            End If
            If (MoOccupation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MoOccupation,String)
            End If
            If (FaFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FaFirstName,String)
            End If
            If (FaNameExtension Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FaNameExtension,String)
            End If
            If (FaMiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FaMiddleName,String)
            End If
            If (FaLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FaLastName,String)
            End If
            If (FaOccupation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FaOccupation,String)
            End If
            If (Elementary Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Elementary,String)
            End If
            If (HighSchool Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(HighSchool,String)
            End If
            If (College Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(College,String)
            End If
            If (VocationalTradeCourse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(VocationalTradeCourse,String)
            End If
            If (DegreeCourse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DegreeCourse,String)
            End If
            If (DegreeCourse1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DegreeCourse1,String)
            End If
            If (DegreeCourse2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DegreeCourse2,String)
            End If
            If (DegreeCourse3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DegreeCourse3,String)
            End If
            If (DegreeCourse4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DegreeCourse4,String)
            End If
            If (ElementaryYearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ElementaryYearGrad,String)
            End If
            If (HighSchoolYearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(HighSchoolYearGrad,String)
            End If
            If (CollegeYearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CollegeYearGrad,String)
            End If
            If (VocationalTradeCourseYearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(VocationalTradeCourseYearGrad,String)
            End If
            If (DegreeCourseYearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DegreeCourseYearGrad,String)
            End If
            If (DegreeCourse1YearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DegreeCourse1YearGrad,String)
            End If
            If (DegreeCourse2YearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DegreeCourse2YearGrad,String)
            End If
            If (DegreeCourse3YearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DegreeCourse3YearGrad,String)
            End If
            If (DegreeCourse4YearGrad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DegreeCourse4YearGrad,String)
            End If
            If (ChildName1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ChildName1,String)
            End If
            If (ChildName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ChildName2,String)
            End If
            If (ChildName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ChildName3,String)
            End If
            If (ChildName4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ChildName4,String)
            End If
            If (ChildName5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ChildName5,String)
            End If
            If (ChildName6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ChildName6,String)
            End If
            If (ChildName7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ChildName7,String)
            End If
            If (ChildName8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ChildName8,String)
            End If
            If (ChildName9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ChildName9,String)
            End If
            If (ChildName10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(ChildName10,String)
            End If
            If (ChildName1Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(ChildName1Age,String)
            End If
            If (ChildName2Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ChildName2Age,String)
            End If
            If (ChildName3Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(ChildName3Age,String)
            End If
            If (ChildName4Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ChildName4Age,String)
            End If
            If (ChildName5Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ChildName5Age,String)
            End If
            If (ChildName6Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ChildName6Age,String)
            End If
            If (ChildName7Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ChildName7Age,String)
            End If
            If (ChildName8Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ChildName8Age,String)
            End If
            If (ChildName9Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(ChildName9Age,String)
            End If
            If (ChildName10Age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(ChildName10Age,String)
            End If
            If (tblPhoto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(tblPhoto,Byte())
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
