Namespace BelviVel
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIS_TabDataTable
        Inherits Global.System.Data.TypedTableBase(Of PIS_TabRow)
        
        Private columns_emp_id As Global.System.Data.DataColumn
        
        Private columns_emp_ssn As Global.System.Data.DataColumn
        
        Private columns_SUTA As Global.System.Data.DataColumn
        
        Private columns_Tmp As Global.System.Data.DataColumn
        
        Private columns_Position As Global.System.Data.DataColumn
        
        Private columns_PositionID As Global.System.Data.DataColumn
        
        Private columns_DeptID As Global.System.Data.DataColumn
        
        Private columns_Function As Global.System.Data.DataColumn
        
        Private columns_Ethnicity As Global.System.Data.DataColumn
        
        Private columni_Tmp As Global.System.Data.DataColumn
        
        Private columns_LastName As Global.System.Data.DataColumn
        
        Private columns_FirstName As Global.System.Data.DataColumn
        
        Private columns_MiddleName As Global.System.Data.DataColumn
        
        Private columns_Address As Global.System.Data.DataColumn
        
        Private columns_City As Global.System.Data.DataColumn
        
        Private columns_State As Global.System.Data.DataColumn
        
        Private columns_Zip As Global.System.Data.DataColumn
        
        Private columns_Sex As Global.System.Data.DataColumn
        
        Private columns_HomePhone As Global.System.Data.DataColumn
        
        Private columns_EmergencyPhone As Global.System.Data.DataColumn
        
        Private columns_Contact As Global.System.Data.DataColumn
        
        Private columns_HireDate As Global.System.Data.DataColumn
        
        Private columns_TermDate As Global.System.Data.DataColumn
        
        Private columns_ReHireDate As Global.System.Data.DataColumn
        
        Private columns_BirthDate As Global.System.Data.DataColumn
        
        Private columns_Department As Global.System.Data.DataColumn
        
        Private columns_Title As Global.System.Data.DataColumn
        
        Private columns_Type As Global.System.Data.DataColumn
        
        Private columni_HoursPerWeek As Global.System.Data.DataColumn
        
        Private columni_FederalExemptions As Global.System.Data.DataColumn
        
        Private columnm_FederalWHAmount As Global.System.Data.DataColumn
        
        Private columni_StateExemptions As Global.System.Data.DataColumn
        
        Private columnm_StateWHAmount As Global.System.Data.DataColumn
        
        Private columns_MaritalStatus As Global.System.Data.DataColumn
        
        Private columns_EmploymentStatus As Global.System.Data.DataColumn
        
        Private columnm_TSADeductAmt As Global.System.Data.DataColumn
        
        Private columnm_InsuranceAmt As Global.System.Data.DataColumn
        
        Private columnm_DentalAmt As Global.System.Data.DataColumn
        
        Private columnm_VisionAmt As Global.System.Data.DataColumn
        
        Private columnm_ExtraLifeAmt As Global.System.Data.DataColumn
        
        Private columns_PayType As Global.System.Data.DataColumn
        
        Private columnm_PayRate As Global.System.Data.DataColumn
        
        Private columns_DistAcct01 As Global.System.Data.DataColumn
        
        Private columns_DistAcct02 As Global.System.Data.DataColumn
        
        Private columns_DistAcct03 As Global.System.Data.DataColumn
        
        Private columns_DistAcct04 As Global.System.Data.DataColumn
        
        Private columns_DistAcct05 As Global.System.Data.DataColumn
        
        Private columns_DistAcct06 As Global.System.Data.DataColumn
        
        Private columns_DistAcct07 As Global.System.Data.DataColumn
        
        Private columns_DistAcct08 As Global.System.Data.DataColumn
        
        Private columns_DistAcct09 As Global.System.Data.DataColumn
        
        Private columns_DistAcct10 As Global.System.Data.DataColumn
        
        Private columns_DistAcct11 As Global.System.Data.DataColumn
        
        Private columns_DistAcct12 As Global.System.Data.DataColumn
        
        Private columns_DistAcct13 As Global.System.Data.DataColumn
        
        Private columns_DistAcct14 As Global.System.Data.DataColumn
        
        Private columns_DistAcct15 As Global.System.Data.DataColumn
        
        Private columns_DistAcct16 As Global.System.Data.DataColumn
        
        Private columns_DistAcct17 As Global.System.Data.DataColumn
        
        Private columns_DistAcct18 As Global.System.Data.DataColumn
        
        Private columns_DistAcct19 As Global.System.Data.DataColumn
        
        Private columns_DistAcct20 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt01 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt02 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt03 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt04 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt05 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt06 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt07 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt08 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt09 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt10 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt11 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt12 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt13 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt14 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt15 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt16 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt17 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt18 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt19 As Global.System.Data.DataColumn
        
        Private columnm_DistAmt20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PIS_Tab"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_emp_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_emp_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_emp_ssnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_emp_ssn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_SUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_SUTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_TmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Tmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Position
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_PositionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_PositionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DeptIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DeptID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_FunctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Function
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_EthnicityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Ethnicity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_TmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_Tmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_LastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_FirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_MiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Sex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_HomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_EmergencyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_EmergencyPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Contact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_HireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_HireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_TermDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_TermDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_ReHireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_ReHireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_BirthDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Department
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_HoursPerWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_HoursPerWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_FederalExemptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_FederalExemptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_FederalWHAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_FederalWHAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property i_StateExemptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni_StateExemptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_StateWHAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_StateWHAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_MaritalStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_EmploymentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_EmploymentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_TSADeductAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_TSADeductAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_InsuranceAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_InsuranceAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DentalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DentalAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_VisionAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_VisionAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_ExtraLifeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_ExtraLifeAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_PayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_PayRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_PayRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_DistAcct20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columns_DistAcct20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_DistAmt20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_DistAmt20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PIS_TabRow
            Get
                Return CType(Me.Rows(index),PIS_TabRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PIS_TabRowChanging As PIS_TabRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PIS_TabRowChanged As PIS_TabRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PIS_TabRowDeleting As PIS_TabRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PIS_TabRowDeleted As PIS_TabRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPIS_TabRow(ByVal row As PIS_TabRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPIS_TabRow( _
                    ByVal s_emp_id As String,  _
                    ByVal s_emp_ssn As String,  _
                    ByVal s_SUTA As String,  _
                    ByVal s_Tmp As String,  _
                    ByVal s_Position As String,  _
                    ByVal s_PositionID As String,  _
                    ByVal s_DeptID As String,  _
                    ByVal s_Function As String,  _
                    ByVal s_Ethnicity As String,  _
                    ByVal i_Tmp As Integer,  _
                    ByVal s_LastName As String,  _
                    ByVal s_FirstName As String,  _
                    ByVal s_MiddleName As String,  _
                    ByVal s_Address As String,  _
                    ByVal s_City As String,  _
                    ByVal s_State As String,  _
                    ByVal s_Zip As String,  _
                    ByVal s_Sex As String,  _
                    ByVal s_HomePhone As String,  _
                    ByVal s_EmergencyPhone As String,  _
                    ByVal s_Contact As String,  _
                    ByVal s_HireDate As String,  _
                    ByVal s_TermDate As String,  _
                    ByVal s_ReHireDate As String,  _
                    ByVal s_BirthDate As String,  _
                    ByVal s_Department As String,  _
                    ByVal s_Title As String,  _
                    ByVal s_Type As String,  _
                    ByVal i_HoursPerWeek As Integer,  _
                    ByVal i_FederalExemptions As Integer,  _
                    ByVal m_FederalWHAmount As Decimal,  _
                    ByVal i_StateExemptions As Integer,  _
                    ByVal m_StateWHAmount As Decimal,  _
                    ByVal s_MaritalStatus As String,  _
                    ByVal s_EmploymentStatus As String,  _
                    ByVal m_TSADeductAmt As Decimal,  _
                    ByVal m_InsuranceAmt As Decimal,  _
                    ByVal m_DentalAmt As Decimal,  _
                    ByVal m_VisionAmt As Decimal,  _
                    ByVal m_ExtraLifeAmt As Decimal,  _
                    ByVal s_PayType As String,  _
                    ByVal m_PayRate As Decimal,  _
                    ByVal s_DistAcct01 As String,  _
                    ByVal s_DistAcct02 As String,  _
                    ByVal s_DistAcct03 As String,  _
                    ByVal s_DistAcct04 As String,  _
                    ByVal s_DistAcct05 As String,  _
                    ByVal s_DistAcct06 As String,  _
                    ByVal s_DistAcct07 As String,  _
                    ByVal s_DistAcct08 As String,  _
                    ByVal s_DistAcct09 As String,  _
                    ByVal s_DistAcct10 As String,  _
                    ByVal s_DistAcct11 As String,  _
                    ByVal s_DistAcct12 As String,  _
                    ByVal s_DistAcct13 As String,  _
                    ByVal s_DistAcct14 As String,  _
                    ByVal s_DistAcct15 As String,  _
                    ByVal s_DistAcct16 As String,  _
                    ByVal s_DistAcct17 As String,  _
                    ByVal s_DistAcct18 As String,  _
                    ByVal s_DistAcct19 As String,  _
                    ByVal s_DistAcct20 As String,  _
                    ByVal m_DistAmt01 As Decimal,  _
                    ByVal m_DistAmt02 As Decimal,  _
                    ByVal m_DistAmt03 As Decimal,  _
                    ByVal m_DistAmt04 As Decimal,  _
                    ByVal m_DistAmt05 As Decimal,  _
                    ByVal m_DistAmt06 As Decimal,  _
                    ByVal m_DistAmt07 As Decimal,  _
                    ByVal m_DistAmt08 As Decimal,  _
                    ByVal m_DistAmt09 As Decimal,  _
                    ByVal m_DistAmt10 As Decimal,  _
                    ByVal m_DistAmt11 As Decimal,  _
                    ByVal m_DistAmt12 As Decimal,  _
                    ByVal m_DistAmt13 As Decimal,  _
                    ByVal m_DistAmt14 As Decimal,  _
                    ByVal m_DistAmt15 As Decimal,  _
                    ByVal m_DistAmt16 As Decimal,  _
                    ByVal m_DistAmt17 As Decimal,  _
                    ByVal m_DistAmt18 As Decimal,  _
                    ByVal m_DistAmt19 As Decimal,  _
                    ByVal m_DistAmt20 As Decimal) As PIS_TabRow
            Dim rowPIS_TabRow As PIS_TabRow = CType(Me.NewRow,PIS_TabRow)
            Dim columnValuesArray() As Object = New Object() {s_emp_id, s_emp_ssn, s_SUTA, s_Tmp, s_Position, s_PositionID, s_DeptID, s_Function, s_Ethnicity, i_Tmp, s_LastName, s_FirstName, s_MiddleName, s_Address, s_City, s_State, s_Zip, s_Sex, s_HomePhone, s_EmergencyPhone, s_Contact, s_HireDate, s_TermDate, s_ReHireDate, s_BirthDate, s_Department, s_Title, s_Type, i_HoursPerWeek, i_FederalExemptions, m_FederalWHAmount, i_StateExemptions, m_StateWHAmount, s_MaritalStatus, s_EmploymentStatus, m_TSADeductAmt, m_InsuranceAmt, m_DentalAmt, m_VisionAmt, m_ExtraLifeAmt, s_PayType, m_PayRate, s_DistAcct01, s_DistAcct02, s_DistAcct03, s_DistAcct04, s_DistAcct05, s_DistAcct06, s_DistAcct07, s_DistAcct08, s_DistAcct09, s_DistAcct10, s_DistAcct11, s_DistAcct12, s_DistAcct13, s_DistAcct14, s_DistAcct15, s_DistAcct16, s_DistAcct17, s_DistAcct18, s_DistAcct19, s_DistAcct20, m_DistAmt01, m_DistAmt02, m_DistAmt03, m_DistAmt04, m_DistAmt05, m_DistAmt06, m_DistAmt07, m_DistAmt08, m_DistAmt09, m_DistAmt10, m_DistAmt11, m_DistAmt12, m_DistAmt13, m_DistAmt14, m_DistAmt15, m_DistAmt16, m_DistAmt17, m_DistAmt18, m_DistAmt19, m_DistAmt20}
            rowPIS_TabRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPIS_TabRow)
            Return rowPIS_TabRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PIS_TabDataTable = CType(MyBase.Clone,PIS_TabDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PIS_TabDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columns_emp_id = MyBase.Columns("s_emp_id")
            Me.columns_emp_ssn = MyBase.Columns("s_emp_ssn")
            Me.columns_SUTA = MyBase.Columns("s_SUTA")
            Me.columns_Tmp = MyBase.Columns("s_Tmp")
            Me.columns_Position = MyBase.Columns("s_Position")
            Me.columns_PositionID = MyBase.Columns("s_PositionID")
            Me.columns_DeptID = MyBase.Columns("s_DeptID")
            Me.columns_Function = MyBase.Columns("s_Function")
            Me.columns_Ethnicity = MyBase.Columns("s_Ethnicity")
            Me.columni_Tmp = MyBase.Columns("i_Tmp")
            Me.columns_LastName = MyBase.Columns("s_LastName")
            Me.columns_FirstName = MyBase.Columns("s_FirstName")
            Me.columns_MiddleName = MyBase.Columns("s_MiddleName")
            Me.columns_Address = MyBase.Columns("s_Address")
            Me.columns_City = MyBase.Columns("s_City")
            Me.columns_State = MyBase.Columns("s_State")
            Me.columns_Zip = MyBase.Columns("s_Zip")
            Me.columns_Sex = MyBase.Columns("s_Sex")
            Me.columns_HomePhone = MyBase.Columns("s_HomePhone")
            Me.columns_EmergencyPhone = MyBase.Columns("s_EmergencyPhone")
            Me.columns_Contact = MyBase.Columns("s_Contact")
            Me.columns_HireDate = MyBase.Columns("s_HireDate")
            Me.columns_TermDate = MyBase.Columns("s_TermDate")
            Me.columns_ReHireDate = MyBase.Columns("s_ReHireDate")
            Me.columns_BirthDate = MyBase.Columns("s_BirthDate")
            Me.columns_Department = MyBase.Columns("s_Department")
            Me.columns_Title = MyBase.Columns("s_Title")
            Me.columns_Type = MyBase.Columns("s_Type")
            Me.columni_HoursPerWeek = MyBase.Columns("i_HoursPerWeek")
            Me.columni_FederalExemptions = MyBase.Columns("i_FederalExemptions")
            Me.columnm_FederalWHAmount = MyBase.Columns("m_FederalWHAmount")
            Me.columni_StateExemptions = MyBase.Columns("i_StateExemptions")
            Me.columnm_StateWHAmount = MyBase.Columns("m_StateWHAmount")
            Me.columns_MaritalStatus = MyBase.Columns("s_MaritalStatus")
            Me.columns_EmploymentStatus = MyBase.Columns("s_EmploymentStatus")
            Me.columnm_TSADeductAmt = MyBase.Columns("m_TSADeductAmt")
            Me.columnm_InsuranceAmt = MyBase.Columns("m_InsuranceAmt")
            Me.columnm_DentalAmt = MyBase.Columns("m_DentalAmt")
            Me.columnm_VisionAmt = MyBase.Columns("m_VisionAmt")
            Me.columnm_ExtraLifeAmt = MyBase.Columns("m_ExtraLifeAmt")
            Me.columns_PayType = MyBase.Columns("s_PayType")
            Me.columnm_PayRate = MyBase.Columns("m_PayRate")
            Me.columns_DistAcct01 = MyBase.Columns("s_DistAcct01")
            Me.columns_DistAcct02 = MyBase.Columns("s_DistAcct02")
            Me.columns_DistAcct03 = MyBase.Columns("s_DistAcct03")
            Me.columns_DistAcct04 = MyBase.Columns("s_DistAcct04")
            Me.columns_DistAcct05 = MyBase.Columns("s_DistAcct05")
            Me.columns_DistAcct06 = MyBase.Columns("s_DistAcct06")
            Me.columns_DistAcct07 = MyBase.Columns("s_DistAcct07")
            Me.columns_DistAcct08 = MyBase.Columns("s_DistAcct08")
            Me.columns_DistAcct09 = MyBase.Columns("s_DistAcct09")
            Me.columns_DistAcct10 = MyBase.Columns("s_DistAcct10")
            Me.columns_DistAcct11 = MyBase.Columns("s_DistAcct11")
            Me.columns_DistAcct12 = MyBase.Columns("s_DistAcct12")
            Me.columns_DistAcct13 = MyBase.Columns("s_DistAcct13")
            Me.columns_DistAcct14 = MyBase.Columns("s_DistAcct14")
            Me.columns_DistAcct15 = MyBase.Columns("s_DistAcct15")
            Me.columns_DistAcct16 = MyBase.Columns("s_DistAcct16")
            Me.columns_DistAcct17 = MyBase.Columns("s_DistAcct17")
            Me.columns_DistAcct18 = MyBase.Columns("s_DistAcct18")
            Me.columns_DistAcct19 = MyBase.Columns("s_DistAcct19")
            Me.columns_DistAcct20 = MyBase.Columns("s_DistAcct20")
            Me.columnm_DistAmt01 = MyBase.Columns("m_DistAmt01")
            Me.columnm_DistAmt02 = MyBase.Columns("m_DistAmt02")
            Me.columnm_DistAmt03 = MyBase.Columns("m_DistAmt03")
            Me.columnm_DistAmt04 = MyBase.Columns("m_DistAmt04")
            Me.columnm_DistAmt05 = MyBase.Columns("m_DistAmt05")
            Me.columnm_DistAmt06 = MyBase.Columns("m_DistAmt06")
            Me.columnm_DistAmt07 = MyBase.Columns("m_DistAmt07")
            Me.columnm_DistAmt08 = MyBase.Columns("m_DistAmt08")
            Me.columnm_DistAmt09 = MyBase.Columns("m_DistAmt09")
            Me.columnm_DistAmt10 = MyBase.Columns("m_DistAmt10")
            Me.columnm_DistAmt11 = MyBase.Columns("m_DistAmt11")
            Me.columnm_DistAmt12 = MyBase.Columns("m_DistAmt12")
            Me.columnm_DistAmt13 = MyBase.Columns("m_DistAmt13")
            Me.columnm_DistAmt14 = MyBase.Columns("m_DistAmt14")
            Me.columnm_DistAmt15 = MyBase.Columns("m_DistAmt15")
            Me.columnm_DistAmt16 = MyBase.Columns("m_DistAmt16")
            Me.columnm_DistAmt17 = MyBase.Columns("m_DistAmt17")
            Me.columnm_DistAmt18 = MyBase.Columns("m_DistAmt18")
            Me.columnm_DistAmt19 = MyBase.Columns("m_DistAmt19")
            Me.columnm_DistAmt20 = MyBase.Columns("m_DistAmt20")
        End Sub
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PIS_TabRowChangeEventHandler(ByVal sender As Object, ByVal e As PIS_TabRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PIS_TabRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PIS_TabRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PIS_TabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PIS_TabRow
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
End Namespace
