Namespace BelviVel
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PIS_TabDataTable
        Inherits Global.System.Data.TypedTableBase(Of PIS_TabRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columns_emp_id = New Global.System.Data.DataColumn("s_emp_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_emp_id)
            Me.columns_emp_ssn = New Global.System.Data.DataColumn("s_emp_ssn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_emp_ssn)
            Me.columns_SUTA = New Global.System.Data.DataColumn("s_SUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_SUTA)
            Me.columns_Tmp = New Global.System.Data.DataColumn("s_Tmp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Tmp)
            Me.columns_Position = New Global.System.Data.DataColumn("s_Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Position)
            Me.columns_PositionID = New Global.System.Data.DataColumn("s_PositionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_PositionID)
            Me.columns_DeptID = New Global.System.Data.DataColumn("s_DeptID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DeptID)
            Me.columns_Function = New Global.System.Data.DataColumn("s_Function", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Function)
            Me.columns_Ethnicity = New Global.System.Data.DataColumn("s_Ethnicity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Ethnicity)
            Me.columni_Tmp = New Global.System.Data.DataColumn("i_Tmp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_Tmp)
            Me.columns_LastName = New Global.System.Data.DataColumn("s_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_LastName)
            Me.columns_FirstName = New Global.System.Data.DataColumn("s_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_FirstName)
            Me.columns_MiddleName = New Global.System.Data.DataColumn("s_MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_MiddleName)
            Me.columns_Address = New Global.System.Data.DataColumn("s_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Address)
            Me.columns_City = New Global.System.Data.DataColumn("s_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_City)
            Me.columns_State = New Global.System.Data.DataColumn("s_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_State)
            Me.columns_Zip = New Global.System.Data.DataColumn("s_Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Zip)
            Me.columns_Sex = New Global.System.Data.DataColumn("s_Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Sex)
            Me.columns_HomePhone = New Global.System.Data.DataColumn("s_HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_HomePhone)
            Me.columns_EmergencyPhone = New Global.System.Data.DataColumn("s_EmergencyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_EmergencyPhone)
            Me.columns_Contact = New Global.System.Data.DataColumn("s_Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Contact)
            Me.columns_HireDate = New Global.System.Data.DataColumn("s_HireDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_HireDate)
            Me.columns_TermDate = New Global.System.Data.DataColumn("s_TermDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_TermDate)
            Me.columns_ReHireDate = New Global.System.Data.DataColumn("s_ReHireDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ReHireDate)
            Me.columns_BirthDate = New Global.System.Data.DataColumn("s_BirthDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_BirthDate)
            Me.columns_Department = New Global.System.Data.DataColumn("s_Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Department)
            Me.columns_Title = New Global.System.Data.DataColumn("s_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Title)
            Me.columns_Type = New Global.System.Data.DataColumn("s_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Type)
            Me.columni_HoursPerWeek = New Global.System.Data.DataColumn("i_HoursPerWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_HoursPerWeek)
            Me.columni_FederalExemptions = New Global.System.Data.DataColumn("i_FederalExemptions", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_FederalExemptions)
            Me.columnm_FederalWHAmount = New Global.System.Data.DataColumn("m_FederalWHAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_FederalWHAmount)
            Me.columni_StateExemptions = New Global.System.Data.DataColumn("i_StateExemptions", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni_StateExemptions)
            Me.columnm_StateWHAmount = New Global.System.Data.DataColumn("m_StateWHAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_StateWHAmount)
            Me.columns_MaritalStatus = New Global.System.Data.DataColumn("s_MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_MaritalStatus)
            Me.columns_EmploymentStatus = New Global.System.Data.DataColumn("s_EmploymentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_EmploymentStatus)
            Me.columnm_TSADeductAmt = New Global.System.Data.DataColumn("m_TSADeductAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_TSADeductAmt)
            Me.columnm_InsuranceAmt = New Global.System.Data.DataColumn("m_InsuranceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_InsuranceAmt)
            Me.columnm_DentalAmt = New Global.System.Data.DataColumn("m_DentalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DentalAmt)
            Me.columnm_VisionAmt = New Global.System.Data.DataColumn("m_VisionAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_VisionAmt)
            Me.columnm_ExtraLifeAmt = New Global.System.Data.DataColumn("m_ExtraLifeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_ExtraLifeAmt)
            Me.columns_PayType = New Global.System.Data.DataColumn("s_PayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_PayType)
            Me.columnm_PayRate = New Global.System.Data.DataColumn("m_PayRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_PayRate)
            Me.columns_DistAcct01 = New Global.System.Data.DataColumn("s_DistAcct01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct01)
            Me.columns_DistAcct02 = New Global.System.Data.DataColumn("s_DistAcct02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct02)
            Me.columns_DistAcct03 = New Global.System.Data.DataColumn("s_DistAcct03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct03)
            Me.columns_DistAcct04 = New Global.System.Data.DataColumn("s_DistAcct04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct04)
            Me.columns_DistAcct05 = New Global.System.Data.DataColumn("s_DistAcct05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct05)
            Me.columns_DistAcct06 = New Global.System.Data.DataColumn("s_DistAcct06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct06)
            Me.columns_DistAcct07 = New Global.System.Data.DataColumn("s_DistAcct07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct07)
            Me.columns_DistAcct08 = New Global.System.Data.DataColumn("s_DistAcct08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct08)
            Me.columns_DistAcct09 = New Global.System.Data.DataColumn("s_DistAcct09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct09)
            Me.columns_DistAcct10 = New Global.System.Data.DataColumn("s_DistAcct10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct10)
            Me.columns_DistAcct11 = New Global.System.Data.DataColumn("s_DistAcct11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct11)
            Me.columns_DistAcct12 = New Global.System.Data.DataColumn("s_DistAcct12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct12)
            Me.columns_DistAcct13 = New Global.System.Data.DataColumn("s_DistAcct13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct13)
            Me.columns_DistAcct14 = New Global.System.Data.DataColumn("s_DistAcct14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct14)
            Me.columns_DistAcct15 = New Global.System.Data.DataColumn("s_DistAcct15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct15)
            Me.columns_DistAcct16 = New Global.System.Data.DataColumn("s_DistAcct16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct16)
            Me.columns_DistAcct17 = New Global.System.Data.DataColumn("s_DistAcct17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct17)
            Me.columns_DistAcct18 = New Global.System.Data.DataColumn("s_DistAcct18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct18)
            Me.columns_DistAcct19 = New Global.System.Data.DataColumn("s_DistAcct19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct19)
            Me.columns_DistAcct20 = New Global.System.Data.DataColumn("s_DistAcct20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_DistAcct20)
            Me.columnm_DistAmt01 = New Global.System.Data.DataColumn("m_DistAmt01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt01)
            Me.columnm_DistAmt02 = New Global.System.Data.DataColumn("m_DistAmt02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt02)
            Me.columnm_DistAmt03 = New Global.System.Data.DataColumn("m_DistAmt03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt03)
            Me.columnm_DistAmt04 = New Global.System.Data.DataColumn("m_DistAmt04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt04)
            Me.columnm_DistAmt05 = New Global.System.Data.DataColumn("m_DistAmt05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt05)
            Me.columnm_DistAmt06 = New Global.System.Data.DataColumn("m_DistAmt06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt06)
            Me.columnm_DistAmt07 = New Global.System.Data.DataColumn("m_DistAmt07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt07)
            Me.columnm_DistAmt08 = New Global.System.Data.DataColumn("m_DistAmt08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt08)
            Me.columnm_DistAmt09 = New Global.System.Data.DataColumn("m_DistAmt09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt09)
            Me.columnm_DistAmt10 = New Global.System.Data.DataColumn("m_DistAmt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt10)
            Me.columnm_DistAmt11 = New Global.System.Data.DataColumn("m_DistAmt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt11)
            Me.columnm_DistAmt12 = New Global.System.Data.DataColumn("m_DistAmt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt12)
            Me.columnm_DistAmt13 = New Global.System.Data.DataColumn("m_DistAmt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt13)
            Me.columnm_DistAmt14 = New Global.System.Data.DataColumn("m_DistAmt14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt14)
            Me.columnm_DistAmt15 = New Global.System.Data.DataColumn("m_DistAmt15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt15)
            Me.columnm_DistAmt16 = New Global.System.Data.DataColumn("m_DistAmt16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt16)
            Me.columnm_DistAmt17 = New Global.System.Data.DataColumn("m_DistAmt17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt17)
            Me.columnm_DistAmt18 = New Global.System.Data.DataColumn("m_DistAmt18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt18)
            Me.columnm_DistAmt19 = New Global.System.Data.DataColumn("m_DistAmt19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt19)
            Me.columnm_DistAmt20 = New Global.System.Data.DataColumn("m_DistAmt20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_DistAmt20)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPIS_TabRow() As PIS_TabRow
            Return CType(Me.NewRow,PIS_TabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PIS_TabRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PIS_TabRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PIS_TabRowChanged(Me, New PIS_TabRowChangeEvent(CType(e.Row,PIS_TabRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PIS_TabRowChanging(Me, New PIS_TabRowChangeEvent(CType(e.Row,PIS_TabRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PIS_TabRowDeleted(Me, New PIS_TabRowChangeEvent(CType(e.Row,PIS_TabRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PIS_TabRowDeleting(Me, New PIS_TabRowChangeEvent(CType(e.Row,PIS_TabRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePIS_TabRow(ByVal row As PIS_TabRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PIS_TabDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    
End Class
End Namespace
