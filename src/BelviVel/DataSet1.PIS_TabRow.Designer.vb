Option Strict Off
Option Explicit On

Namespace BelviVel
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PIS_TabRow
        Inherits Global.System.Data.DataRow
        
        Private tablePIS_Tab As PIS_TabDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePIS_Tab = CType(Me.Table,PIS_TabDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_emp_id() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_emp_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_emp_id' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_emp_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_emp_ssn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_emp_ssnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_emp_ssn' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_emp_ssnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_SUTA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_SUTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_SUTA' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_SUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Tmp() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_TmpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Tmp' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_TmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Position() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Position' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_PositionID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_PositionIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_PositionID' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_PositionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DeptID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DeptIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_DeptID' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DeptIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Function() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_FunctionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Function' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_FunctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Ethnicity() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_EthnicityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Ethnicity' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_EthnicityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_Tmp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.i_TmpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_Tmp' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.i_TmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_LastName' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_FirstName' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_MiddleName' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Address' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_City() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_City' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_State() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_State' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Zip' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Sex' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_HomePhone' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_EmergencyPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_EmergencyPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_EmergencyPhone' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_EmergencyPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Contact' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_HireDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_HireDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_HireDate' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_HireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_TermDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_TermDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_TermDate' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_TermDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_ReHireDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_ReHireDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_ReHireDate' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_ReHireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_BirthDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_BirthDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_BirthDate' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_BirthDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Department() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_DepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Department' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Title' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_Type' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_HoursPerWeek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.i_HoursPerWeekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_HoursPerWeek' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.i_HoursPerWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_FederalExemptions() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.i_FederalExemptionsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_FederalExemptions' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.i_FederalExemptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_FederalWHAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_FederalWHAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_FederalWHAmount' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_FederalWHAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i_StateExemptions() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.i_StateExemptionsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i_StateExemptions' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.i_StateExemptionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_StateWHAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_StateWHAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_StateWHAmount' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_StateWHAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_MaritalStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_MaritalStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_MaritalStatus' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_EmploymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_EmploymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_EmploymentStatus' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_EmploymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_TSADeductAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_TSADeductAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_TSADeductAmt' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_TSADeductAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_InsuranceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_InsuranceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_InsuranceAmt' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_InsuranceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_DentalAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_DentalAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_DentalAmt' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_DentalAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_VisionAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_VisionAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_VisionAmt' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_VisionAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_ExtraLifeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_ExtraLifeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_ExtraLifeAmt' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_ExtraLifeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.s_PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_PayType' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.s_PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_PayRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePIS_Tab.m_PayRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_PayRate' in table 'PIS_Tab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePIS_Tab.m_PayRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iss_emp_idNull() As Boolean
            Return Me.IsNull(Me.tablePIS_Tab.s_emp_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sets_emp_idNull()
            Me(Me.tablePIS_Tab.s_emp_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iss_emp_ssnNull() As Boolean
            Return Me.IsNull(Me.tablePIS_Tab.s_emp_ssnColumn)
        End Function
        
    End Class
    
End Class
End Namespace
