Option Strict Off
Option Explicit On

Partial Public Class EmployeeDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEmployeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEmployeeRow)
        
        Private columnEmployeeNumber As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMiddleName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnBirthDate As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnPAddress As Global.System.Data.DataColumn
        
        Private columnCitizenShip As Global.System.Data.DataColumn
        
        Private columnContactNumber As Global.System.Data.DataColumn
        
        Private columnPlaceOfBirth As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnBloodType As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSTATUSL As Global.System.Data.DataColumn
        
        Private columnEmailAddress As Global.System.Data.DataColumn
        
        Private _columnPag_IBIGIDNumber As Global.System.Data.DataColumn
        
        Private columnGSISID As Global.System.Data.DataColumn
        
        Private columnPhilHealth As Global.System.Data.DataColumn
        
        Private columnSSS As Global.System.Data.DataColumn
        
        Private columnTIN As Global.System.Data.DataColumn
        
        Private columnEmployeeStatus As Global.System.Data.DataColumn
        
        Private columnSecFirstName As Global.System.Data.DataColumn
        
        Private columnSecNameExtension As Global.System.Data.DataColumn
        
        Private columnSecMiddleName As Global.System.Data.DataColumn
        
        Private columnSecLastName As Global.System.Data.DataColumn
        
        Private columnSecBirthdate As Global.System.Data.DataColumn
        
        Private columnSecOccupation As Global.System.Data.DataColumn
        
        Private columnSecContactNumber As Global.System.Data.DataColumn
        
        Private columnMoFirstName As Global.System.Data.DataColumn
        
        Private columnMoMiddleName As Global.System.Data.DataColumn
        
        Private columnMoLastName As Global.System.Data.DataColumn
        
        Private columnMoOccupation As Global.System.Data.DataColumn
        
        Private columnFaFirstName As Global.System.Data.DataColumn
        
        Private columnFaNameExtension As Global.System.Data.DataColumn
        
        Private columnFaMiddleName As Global.System.Data.DataColumn
        
        Private columnFaLastName As Global.System.Data.DataColumn
        
        Private columnFaOccupation As Global.System.Data.DataColumn
        
        Private columnElementary As Global.System.Data.DataColumn
        
        Private columnHighSchool As Global.System.Data.DataColumn
        
        Private columnCollege As Global.System.Data.DataColumn
        
        Private columnVocationalTradeCourse As Global.System.Data.DataColumn
        
        Private columnDegreeCourse As Global.System.Data.DataColumn
        
        Private columnDegreeCourse1 As Global.System.Data.DataColumn
        
        Private columnDegreeCourse2 As Global.System.Data.DataColumn
        
        Private columnDegreeCourse3 As Global.System.Data.DataColumn
        
        Private columnDegreeCourse4 As Global.System.Data.DataColumn
        
        Private columnElementaryYearGrad As Global.System.Data.DataColumn
        
        Private columnHighSchoolYearGrad As Global.System.Data.DataColumn
        
        Private columnCollegeYearGrad As Global.System.Data.DataColumn
        
        Private columnVocationalTradeCourseYearGrad As Global.System.Data.DataColumn
        
        Private columnDegreeCourseYearGrad As Global.System.Data.DataColumn
        
        Private columnDegreeCourse1YearGrad As Global.System.Data.DataColumn
        
        Private columnDegreeCourse2YearGrad As Global.System.Data.DataColumn
        
        Private columnDegreeCourse3YearGrad As Global.System.Data.DataColumn
        
        Private columnDegreeCourse4YearGrad As Global.System.Data.DataColumn
        
        Private columnChildName1 As Global.System.Data.DataColumn
        
        Private columnChildName2 As Global.System.Data.DataColumn
        
        Private columnChildName3 As Global.System.Data.DataColumn
        
        Private columnChildName4 As Global.System.Data.DataColumn
        
        Private columnChildName5 As Global.System.Data.DataColumn
        
        Private columnChildName6 As Global.System.Data.DataColumn
        
        Private columnChildName7 As Global.System.Data.DataColumn
        
        Private columnChildName8 As Global.System.Data.DataColumn
        
        Private columnChildName9 As Global.System.Data.DataColumn
        
        Private columnChildName10 As Global.System.Data.DataColumn
        
        Private columnChildName1Age As Global.System.Data.DataColumn
        
        Private columnChildName2Age As Global.System.Data.DataColumn
        
        Private columnChildName3Age As Global.System.Data.DataColumn
        
        Private columnChildName4Age As Global.System.Data.DataColumn
        
        Private columnChildName5Age As Global.System.Data.DataColumn
        
        Private columnChildName6Age As Global.System.Data.DataColumn
        
        Private columnChildName7Age As Global.System.Data.DataColumn
        
        Private columnChildName8Age As Global.System.Data.DataColumn
        
        Private columnChildName9Age As Global.System.Data.DataColumn
        
        Private columnChildName10Age As Global.System.Data.DataColumn
        
        Private columntblPhoto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEmployee"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CitizenShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenShip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlaceOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BloodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUSL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Pag_IBIGIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPag_IBIGIDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GSISIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSISID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhilHealthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhilHealth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecNameExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecNameExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecBirthdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecBirthdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecOccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecOccupation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecContactNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecContactNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MoFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MoMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MoLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MoOccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoOccupation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaNameExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaNameExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaMiddleName
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnBirthDate = New Global.System.Data.DataColumn("BirthDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDate)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnPAddress = New Global.System.Data.DataColumn("PAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAddress)
            Me.columnCitizenShip = New Global.System.Data.DataColumn("CitizenShip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenShip)
            Me.columnContactNumber = New Global.System.Data.DataColumn("ContactNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNumber)
            Me.columnPlaceOfBirth = New Global.System.Data.DataColumn("PlaceOfBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfBirth)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnBloodType = New Global.System.Data.DataColumn("BloodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloodType)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSTATUSL = New Global.System.Data.DataColumn("STATUSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUSL)
            Me.columnEmailAddress = New Global.System.Data.DataColumn("EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAddress)
            Me._columnPag_IBIGIDNumber = New Global.System.Data.DataColumn("Pag-IBIGIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnPag_IBIGIDNumber)
            Me.columnGSISID = New Global.System.Data.DataColumn("GSISID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSISID)
            Me.columnPhilHealth = New Global.System.Data.DataColumn("PhilHealth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhilHealth)
            Me.columnSSS = New Global.System.Data.DataColumn("SSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSS)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnEmployeeStatus = New Global.System.Data.DataColumn("EmployeeStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeStatus)
            Me.columnSecFirstName = New Global.System.Data.DataColumn("SecFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFirstName)
            Me.columnSecNameExtension = New Global.System.Data.DataColumn("SecNameExtension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecNameExtension)
            Me.columnSecMiddleName = New Global.System.Data.DataColumn("SecMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecMiddleName)
            Me.columnSecLastName = New Global.System.Data.DataColumn("SecLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecLastName)
            Me.columnSecBirthdate = New Global.System.Data.DataColumn("SecBirthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecBirthdate)
            Me.columnSecOccupation = New Global.System.Data.DataColumn("SecOccupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecOccupation)
            Me.columnSecContactNumber = New Global.System.Data.DataColumn("SecContactNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecContactNumber)
            Me.columnMoFirstName = New Global.System.Data.DataColumn("MoFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoFirstName)
            Me.columnMoMiddleName = New Global.System.Data.DataColumn("MoMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoMiddleName)
            Me.columnMoLastName = New Global.System.Data.DataColumn("MoLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoLastName)
            Me.columnMoOccupation = New Global.System.Data.DataColumn("MoOccupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoOccupation)
            Me.columnFaFirstName = New Global.System.Data.DataColumn("FaFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaFirstName)
            Me.columnFaNameExtension = New Global.System.Data.DataColumn("FaNameExtension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaNameExtension)
            Me.columnFaMiddleName = New Global.System.Data.DataColumn("FaMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaMiddleName)
            Me.columnFaLastName = New Global.System.Data.DataColumn("FaLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaLastName)
            Me.columnFaOccupation = New Global.System.Data.DataColumn("FaOccupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaOccupation)
            Me.columnElementary = New Global.System.Data.DataColumn("Elementary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementary)
            Me.columnHighSchool = New Global.System.Data.DataColumn("HighSchool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighSchool)
            Me.columnCollege = New Global.System.Data.DataColumn("College", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollege)
            Me.columnVocationalTradeCourse = New Global.System.Data.DataColumn("VocationalTradeCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVocationalTradeCourse)
            Me.columnDegreeCourse = New Global.System.Data.DataColumn("DegreeCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse)
            Me.columnDegreeCourse1 = New Global.System.Data.DataColumn("DegreeCourse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse1)
            Me.columnDegreeCourse2 = New Global.System.Data.DataColumn("DegreeCourse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse2)
            Me.columnDegreeCourse3 = New Global.System.Data.DataColumn("DegreeCourse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse3)
            Me.columnDegreeCourse4 = New Global.System.Data.DataColumn("DegreeCourse4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse4)
            Me.columnElementaryYearGrad = New Global.System.Data.DataColumn("ElementaryYearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementaryYearGrad)
            Me.columnHighSchoolYearGrad = New Global.System.Data.DataColumn("HighSchoolYearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighSchoolYearGrad)
            Me.columnCollegeYearGrad = New Global.System.Data.DataColumn("CollegeYearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollegeYearGrad)
            Me.columnVocationalTradeCourseYearGrad = New Global.System.Data.DataColumn("VocationalTradeCourseYearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVocationalTradeCourseYearGrad)
            Me.columnDegreeCourseYearGrad = New Global.System.Data.DataColumn("DegreeCourseYearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourseYearGrad)
            Me.columnDegreeCourse1YearGrad = New Global.System.Data.DataColumn("DegreeCourse1YearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse1YearGrad)
            Me.columnDegreeCourse2YearGrad = New Global.System.Data.DataColumn("DegreeCourse2YearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse2YearGrad)
            Me.columnDegreeCourse3YearGrad = New Global.System.Data.DataColumn("DegreeCourse3YearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse3YearGrad)
            Me.columnDegreeCourse4YearGrad = New Global.System.Data.DataColumn("DegreeCourse4YearGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreeCourse4YearGrad)
            Me.columnChildName1 = New Global.System.Data.DataColumn("ChildName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName1)
            Me.columnChildName2 = New Global.System.Data.DataColumn("ChildName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName2)
            Me.columnChildName3 = New Global.System.Data.DataColumn("ChildName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName3)
            Me.columnChildName4 = New Global.System.Data.DataColumn("ChildName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName4)
            Me.columnChildName5 = New Global.System.Data.DataColumn("ChildName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName5)
            Me.columnChildName6 = New Global.System.Data.DataColumn("ChildName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName6)
            Me.columnChildName7 = New Global.System.Data.DataColumn("ChildName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName7)
            Me.columnChildName8 = New Global.System.Data.DataColumn("ChildName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName8)
            Me.columnChildName9 = New Global.System.Data.DataColumn("ChildName9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName9)
            Me.columnChildName10 = New Global.System.Data.DataColumn("ChildName10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName10)
            Me.columnChildName1Age = New Global.System.Data.DataColumn("ChildName1Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName1Age)
            Me.columnChildName2Age = New Global.System.Data.DataColumn("ChildName2Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName2Age)
            Me.columnChildName3Age = New Global.System.Data.DataColumn("ChildName3Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName3Age)
            Me.columnChildName4Age = New Global.System.Data.DataColumn("ChildName4Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName4Age)
            Me.columnChildName5Age = New Global.System.Data.DataColumn("ChildName5Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName5Age)
            Me.columnChildName6Age = New Global.System.Data.DataColumn("ChildName6Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName6Age)
            Me.columnChildName7Age = New Global.System.Data.DataColumn("ChildName7Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName7Age)
            Me.columnChildName8Age = New Global.System.Data.DataColumn("ChildName8Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName8Age)
            Me.columnChildName9Age = New Global.System.Data.DataColumn("ChildName9Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName9Age)
            Me.columnChildName10Age = New Global.System.Data.DataColumn("ChildName10Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildName10Age)
            Me.columntblPhoto = New Global.System.Data.DataColumn("tblPhoto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblPhoto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmployeeNumber}, true))
            Me.columnEmployeeNumber.AllowDBNull = false
            Me.columnEmployeeNumber.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEmployeeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEmployeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEmployeeRowChanged(Me, New tblEmployeeRowChangeEvent(CType(e.Row,tblEmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEmployeeRowChanging(Me, New tblEmployeeRowChangeEvent(CType(e.Row,tblEmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEmployeeRowDeleted(Me, New tblEmployeeRowChangeEvent(CType(e.Row,tblEmployeeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEmployeeRowDeleting(Me, New tblEmployeeRowChangeEvent(CType(e.Row,tblEmployeeRow), e.Action))
        End Sub
        
    End Class
    
    Partial Public Class tblEmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEmployee = CType(Me.Table,tblEmployeeDataTable)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblEmployeeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEmployeeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblEmployeeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblEmployeeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblEmployeeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tblEmployeeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
