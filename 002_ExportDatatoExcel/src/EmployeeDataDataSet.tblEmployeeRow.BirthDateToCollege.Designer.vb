Option Strict Off
Option Explicit On

Partial Public Class EmployeeDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEmployeeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEmployee As tblEmployeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.BirthDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDate' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.BirthDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.AgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.PAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAddress' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.PAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CitizenShip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.CitizenShipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CitizenShip' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.CitizenShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.ContactNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNumber' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.ContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlaceOfBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.PlaceOfBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceOfBirth' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.PlaceOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BloodType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.BloodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodType' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.BloodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUSL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.STATUSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUSL' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.STATUSLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAddress' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Pag_IBIGIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee._Pag_IBIGIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pag-IBIGIDNumber' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee._Pag_IBIGIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSISID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.GSISIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSISID' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.GSISIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhilHealth() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.PhilHealthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhilHealth' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.PhilHealthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSS() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSS' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.TINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIN' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmployeeStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.EmployeeStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeStatus' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.EmployeeStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecFirstName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecNameExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecNameExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecNameExtension' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecNameExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecMiddleName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecLastName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecBirthdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecBirthdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecBirthdate' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecBirthdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecOccupation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecOccupationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecOccupation' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecOccupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.SecContactNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecContactNumber' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.SecContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MoFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.MoFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoFirstName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.MoFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MoMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.MoMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoMiddleName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.MoMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MoLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.MoLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoLastName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.MoLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MoOccupation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.MoOccupationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoOccupation' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.MoOccupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.FaFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaFirstName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.FaFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaNameExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.FaNameExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaNameExtension' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.FaNameExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.FaMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaMiddleName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.FaMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.FaLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaLastName' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.FaLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaOccupation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.FaOccupationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaOccupation' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.FaOccupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Elementary() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.ElementaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementary' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.ElementaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HighSchool() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.HighSchoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HighSchool' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.HighSchoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property College() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployee.CollegeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'College' in table 'tblEmployee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployee.CollegeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
