Option Strict Off
Option Explicit On

Partial Public Class EmployeeDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEmployeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEmployeeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaOccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaOccupation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElementaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HighSchoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighSchool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CollegeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollege
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VocationalTradeCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVocationalTradeCourse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ElementaryYearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementaryYearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HighSchoolYearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighSchoolYearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CollegeYearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollegeYearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VocationalTradeCourseYearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVocationalTradeCourseYearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourseYearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourseYearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse1YearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse1YearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse2YearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse2YearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse3YearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse3YearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DegreeCourse4YearGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreeCourse4YearGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName1AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName1Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName2AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName2Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName3AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName3Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName4AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName4Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName5AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName5Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName6AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName6Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName7AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName7Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName8AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName8Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName9AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName9Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName10AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName10Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tblPhotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblPhoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEmployeeRow
            Get
                Return CType(Me.Rows(index),tblEmployeeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEmployeeRowChanging As tblEmployeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEmployeeRowChanged As tblEmployeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEmployeeRowDeleting As tblEmployeeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblEmployeeRowDeleted As tblEmployeeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblEmployeeRow(ByVal row As tblEmployeeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblEmployeeRow( _
                    ByVal EmployeeNumber As String,  _
                    ByVal Department As String,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal LastName As String,  _
                    ByVal BirthDate As Date,  _
                    ByVal Age As Integer,  _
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
                    ByVal SecBirthdate As Date,  _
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
                    ByVal tblPhoto() As Byte) As tblEmployeeRow
            Dim rowtblEmployeeRow As tblEmployeeRow = CType(Me.NewRow,tblEmployeeRow)
            Dim columnValuesArray() As Object = New Object() {EmployeeNumber, Department, FirstName, MiddleName, LastName, BirthDate, Age, PAddress, CitizenShip, ContactNumber, PlaceOfBirth, Height, Weight, BloodType, Gender, STATUSL, EmailAddress, _Pag_IBIGIDNumber, GSISID, PhilHealth, SSS, TIN, EmployeeStatus, SecFirstName, SecNameExtension, SecMiddleName, SecLastName, SecBirthdate, SecOccupation, SecContactNumber, MoFirstName, MoMiddleName, MoLastName, MoOccupation, FaFirstName, FaNameExtension, FaMiddleName, FaLastName, FaOccupation, Elementary, HighSchool, College, VocationalTradeCourse, DegreeCourse, DegreeCourse1, DegreeCourse2, DegreeCourse3, DegreeCourse4, ElementaryYearGrad, HighSchoolYearGrad, CollegeYearGrad, VocationalTradeCourseYearGrad, DegreeCourseYearGrad, DegreeCourse1YearGrad, DegreeCourse2YearGrad, DegreeCourse3YearGrad, DegreeCourse4YearGrad, ChildName1, ChildName2, ChildName3, ChildName4, ChildName5, ChildName6, ChildName7, ChildName8, ChildName9, ChildName10, ChildName1Age, ChildName2Age, ChildName3Age, ChildName4Age, ChildName5Age, ChildName6Age, ChildName7Age, ChildName8Age, ChildName9Age, ChildName10Age, tblPhoto}
            rowtblEmployeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEmployeeRow)
            Return rowtblEmployeeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEmployeeNumber(ByVal EmployeeNumber As String) As tblEmployeeRow
            Return CType(Me.Rows.Find(New Object() {EmployeeNumber}),tblEmployeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEmployeeDataTable = CType(MyBase.Clone,tblEmployeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEmployeeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnBirthDate = MyBase.Columns("BirthDate")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnPAddress = MyBase.Columns("PAddress")
            Me.columnCitizenShip = MyBase.Columns("CitizenShip")
            Me.columnContactNumber = MyBase.Columns("ContactNumber")
            Me.columnPlaceOfBirth = MyBase.Columns("PlaceOfBirth")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnBloodType = MyBase.Columns("BloodType")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSTATUSL = MyBase.Columns("STATUSL")
            Me.columnEmailAddress = MyBase.Columns("EmailAddress")
            Me._columnPag_IBIGIDNumber = MyBase.Columns("Pag-IBIGIDNumber")
            Me.columnGSISID = MyBase.Columns("GSISID")
            Me.columnPhilHealth = MyBase.Columns("PhilHealth")
            Me.columnSSS = MyBase.Columns("SSS")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnEmployeeStatus = MyBase.Columns("EmployeeStatus")
            Me.columnSecFirstName = MyBase.Columns("SecFirstName")
            Me.columnSecNameExtension = MyBase.Columns("SecNameExtension")
            Me.columnSecMiddleName = MyBase.Columns("SecMiddleName")
            Me.columnSecLastName = MyBase.Columns("SecLastName")
            Me.columnSecBirthdate = MyBase.Columns("SecBirthdate")
            Me.columnSecOccupation = MyBase.Columns("SecOccupation")
            Me.columnSecContactNumber = MyBase.Columns("SecContactNumber")
            Me.columnMoFirstName = MyBase.Columns("MoFirstName")
            Me.columnMoMiddleName = MyBase.Columns("MoMiddleName")
            Me.columnMoLastName = MyBase.Columns("MoLastName")
            Me.columnMoOccupation = MyBase.Columns("MoOccupation")
            Me.columnFaFirstName = MyBase.Columns("FaFirstName")
            Me.columnFaNameExtension = MyBase.Columns("FaNameExtension")
            Me.columnFaMiddleName = MyBase.Columns("FaMiddleName")
            Me.columnFaLastName = MyBase.Columns("FaLastName")
            Me.columnFaOccupation = MyBase.Columns("FaOccupation")
            Me.columnElementary = MyBase.Columns("Elementary")
            Me.columnHighSchool = MyBase.Columns("HighSchool")
            Me.columnCollege = MyBase.Columns("College")
            Me.columnVocationalTradeCourse = MyBase.Columns("VocationalTradeCourse")
            Me.columnDegreeCourse = MyBase.Columns("DegreeCourse")
            Me.columnDegreeCourse1 = MyBase.Columns("DegreeCourse1")
            Me.columnDegreeCourse2 = MyBase.Columns("DegreeCourse2")
            Me.columnDegreeCourse3 = MyBase.Columns("DegreeCourse3")
            Me.columnDegreeCourse4 = MyBase.Columns("DegreeCourse4")
            Me.columnElementaryYearGrad = MyBase.Columns("ElementaryYearGrad")
            Me.columnHighSchoolYearGrad = MyBase.Columns("HighSchoolYearGrad")
            Me.columnCollegeYearGrad = MyBase.Columns("CollegeYearGrad")
            Me.columnVocationalTradeCourseYearGrad = MyBase.Columns("VocationalTradeCourseYearGrad")
            Me.columnDegreeCourseYearGrad = MyBase.Columns("DegreeCourseYearGrad")
            Me.columnDegreeCourse1YearGrad = MyBase.Columns("DegreeCourse1YearGrad")
            Me.columnDegreeCourse2YearGrad = MyBase.Columns("DegreeCourse2YearGrad")
            Me.columnDegreeCourse3YearGrad = MyBase.Columns("DegreeCourse3YearGrad")
            Me.columnDegreeCourse4YearGrad = MyBase.Columns("DegreeCourse4YearGrad")
            Me.columnChildName1 = MyBase.Columns("ChildName1")
            Me.columnChildName2 = MyBase.Columns("ChildName2")
            Me.columnChildName3 = MyBase.Columns("ChildName3")
            Me.columnChildName4 = MyBase.Columns("ChildName4")
            Me.columnChildName5 = MyBase.Columns("ChildName5")
            Me.columnChildName6 = MyBase.Columns("ChildName6")
            Me.columnChildName7 = MyBase.Columns("ChildName7")
            Me.columnChildName8 = MyBase.Columns("ChildName8")
            Me.columnChildName9 = MyBase.Columns("ChildName9")
            Me.columnChildName10 = MyBase.Columns("ChildName10")
            Me.columnChildName1Age = MyBase.Columns("ChildName1Age")
            Me.columnChildName2Age = MyBase.Columns("ChildName2Age")
            Me.columnChildName3Age = MyBase.Columns("ChildName3Age")
            Me.columnChildName4Age = MyBase.Columns("ChildName4Age")
            Me.columnChildName5Age = MyBase.Columns("ChildName5Age")
            Me.columnChildName6Age = MyBase.Columns("ChildName6Age")
            Me.columnChildName7Age = MyBase.Columns("ChildName7Age")
            Me.columnChildName8Age = MyBase.Columns("ChildName8Age")
            Me.columnChildName9Age = MyBase.Columns("ChildName9Age")
            Me.columnChildName10Age = MyBase.Columns("ChildName10Age")
            Me.columntblPhoto = MyBase.Columns("tblPhoto")
        End Sub
        
    End Class
    
End Class
