' Collects payroll data for employees picked in a list box, writes it to an XML file, and then
' opens a Crystal report in the embedded viewer. Main_Shown initializes the FE_API session held in
' AFNAPI and fills the list through LoadEmployeeList. Every later read uses that session's
' SessionContext, so nothing here works until that Init succeeds. btnTestGo_Click builds position
' and department lookups, walks the whole employee collection, and gathers details only for
' employees whose id matches a selected entry. It writes one PISObj element for each of them under
' a PIS root, and after the file is closed ShowReport swaps the Go and Reset buttons and loads
' PISReport.rpt.
Imports System.IO
Imports System.Xml
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace BelviVel
''' <summary>
''' Windows form that owns one FE_API session and reads every payroll collection through it. The
''' list box entries it builds are parsed back by the report handler, so the two methods share a
''' text format.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Shared API session, created when the form is and initialized once in Main_Shown.
    ''' LoadValidPYPositions, LoadValidPYDepartments, LoadEmployeeList and btnTestGo_Click all pass
    ''' its SessionContext to Init, so they depend on that earlier Init having returned True.
    ''' </summary>
    Private AFNAPI As New AFNDotNetAPI.FE_API()


    ''' <summary>
    ''' Produces the report data. It checks that something is selected, makes sure the output
    ''' folders exist, and opens the XML writer. It then builds the lookups, scans all employees and
    ''' writes one PISObj per matching employee before handing off to ShowReport. The XML file is
    ''' fully written and closed before the report is loaded.
    ''' </summary>
    Private Sub btnTestGo_Click(sender As Object, e As EventArgs) Handles btnTestGo.Click

        ' The instance made here is replaced by the For Each loop variable on the first pass, so
        ' only the loop's objects are read.
        Dim objEmployee As New PYDotNetAPI.CPYEmployee
        Dim objEmployees As New PYDotNetAPI.CPYEmployees
        Dim listNames As ListBox.SelectedObjectCollection
        Dim objBBPhone As PYDotNetAPI.IBBPhone
        Dim objBBPhones As PYDotNetAPI.IBBPhonesAPI
        Dim objEvent As PYDotNetAPI.CPYEvent
        Dim objContact As PYDotNetAPI.CPYEmployeeContact
        Dim objAtt As PYDotNetAPI.IBBAttribute
        ' objDeds and objPays are created once and reused for every selected employee; each pass
        ' calls Init and sets a new filter before enumerating.
        Dim objDeds As New PYDotNetAPI.CPYEmpDeds
        Dim objDed As New PYDotNetAPI.CPYEmpDed
        Dim objPays As New PYDotNetAPI.CPYEmployeePayTypes
        Dim objPay As PYDotNetAPI.CPYEmployeePayType
        Dim objDists As PYDotNetAPI.IBBDistributions
        Dim objDist As PYDotNetAPI.IBBDistribution

        ' s_emp_id is the user-defined id matched against list box text. s_PY7EmpID is the
        ' internal id used in the deduction and compensation filters.
        Dim s_emp_id As String
        Dim s_PY7EmpID As String
        Dim s_emp_ssn As String
        Dim s_SUTA As String
        Dim s_Tmp As String
        Dim s_PositionID As String
        Dim s_DeptID As String
        Dim s_Function As String
        Dim s_Ethnicity As String
        Dim i_Tmp As Integer
        Dim s_LastName As String
        Dim s_FirstName As String
        Dim s_MiddleName As String
        Dim s_Address As String
        Dim s_Address2 As String
        Dim s_City As String
        Dim s_State As String
        Dim s_Zip As String
        Dim s_Sex As String
        Dim s_HomePhone As String
        Dim s_EmergencyPhone As String
        Dim s_Contact As String
        Dim s_HireDate As String
        Dim s_TermDate As String
        Dim s_ReHireDate As String
        Dim s_BenefitDate As String
        ' Declared as Object so whatever the name and position fields return can be stored as is
        ' and later handed to WriteElementString, which converts it to text.
        Dim s_BirthDate As Object
        Dim s_Position As String
        Dim s_Department As String
        Dim s_Title As Object
        Dim s_Type As Object
        Dim i_HoursPerWeek As Integer
        Dim i_FederalExemptions As Integer
        Dim m_FederalWHAmount As Decimal
        Dim i_StateExemptions As Integer
        Dim m_StateWHAmount As Decimal
        Dim s_MaritalStatus As String
        Dim s_EmploymentStatus As String
        Dim s_CurrentStatus As String
        Dim m_TSADeductAmt As Decimal
        Dim m_InsuranceAmt As Decimal
        Dim m_DentalAmt As Decimal
        Dim m_VisionAmt As Decimal
        Dim m_ExtraLifeAmt As Decimal
        Dim m_ChildSupportAmt As Decimal
        Dim m_UnitedWayAmt As Decimal
        Dim s_PayType As String
        Dim s_ExemptionStatus As String
        Dim m_PayRate As Decimal
        Dim s_DistAcct01 As String
        Dim s_DistAcct02 As String
        Dim s_DistAcct03 As String
        Dim s_DistAcct04 As String
        Dim s_DistAcct05 As String
        Dim s_DistAcct06 As String
        Dim s_DistAcct07 As String
        Dim s_DistAcct08 As String
        Dim s_DistAcct09 As String
        Dim s_DistAcct10 As String
        Dim s_DistAcct11 As String
        Dim s_DistAcct12 As String
        Dim s_DistAcct13 As String
        Dim s_DistAcct14 As String
        Dim s_DistAcct15 As String
        Dim s_DistAcct16 As String
        Dim s_DistAcct17 As String
        Dim s_DistAcct18 As String
        Dim s_DistAcct19 As String
        Dim s_DistAcct20 As String
        Dim m_DistAmt01 As Decimal
        Dim m_DistAmt02 As Decimal
        Dim m_DistAmt03 As Decimal
        Dim m_DistAmt04 As Decimal
        Dim m_DistAmt05 As Decimal
        Dim m_DistAmt06 As Decimal
        Dim m_DistAmt07 As Decimal
        Dim m_DistAmt08 As Decimal
        Dim m_DistAmt09 As Decimal
        Dim m_DistAmt10 As Decimal
        Dim m_DistAmt11 As Decimal
        Dim m_DistAmt12 As Decimal
        Dim m_DistAmt13 As Decimal
        Dim m_DistAmt14 As Decimal
        Dim m_DistAmt15 As Decimal
        Dim m_DistAmt16 As Decimal
        Dim m_DistAmt17 As Decimal
        Dim m_DistAmt18 As Decimal
        Dim m_DistAmt19 As Decimal
        Dim m_DistAmt20 As Decimal
        ' Scratch amount for the distribution currently being read; it is copied into one of the
        ' twenty numbered slots.
        Dim m_DistAmt As Decimal


        ' i first holds the selection count and is later reused as the 1-based distribution slot
        ' counter for each employee.
        Dim i As Integer
        ' Zero-based position of "/" in a selected list entry; it separates the display name from
        ' the id.
        Dim index As Integer
        ' State for choosing the pay rate: the validity bounds of the current record, the latest
        ' accepted start date, and whether the record covers the run time.
        Dim dtValidThroughDate As Date
        Dim dtMaxValidityStartDate As Date
        Dim dtValidityStartDate As Date
        Dim bInValidRange As Boolean

        '============================================================================
        'Let's get the list of employess from the selected lisbox
        listNames = listBoxEmployees.SelectedItems
        ' A count of zero stops the run before any folder, file or API collection is touched.
        i = listNames.Count
        If i = 0 Then
            MsgBox("Please select at leaste 1 employee from the employee list.")
            Exit Sub

        End If

        ' Start-up defaults. The same reset is repeated at the top of every employee pass, so a
        ' field an employee lacks is written as empty or zero instead of keeping the previous
        ' employee's value.
        s_emp_id = ""
        s_emp_ssn = ""
        s_SUTA = ""
        s_Tmp = ""
        s_Position = ""
        s_PositionID = ""
        s_DeptID = ""
        s_Function = ""
        s_Ethnicity = ""
        i_Tmp = 0
        s_LastName = ""
        s_FirstName = ""
        s_MiddleName = ""
        s_Address = ""
        s_Address2 = ""
        s_City = ""
        s_State = ""
        s_Zip = ""
        s_Sex = ""
        s_HomePhone = ""
        s_EmergencyPhone = ""
        s_Contact = ""
        s_HireDate = ""
        s_TermDate = ""
        s_ReHireDate = ""
        s_BenefitDate = ""
        s_BirthDate = ""
        s_Position = ""
        s_Department = ""
        s_Title = ""
        s_Type = ""
        i_HoursPerWeek = 0
        i_FederalExemptions = 0
        m_FederalWHAmount = 0.0
        i_StateExemptions = 0
        m_StateWHAmount = 0.0
        s_MaritalStatus = ""
        s_EmploymentStatus = ""
        s_CurrentStatus = ""
        m_TSADeductAmt = 0.0
        m_InsuranceAmt = 0.0
        m_DentalAmt = 0.0
        m_VisionAmt = 0.0
        m_ExtraLifeAmt = 0.0
        m_ChildSupportAmt = 0.0
        m_UnitedWayAmt = 0.0
        s_PayType = ""
        s_ExemptionStatus = ""
        m_PayRate = 0.0
        s_DistAcct01 = ""
        s_DistAcct02 = ""
        s_DistAcct03 = ""
        s_DistAcct04 = ""
        s_DistAcct05 = ""
        s_DistAcct06 = ""
        s_DistAcct07 = ""
        s_DistAcct08 = ""
        s_DistAcct09 = ""
        s_DistAcct10 = ""
        s_DistAcct11 = ""
        s_DistAcct12 = ""
        s_DistAcct13 = ""
        s_DistAcct14 = ""
        s_DistAcct15 = ""
        s_DistAcct16 = ""
        s_DistAcct17 = ""
        s_DistAcct18 = ""
        s_DistAcct19 = ""
        s_DistAcct20 = ""
        m_DistAmt01 = 0.0
        m_DistAmt02 = 0.0
        m_DistAmt03 = 0.0
        m_DistAmt04 = 0.0
        m_DistAmt05 = 0.0
        m_DistAmt06 = 0.0
        m_DistAmt07 = 0.0
        m_DistAmt08 = 0.0
        m_DistAmt09 = 0.0
        m_DistAmt10 = 0.0
        m_DistAmt11 = 0.0
        m_DistAmt12 = 0.0
        m_DistAmt13 = 0.0
        m_DistAmt14 = 0.0
        m_DistAmt15 = 0.0
        m_DistAmt16 = 0.0
        m_DistAmt17 = 0.0
        m_DistAmt18 = 0.0
        m_DistAmt19 = 0.0
        m_DistAmt20 = 0.0

        Dim dtCurrentTime As Date

        ' Captured once, so every employee's pay records are tested against the same instant, even
        ' if the run takes a while.
        dtCurrentTime = Now()

        ' The folder-failure exits below restore the default cursor themselves. The normal path
        ' restores it at the end of the method.
        Me.Cursor = Cursors.WaitCursor

        Dim objGalvaliaWorksFolder As String = "C:\ProgramData"
        Dim objPISReportFolder As String = "PIS Report"
        Dim objMMWorksReportFolder = Path.Combine(objGalvaliaWorksFolder, objPISReportFolder)
        ' The output file is C:\ProgramData\PIS Report\PISOutput.xml.
        Dim objOutputFileName = Path.Combine(objMMWorksReportFolder, "PISOutput.xml")

        'test to see if we have CREATE directiry priviledges at C:\ProgramData
        Try
            ' Creating the parent folder is wrapped so that a failure shows a message, restores
            ' the cursor and leaves before any XML is written.
            If Not System.IO.Directory.Exists(objGalvaliaWorksFolder) Then
                System.IO.Directory.CreateDirectory(objGalvaliaWorksFolder)
            End If
        Catch ex As Exception
            MessageBox.Show("Could not create folder:" & objGalvaliaWorksFolder)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try


        Try
            ' Must run after the parent check. It fails the same way, so the writer below is only
            ' created once both folders exist.
            If Not System.IO.Directory.Exists(objMMWorksReportFolder) Then
                System.IO.Directory.CreateDirectory(objMMWorksReportFolder)
            End If
        Catch ex As Exception
            MessageBox.Show("Could not create folder:" & objMMWorksReportFolder)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try


        Dim objWriterSettings As XmlWriterSettings
        objWriterSettings = New XmlWriterSettings()
        ' Indented output puts each element on its own line; it changes layout only, not content.
        objWriterSettings.Indent = True

        ' XmlWriter.Create with a path replaces any earlier PISOutput.xml. The Using block
        ' disposes the writer, closing the file even when an Exit Sub or exception leaves from
        ' inside the loop.
        Using writer As XmlWriter = XmlWriter.Create(objOutputFileName, objWriterSettings)
            writer.WriteStartDocument()

            ' Root element; every PISObj is written inside it, and it is closed after the employee
            ' loop.
            writer.WriteStartElement("PIS")

            'load the valid positions in a hash table
            Dim cValidPYPositions As Collection
            ' Built once for the run, keyed by the internal position id text. Lookups inside the
            ' loop therefore cost no extra API calls per employee.
            cValidPYPositions = LoadValidPYPositions()

            'load the valid departments in a hash table
            Dim cValidPYDepartments As Collection
            cValidPYDepartments = LoadValidPYDepartments()


            ' Init loads the whole employee collection, not just the selected people; the
            ' selection test happens inside the loop for each employee.
            objEmployees.Init(AFNAPI.SessionContext)
            For Each objEmployee In objEmployees     'entire employee loop

                ' Reset for each employee, so the XML record below holds only values found for
                ' this employee.
                s_emp_id = ""
                s_emp_ssn = ""
                s_SUTA = ""
                s_Tmp = ""
                s_Position = ""
                s_PositionID = ""
                s_DeptID = ""
                s_Function = ""
                s_Ethnicity = ""
                i_Tmp = 0
                s_LastName = ""
                s_FirstName = ""
                s_MiddleName = ""
                s_Address = ""
                s_Address2 = ""
                s_City = ""
                s_State = ""
                s_Zip = ""
                s_Sex = ""
                s_HomePhone = ""
                s_EmergencyPhone = ""
                s_Contact = ""
                s_HireDate = ""
                s_TermDate = ""
                s_ReHireDate = ""
                s_BenefitDate = ""
                s_BirthDate = ""
                s_Position = ""
                s_Department = ""
                s_Title = ""
                s_Type = ""
                i_HoursPerWeek = 0
                i_FederalExemptions = 0
                m_FederalWHAmount = 0.0
                i_StateExemptions = 0
                m_StateWHAmount = 0.0
                s_MaritalStatus = ""
                s_EmploymentStatus = ""
                s_CurrentStatus = ""
                m_TSADeductAmt = 0.0
                m_InsuranceAmt = 0.0
                m_DentalAmt = 0.0
                m_VisionAmt = 0.0
                m_ExtraLifeAmt = 0.0
                m_ChildSupportAmt = 0.0
                m_UnitedWayAmt = 0.0
                s_PayType = ""
                s_ExemptionStatus = ""
                m_PayRate = 0.0
                s_DistAcct01 = ""
                s_DistAcct02 = ""
                s_DistAcct03 = ""
                s_DistAcct04 = ""
                s_DistAcct05 = ""
                s_DistAcct06 = ""
                s_DistAcct07 = ""
                s_DistAcct08 = ""
                s_DistAcct09 = ""
                s_DistAcct10 = ""
                s_DistAcct11 = ""
                s_DistAcct12 = ""
                s_DistAcct13 = ""
                s_DistAcct14 = ""
                s_DistAcct15 = ""
                s_DistAcct16 = ""
                s_DistAcct17 = ""
                s_DistAcct18 = ""
                s_DistAcct19 = ""
                s_DistAcct20 = ""
                m_DistAmt01 = 0.0
                m_DistAmt02 = 0.0
                m_DistAmt03 = 0.0
                m_DistAmt04 = 0.0
                m_DistAmt05 = 0.0
                m_DistAmt06 = 0.0
                m_DistAmt07 = 0.0
                m_DistAmt08 = 0.0
                m_DistAmt09 = 0.0
                m_DistAmt10 = 0.0
                m_DistAmt11 = 0.0
                m_DistAmt12 = 0.0
                m_DistAmt13 = 0.0
                m_DistAmt14 = 0.0
                m_DistAmt15 = 0.0
                m_DistAmt16 = 0.0
                m_DistAmt17 = 0.0
                m_DistAmt18 = 0.0
                m_DistAmt19 = 0.0
                m_DistAmt20 = 0.0
                '==================== set variables =========================================
                'Check to see if this person was selected for the report.

                s_emp_id = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_USERDEFINEDID)
                ' Internal numeric id. It is read for every employee but only used to filter
                ' deductions and compensation once the employee is selected.
                s_PY7EmpID = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_PY7EMPLOYEESID)
                ' Uses the VB convention of -1 for a match and 0 for no match; any non-zero value
                ' counts as selected.
                Dim IsSel As Integer
                IsSel = 0
                ' Compares this employee against every selected entry. The entries come from
                ' LoadEmployeeList in the form "Last, First Middle /id".
                For Each item In listNames
                    s_Tmp = CType(item, String)
                    ' Example: for "Ab, Cd /77" IndexOf returns 7. Mid is 1-based, so Mid(s, 9)
                    ' starts just after the slash and yields "77". Trim then removes the padding
                    ' on both sides before comparing.
                    index = s_Tmp.IndexOf("/")
                    ' An entry without a slash ends the whole run here. The Using block still
                    ' closes the partly written file, and ShowReport is not reached.
                    If index = -1 Then
                        MsgBox("Cannot determine Employe ID from selection.")
                        Exit Sub
                    End If
                    If Trim(Mid(s_Tmp, index + 2)) = Trim(s_emp_id) Then
                        IsSel = -1
                    End If
                Next
                ' Only a matching employee gets its details read and a PISObj written. Other
                ' employees are skipped without further API calls.
                If IsSel <> 0 Then

                    Dim f_activeposition As Boolean
                    s_emp_ssn = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_EMPLOYEESSN)
                    s_SUTA = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_SUTA)
                    s_CurrentStatus = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_STATUS)

                    ' Only rows flagged as primary fill the position, department and title fields.
                    ' If several rows are primary, the last one read wins; if none is, these
                    ' fields stay blank.
                    For Each objPos As PYDotNetAPI.CPYEmpDepPos In objEmployee.EmpDepPositions

                        f_activeposition = False
                        If objPos.Item(PYDotNetAPI.EPYEMPDEPARTMENTSPOSITIONSFields.PYEMPDEPARTMENTSPOSITIONS_fld_ISPRIMARY) = True Then
                            s_PositionID = objPos.Item(PYDotNetAPI.EPYEMPDEPARTMENTSPOSITIONSFields.PYEMPDEPARTMENTSPOSITIONS_fld_PY7POSITIONSID)
                            s_DeptID = objPos.Item(PYDotNetAPI.EPYEMPDEPARTMENTSPOSITIONSFields.PYEMPDEPARTMENTSPOSITIONS_fld_PY7DEPARTMENTSID)
                            s_Title = objPos.Item(PYDotNetAPI.EPYEMPDEPARTMENTSPOSITIONSFields.PYEMPDEPARTMENTSPOSITIONS_fld_JOBLEVEL)


                            ' An id missing from the lookup leaves s_Position empty. Only an error
                            ' raised by the lookup itself stores the placeholder text.
                            Try
                                If cValidPYPositions.Contains(s_PositionID) Then
                                    ' Indexing a VB Collection with a String looks up by key, not
                                    ' by position, so the id must be text exactly as stored by
                                    ' LoadValidPYPositions.
                                    s_Position = cValidPYPositions(s_PositionID)
                                End If
                            Catch
                                s_Position = "LOCATION Not found"
                            End Try

                            Try
                                ' Same pattern as positions: a missing key leaves s_Department
                                ' empty, and a failing lookup stores the placeholder.
                                If cValidPYDepartments.Contains(s_DeptID) Then
                                    s_Department = cValidPYDepartments(s_DeptID)
                                End If
                            Catch
                                s_Department = "DEPT Not found"
                            End Try
                        End If

                    Next
                    Dim objName As PYDotNetAPI.IBBName
                    ' Name, birth date, gender and ethnicity all come from the individual name
                    ' object, not from the employee record itself.
                    objName = objEmployee.IndividualNameObject
                    s_LastName = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_KEYNAME)
                    s_FirstName = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_FIRSTNAME)
                    s_MiddleName = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_MIDDLENAME)
                    s_BirthDate = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_BIRTHDATE)
                    s_Sex = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_GENDER)
                    s_Ethnicity = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_ETHNICITY)

                    ' Val reads the leading numeric part of the text and returns 0 for empty or
                    ' non-numeric input. The result is then converted to the variable's type, so
                    ' "2" gives 2 and "" gives 0.
                    i_FederalExemptions = Val(objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_NUMFEDERALEXEMPTIONS))
                    m_FederalWHAmount = Val(objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_FEDWHADJUSTMENT))
                    s_MaritalStatus = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_FEDSTATUS)
                    ' When there are several state tax rows, the values from the last row read are
                    ' kept.
                    For Each objStateInc As PYDotNetAPI.CPYEmpStateIncTax In objEmployee.StateIncomeTaxes

                        m_StateWHAmount = objStateInc.Item(PYDotNetAPI.EPYEMPLOYEESTATETAXFields.PYEMPLOYEESTATETAX_fld_WITHHOLDINGADJUSTMENT)
                        i_StateExemptions = objStateInc.Item(PYDotNetAPI.EPYEMPLOYEESTATETAXFields.PYEMPLOYEESTATETAX_fld_NUMBEROFEXEMPTIONS)
                    Next

                    '======================== Addresses
                    For Each objAddrHdr As PYDotNetAPI.IBBAddressHeader In objEmployee.AddressHeaders

                        Dim objAddr As PYDotNetAPI.IBBAddress
                        objAddr = objAddrHdr.Address
                        s_Address = objAddr.Item(PYDotNetAPI.EADDRESSFields.ADDRESS_fld_ADDRESSBLOCK)
                        Dim a As String()
                        a = s_Address.Split(Chr(0), vbCr)
                        If a.Length > 1 Then
                            s_Address = a(0)
                            s_Address = Replace(s_Address, vbCr, "")
                            s_Address = Replace(s_Address, vbLf, "")
                            s_Address2 = a(1)
                            s_Address2 = Replace(s_Address2, vbCr, "")
                            s_Address2 = Replace(s_Address2, vbLf, "")
                        End If
                        s_City = objAddr.Item(PYDotNetAPI.EADDRESSFields.ADDRESS_fld_CITY)
                        s_State = objAddr.Item(PYDotNetAPI.EADDRESSFields.ADDRESS_fld_STATE)
                        s_Zip = objAddr.Item(PYDotNetAPI.EADDRESSFields.ADDRESS_fld_POSTCODE)
                        objBBPhones = objAddrHdr.Phones
                        ' Item 3 of a phone is compared with type labels and item 2 is copied. A
                        ' later Cellular or Home phone replaces an earlier one, so the last match
                        ' wins.
                        For Each objBBPhone In objAddrHdr.Phones
                            s_Tmp = objBBPhone.Item(3)
                            If s_Tmp = "Cellular" Or s_Tmp = "Home" Then
                                s_HomePhone = objBBPhone.Item(2)
                            End If
                            If s_Tmp = "Emergency" Then
                                s_EmergencyPhone = objBBPhone.Item(2)
                            End If
                            ' Clearing the loop variable does not affect the enumeration; the next
                            ' pass assigns the next phone.
                            objBBPhone = Nothing
                        Next
                    Next
                    '==============================================================================================================
                    For Each objEvent In objEmployee.Events

                        s_Tmp = objEvent.Item(PYDotNetAPI.EPYEVENTSFields.PYEVENTS_fld_EVENTID)
                        If s_Tmp = "HIRE" Then s_HireDate = objEvent.Item(PYDotNetAPI.EPYEVENTSFields.PYEVENTS_fld_ACTUALDATE)
                        If s_Tmp = "REHIR" Then s_ReHireDate = objEvent.Item(PYDotNetAPI.EPYEVENTSFields.PYEVENTS_fld_ACTUALDATE)
                        If s_Tmp = "BEN" Then s_BenefitDate = objEvent.Item(PYDotNetAPI.EPYEVENTSFields.PYEVENTS_fld_ACTUALDATE)
                        If s_Tmp = "SEP" Then s_TermDate = objEvent.Item(PYDotNetAPI.EPYEVENTSFields.PYEVENTS_fld_ACTUALDATE)
                    Next

                    ' Contacts are read after the employee's own addresses, so a Cellular or Home
                    ' phone on an Emergency contact replaces any s_EmergencyPhone found earlier.
                    For Each objContact In objEmployee.Contacts
                        s_Tmp = objContact.Item(PYDotNetAPI.EPYEMPEMERGENCYCONTACTSFields.PYEMPEMERGENCYCONTACTS_fld_CONTACTTYPE)
                        If s_Tmp = "Emergency" Then
                            s_Contact = objContact.Item(PYDotNetAPI.EPYEMPEMERGENCYCONTACTSFields.PYEMPEMERGENCYCONTACTS_fld_CONTACTNAME)
                            For Each objAddrHdr As PYDotNetAPI.IBBAddressHeader In objContact.AddressHeaders
                                objBBPhones = objAddrHdr.Phones
                                For Each objBBPhone In objAddrHdr.Phones
                                    s_Tmp = objBBPhone.Item(3)
                                    If s_Tmp = "Cellular" Or s_Tmp = "Home" Then
                                        s_EmergencyPhone = objBBPhone.Item(2)
                                    End If
                                Next
                            Next
                        End If

                    Next

                    ' Attribute type names are upper-cased before comparing, so the match ignores
                    ' case.
                    For Each objAtt In objEmployee.Attributes

                        s_Tmp = objAtt.Item(PYDotNetAPI.EattributeFields.Attribute_fld_ATTRIBUTETYPENAME)

                        ' A value of "999" classifies the employee as Client and any other value
                        ' as Staff. s_Function keeps the raw value.
                        If UCase(s_Tmp) = "FUNCTION" Then
                            s_Tmp = objAtt.Item(PYDotNetAPI.EattributeFields.Attribute_fld_VALUE)
                            If s_Tmp = "999" Then
                                s_Type = "Client"
                            Else
                                s_Type = "Staff"
                            End If
                            s_Function = s_Tmp
                        End If
                        If UCase(s_Tmp) = "STANDARD HOURS WORKED" Then
                            i_HoursPerWeek = Val(objAtt.Item(PYDotNetAPI.EattributeFields.Attribute_fld_VALUE))
                        End If
                        If UCase(s_Tmp) = "EMPLOYMENT STATUS" Then
                            s_EmploymentStatus = objAtt.Item(PYDotNetAPI.EattributeFields.Attribute_fld_VALUE)
                        End If
                        ' "N" maps to HOURLY and "E" to SALARY. Any other value leaves
                        ' s_ExemptionStatus as it was, which is empty after the per-employee
                        ' reset.
                        If UCase(s_Tmp) = "EXEMPTION STATUS" Then
                            s_Tmp = objAtt.Item(PYDotNetAPI.EattributeFields.Attribute_fld_VALUE)
                            If s_Tmp = "N" Then
                                s_ExemptionStatus = "HOURLY"
                            End If
                            If s_Tmp = "E" Then
                                s_ExemptionStatus = "SALARY"
                            End If
                        End If
                    Next

                    '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~`
                    'sint elements for deductions.
                    objDeds.Init(AFNAPI.SessionContext)
                    ' CLng(Val(...)) makes the id a plain integer in the WHERE text. For example,
                    ' "00123" gives "PY7EMPLOYEESID  = 123", and non-numeric text gives 0.
                    objDeds.FilterObject(PYDotNetAPI.eDataFilterCustomTypes.CUSTOMFILTERTYPE_CUSTOMWHERE) = "PY7EMPLOYEESID  = " & CLng(Val(s_PY7EmpID))
                    For Each objDed In objDeds

                        ' The type id is compared as text. Types 45 and 637 both add into
                        ' m_InsuranceAmt; every other listed type overwrites its field, so the
                        ' last matching row wins.
                        s_Tmp = objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_PY7COMPTYPESID)
                        If s_Tmp = "47" Then m_TSADeductAmt = Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "45" Then m_InsuranceAmt = m_InsuranceAmt + Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "637" Then m_InsuranceAmt = m_InsuranceAmt + Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "42" Then m_DentalAmt = Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "48" Then m_VisionAmt = Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "44" Then m_ExtraLifeAmt = Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "21" Then m_ChildSupportAmt = Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                        If s_Tmp = "40" Then m_UnitedWayAmt = Val(objDed.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT))
                    Next
                    '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~`


                    'Compensation
                    objPays.Init(AFNAPI.SessionContext)
                    ' This filter restricts the rows to record type 2 for this employee; the loop
                    ' below picks the pay rate from them.
                    objPays.FilterObject(PYDotNetAPI.eDataFilterCustomTypes.CUSTOMFILTERTYPE_CUSTOMWHERE) = "RECORDTYPE = 2 AND PY7EMPLOYEESID  = " & CLng(Val(s_PY7EmpID))
                    m_PayRate = 0.0
                    bInValidRange = True
                    ' The earliest possible date is the baseline, so the first record that covers
                    ' the run time always passes the start-date test.
                    dtMaxValidityStartDate = Date.Parse("1/1/001")

                    ' Any exception while reading the pay records drops the rate back to 0 instead
                    ' of ending the run.
                    Try
                        For Each objPay In objPays

                            bInValidRange = True
                            s_Tmp = objPay.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_COMPTYPEBEGIN)
                            dtValidityStartDate = objPay.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_VALIDITYSTARTDATE)
                            ' Comparing a Date with Nothing tests against the default date. A
                            ' record with no start date therefore skips the future-start check,
                            ' and one with no end date skips the expiry check.
                            If dtValidityStartDate <> Nothing Then
                                If dtValidityStartDate > dtCurrentTime Then
                                    bInValidRange = False
                                End If
                            End If
                            dtValidThroughDate = objPay.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_VALIDTHROUGH)
                            If dtValidThroughDate <> Nothing Then
                                If dtValidThroughDate < dtCurrentTime Then
                                    bInValidRange = False
                                End If
                            End If
                            ' end of pay is the pay amount
                            If bInValidRange = True And dtValidityStartDate >= dtMaxValidityStartDate Then
                                m_PayRate = objPay.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_AMOUNT)       ' This replaces with the latest valid pay rate from pay rate history.
                                dtMaxValidityStartDate = objPay.Item(PYDotNetAPI.EPYEMPLOYEECOMPTYPESFields.PYEMPLOYEECOMPTYPES_fld_VALIDITYSTARTDATE)
                            End If
                        Next
                    Catch
                        m_PayRate = 0.0
                    End Try

                    'End of the compensation portion...


                    'Distributions
                    objDists = objEmployee.Distribution()
                    i = 1
                    For Each objDist In objDists

                        s_Tmp = objDist.Item(PYDotNetAPI.EBBDistributionsFields.BBDISTRIBUTIONS_fld_DEBITACCTNUM)
                        ' Longer account numbers are cut to their first 12 characters. For
                        ' example, "123456789012345" becomes "123456789012"; shorter values are
                        ' kept whole.
                        If Len(s_Tmp) >= 12 Then s_Tmp = Mid(s_Tmp, 1, 12)
                        m_DistAmt = Val(objDist.Item(PYDotNetAPI.EBBDistributionsFields.BBDISTRIBUTIONS_fld_AMOUNT))

                        If i <= 20 Then
                            'should write string
                            If i = 1 Then
                                m_DistAmt01 = m_DistAmt
                                s_DistAcct01 = s_Tmp
                            End If
                            If i = 2 Then
                                m_DistAmt02 = m_DistAmt
                                s_DistAcct02 = s_Tmp
                            End If
                            If i = 3 Then
                                m_DistAmt03 = m_DistAmt
                                s_DistAcct03 = s_Tmp
                            End If
                            If i = 4 Then
                                m_DistAmt04 = m_DistAmt
                                s_DistAcct04 = s_Tmp
                            End If
                            If i = 5 Then
                                m_DistAmt05 = m_DistAmt
                                s_DistAcct05 = s_Tmp
                            End If
                            If i = 6 Then
                                m_DistAmt06 = m_DistAmt
                                s_DistAcct06 = s_Tmp
                            End If
                            If i = 7 Then
                                m_DistAmt07 = m_DistAmt
                                s_DistAcct07 = s_Tmp
                            End If
                            If i = 8 Then
                                m_DistAmt08 = m_DistAmt
                                s_DistAcct08 = s_Tmp
                            End If
                            If i = 9 Then
                                m_DistAmt09 = m_DistAmt
                                s_DistAcct09 = s_Tmp
                            End If
                            If i = 10 Then
                                m_DistAmt10 = m_DistAmt
                                s_DistAcct10 = s_Tmp
                            End If
                            If i = 11 Then
                                m_DistAmt11 = m_DistAmt
                                s_DistAcct11 = s_Tmp
                            End If
                            If i = 12 Then
                                m_DistAmt12 = m_DistAmt
                                s_DistAcct12 = s_Tmp
                            End If
                            If i = 13 Then
                                m_DistAmt13 = m_DistAmt
                                s_DistAcct13 = s_Tmp
                            End If
                            If i = 14 Then
                                m_DistAmt14 = m_DistAmt
                                s_DistAcct14 = s_Tmp
                            End If
                            If i = 15 Then
                                m_DistAmt15 = m_DistAmt
                                s_DistAcct15 = s_Tmp
                            End If
                            If i = 16 Then
                                m_DistAmt16 = m_DistAmt
                                s_DistAcct16 = s_Tmp
                            End If
                            If i = 17 Then
                                m_DistAmt17 = m_DistAmt
                                s_DistAcct17 = s_Tmp
                            End If
                            If i = 18 Then
                                m_DistAmt18 = m_DistAmt
                                s_DistAcct18 = s_Tmp
                            End If
                            If i = 19 Then
                                m_DistAmt19 = m_DistAmt
                                s_DistAcct19 = s_Tmp
                            End If
                            If i = 20 Then
                                m_DistAmt20 = m_DistAmt
                                s_DistAcct20 = s_Tmp
                            End If
                            i = i + 1
                        End If

                    Next
                    'end of the distributions

                    '=============================================================================

                    ' next is withholding
                    For Each objStateInc As PYDotNetAPI.CPYEmpStateIncTax In objEmployee.StateIncomeTaxes

                        m_StateWHAmount = objStateInc.Item(PYDotNetAPI.EPYEMPLOYEESTATETAXFields.PYEMPLOYEESTATETAX_fld_WITHHOLDINGADJUSTMENT)
                        i_StateExemptions = objStateInc.Item(PYDotNetAPI.EPYEMPLOYEESTATETAXFields.PYEMPLOYEESTATETAX_fld_NUMBEROFEXEMPTIONS)
                    Next
                    '=============================================================================

                    objEmployee.CloseDown()
                    objEmployee = Nothing
                    ' this is where it writes the XML
                    writer.WriteStartElement("PISObj")
                    writer.WriteElementString("s_emp_id", s_emp_id)
                    writer.WriteElementString("s_emp_ssn", s_emp_ssn)
                    writer.WriteElementString("s_SUTA", s_SUTA)
                    ' s_Tmp holds whatever the last step above left in it, which after the
                    ' distribution loop is the last account read.
                    writer.WriteElementString("s_Tmp", s_Tmp)
                    writer.WriteElementString("sPosition", s_Position)
                    writer.WriteElementString("s_PositionID", s_PositionID)
                    writer.WriteElementString("s_DeptID", s_DeptID)
                    writer.WriteElementString("s_Function", s_Function)
                    writer.WriteElementString("s_Ethnicity", s_Ethnicity)
                    ' Numbers are converted to text by VB's implicit conversion, which follows the
                    ' current culture's number format.
                    writer.WriteElementString("i_Tmp", i_Tmp)
                    writer.WriteElementString("s_LastName", s_LastName)
                    writer.WriteElementString("s_FirstName", s_FirstName)
                    writer.WriteElementString("s_MiddleName", s_MiddleName)
                    writer.WriteElementString("s_Address", s_Address)
                    writer.WriteElementString("s_Address2", s_Address2)
                    writer.WriteElementString("s_City", s_City)
                    writer.WriteElementString("s_State", s_State)
                    writer.WriteElementString("s_Zip", s_Zip)
                    writer.WriteElementString("s_Sex", s_Sex)
                    writer.WriteElementString("s_HomePhone", s_HomePhone)
                    writer.WriteElementString("s_EmergencyPhone", s_EmergencyPhone)
                    writer.WriteElementString("s_Contact", s_Contact)
                    writer.WriteElementString("s_HireDate", s_HireDate)
                    writer.WriteElementString("s_TermDate", s_TermDate)
                    writer.WriteElementString("s_ReHireDate", s_ReHireDate)
                    writer.WriteElementString("s_BenefitDate", s_BenefitDate)
                    writer.WriteElementString("s_BirthDate", s_BirthDate)
                    writer.WriteElementString("s_Position", s_Position)
                    writer.WriteElementString("s_Department", s_Department)
                    writer.WriteElementString("s_Title", s_Title)
                    writer.WriteElementString("s_Type", s_Type)
                    writer.WriteElementString("i_HoursPerWeek", i_HoursPerWeek)
                    writer.WriteElementString("i_FederalExemptions", i_FederalExemptions)
                    writer.WriteElementString("mFederalWHAmount", m_FederalWHAmount)
                    writer.WriteElementString("i_StateExemptions", i_StateExemptions)
                    writer.WriteElementString("m_StateWHAmount", m_StateWHAmount)
                    writer.WriteElementString("s_MaritalStatus", s_MaritalStatus)
                    writer.WriteElementString("s_EmploymentStatus", s_EmploymentStatus)
                    writer.WriteElementString("s_CurrentStatus", s_CurrentStatus)
                    writer.WriteElementString("m_FederalWHAmount", m_FederalWHAmount)
                    writer.WriteElementString("m_TSADeductAmt", m_TSADeductAmt)
                    writer.WriteElementString("m_InsuranceAmt", m_InsuranceAmt)
                    writer.WriteElementString("m_DentalAmt", m_DentalAmt)
                    writer.WriteElementString("m_VisionAmt", m_VisionAmt)
                    writer.WriteElementString("m_ExtraLifeAmt", m_ExtraLifeAmt)
                    writer.WriteElementString("m_ChildSupportAmt", m_ChildSupportAmt)
                    writer.WriteElementString("m_UnitedWayAmt", m_UnitedWayAmt)
                    writer.WriteElementString("s_PayType", s_PayType)
                    writer.WriteElementString("s_ExemptionStatus", s_ExemptionStatus)
                    writer.WriteElementString("m_PayRate", m_PayRate)
                    writer.WriteElementString("s_DistAcct01", s_DistAcct01)
                    writer.WriteElementString("s_DistAcct02", s_DistAcct02)
                    writer.WriteElementString("s_DistAcct03", s_DistAcct03)
                    writer.WriteElementString("s_DistAcct04", s_DistAcct04)
                    writer.WriteElementString("s_DistAcct05", s_DistAcct05)
                    writer.WriteElementString("s_DistAcct06", s_DistAcct06)
                    writer.WriteElementString("s_DistAcct07", s_DistAcct07)
                    writer.WriteElementString("s_DistAcct08", s_DistAcct08)
                    writer.WriteElementString("s_DistAcct09", s_DistAcct09)
                    writer.WriteElementString("s_DistAcct10", s_DistAcct10)
                    writer.WriteElementString("s_DistAcct11", s_DistAcct11)
                    writer.WriteElementString("s_DistAcct12", s_DistAcct12)
                    writer.WriteElementString("s_DistAcct13", s_DistAcct13)
                    writer.WriteElementString("s_DistAcct14", s_DistAcct14)
                    writer.WriteElementString("s_DistAcct15", s_DistAcct15)
                    writer.WriteElementString("s_DistAcct16", s_DistAcct16)
                    writer.WriteElementString("s_DistAcct17", s_DistAcct17)
                    writer.WriteElementString("s_DistAcct18", s_DistAcct18)
                    writer.WriteElementString("s_DistAcct19", s_DistAcct19)
                    writer.WriteElementString("s_DistAcct20", s_DistAcct20)
                    writer.WriteElementString("m_DistAmt01", m_DistAmt01)
                    writer.WriteElementString("m_DistAmt02", m_DistAmt02)
                    writer.WriteElementString("m_DistAmt03", m_DistAmt03)
                    writer.WriteElementString("m_DistAmt04", m_DistAmt04)
                    writer.WriteElementString("m_DistAmt05", m_DistAmt05)
                    writer.WriteElementString("m_DistAmt06", m_DistAmt06)
                    writer.WriteElementString("m_DistAmt07", m_DistAmt07)
                    writer.WriteElementString("m_DistAmt08", m_DistAmt08)
                    writer.WriteElementString("m_DistAmt09", m_DistAmt09)
                    writer.WriteElementString("m_DistAmt10", m_DistAmt10)
                    writer.WriteElementString("m_DistAmt11", m_DistAmt11)
                    writer.WriteElementString("m_DistAmt12", m_DistAmt12)
                    writer.WriteElementString("m_DistAmt13", m_DistAmt13)
                    writer.WriteElementString("m_DistAmt14", m_DistAmt14)
                    writer.WriteElementString("m_DistAmt15", m_DistAmt15)
                    writer.WriteElementString("m_DistAmt16", m_DistAmt16)
                    writer.WriteElementString("m_DistAmt17", m_DistAmt17)
                    writer.WriteElementString("m_DistAmt18", m_DistAmt18)
                    writer.WriteElementString("m_DistAmt19", m_DistAmt19)
                    writer.WriteElementString("m_DistAmt20", m_DistAmt20)
                    'Write end tag for the  element.
                    writer.WriteEndElement()
                End If
            Next

            ' The collections are shut down after the loop. objDeds and objPays were created at
            ' declaration, so these calls have an object even when no selected employee was
            ' matched.
            objEmployees.CloseDown()
            objEmployees = Nothing
            objDeds.CloseDown()
            objDeds = Nothing
            objPays.CloseDown()
            objPays = Nothing
            'Write the close tag for the root element.
            writer.WriteEndElement()

            ' Closes any elements still open; the Using block then flushes and closes the file.
            writer.WriteEndDocument()
        End Using


        ' Called only after the Using block ends, so PISOutput.xml is complete and closed before
        ' the report loads.
        ShowReport()

        Try
        Catch ex As Exception
            MessageBox.Show("Could not delete file:" & objOutputFileName)
            Exit Sub
        End Try


        ' Runs only on the normal path; the early exits inside the loop do not reach it.
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Swaps the button states, makes the viewer visible and loads PISReport.rpt from the
    ''' application's startup folder. If the file is missing, it restores the cursor and throws, so
    ''' the exception leaves btnTestGo_Click and no report is bound.
    ''' </summary>
    Private Sub ShowReport()

        btnTestGo.Enabled = False
        btnReset.Enabled = True
        ' Show sets the viewer visible, which undoes the Visible = False set by btnReset_Click on
        ' a later run.
        CrystalViewer.Show()
        Dim reportFileName As String = "PISReport"

        Dim oDocument As ReportDocument
        Dim FileLocation As String = Path.Combine(System.Windows.Forms.Application.StartupPath, reportFileName & ".rpt")

        If Not File.Exists(FileLocation) Then
            Me.Cursor = Cursors.Default
            Throw New Exception("Unable to locate report file:" & vbCr & vbLf & FileLocation)
        End If

        ' A new ReportDocument is loaded on every call and becomes the viewer's source, replacing
        ' any earlier one.
        oDocument = New ReportDocument
        oDocument.Load(FileLocation)
        CrystalViewer.ReportSource = oDocument

    End Sub
    ''' <summary>
    ''' Uses its own FE_API instance and its own Init, separate from AFNAPI. It walks all positions,
    ''' reading each id and description into locals and closing each position object.
    ''' </summary>
    Private Sub btnTestSub_Click(sender As Object, e As EventArgs)
        Dim aFEAPI As AFNDotNetAPI.FE_API

        Dim objPos As New PYDotNetAPI.CPYPosition
        Dim objPositions As New PYDotNetAPI.CPYPositions
        aFEAPI = New AFNDotNetAPI.FE_API()
        ' If Init returns False, the method leaves before any collection is opened.
        If aFEAPI.Init("YOUR_SERIAL_NUMBER", "supervisor", "YOUR_PASSWORD", 0, "", AFNDotNetAPI.AppMode.amStandalone) = False Then
            Exit Sub
        End If
        'Positions
        objPositions.Init(aFEAPI.SessionContext)
        For Each objPos In objPositions

            Dim sPositionID As String
            Dim sDescription As String

            sPositionID = objPos.Item(PYDotNetAPI.EPYPOSITIONSFields.PYPOSITIONS_fld_PY7POSITIONSID)
            sDescription = objPos.Item(PYDotNetAPI.EPYPOSITIONSFields.PYPOSITIONS_fld_DESCRIPTION)
            objPos.CloseDown()
        Next

        objPositions.CloseDown()
        objPositions = Nothing
    End Sub
    ''' <summary>
    ''' Returns a Collection that maps each internal position id to its position id value;
    ''' btnTestGo_Click uses it to turn an employee's primary position id into text. Collection.Add
    ''' raises an error for a duplicate key, and nothing here catches it, so it reaches the caller.
    ''' </summary>
    Private Function LoadValidPYPositions() As Collection

        Dim objPos As New PYDotNetAPI.CPYPosition
        Dim objPositions As PYDotNetAPI.CPYPositions
        objPositions = New PYDotNetAPI.CPYPositions

        Dim key As String
        Dim strValue As String
        Dim cValidPYPositions As Collection
        cValidPYPositions = New Collection


        objPositions.Init(AFNAPI.SessionContext)
        For Each objPos In objPositions
            ' The key is read as text, so lookups must pass the same text form of the id.
            key = objPos.Item(PYDotNetAPI.EPYPOSITIONSFields.PYPOSITIONS_fld_PY7POSITIONSID)
            strValue = objPos.Item(PYDotNetAPI.EPYPOSITIONSFields.PYPOSITIONS_fld_POSITIONID)
            'Add item to collection.
            cValidPYPositions.Add(strValue, key)
            objPos.CloseDown()
        Next

        objPositions.CloseDown()
        objPositions = Nothing

        Return cValidPYPositions

    End Function
    ''' <summary>
    ''' Same pattern as LoadValidPYPositions, but each internal department id maps to the department
    ''' description. A duplicate key raises an error that reaches the caller.
    ''' </summary>
    Private Function LoadValidPYDepartments() As Collection

        Dim objDept As New PYDotNetAPI.CPYDepartment
        Dim objDepts As PYDotNetAPI.CPYDepartments
        objDepts = New PYDotNetAPI.CPYDepartments

        Dim key As String
        Dim strValue As String
        Dim cValidPYDepartments As Collection
        cValidPYDepartments = New Collection


        objDepts.Init(AFNAPI.SessionContext)
        For Each objDept In objDepts
            key = objDept.Item(PYDotNetAPI.EPYDEPARTMENTSFields.PYDEPARTMENTS_fld_PY7DEPARTMENTSID)
            strValue = objDept.Item(PYDotNetAPI.EPYDEPARTMENTSFields.PYDEPARTMENTS_fld_DESCRIPTION)
            'Add item to collection.
            cValidPYDepartments.Add(strValue, key)
            objDept.CloseDown()
        Next

        objDepts.CloseDown()
        objDepts = Nothing

        Return cValidPYDepartments

    End Function
    ''' <summary>
    ''' Fills the list box with one "Last, First Middle /id" entry per employee, sorted as text.
    ''' btnTestGo_Click finds the id after the "/", so this format and that parsing must change
    ''' together.
    ''' </summary>
    Private Sub LoadEmployeeList()

        Dim objEmployee As New PYDotNetAPI.CPYEmployee
        Dim objEmployees As PYDotNetAPI.CPYEmployees
        Dim sName As String
        Dim strObjectDisplay As String
        Dim s_emp_id As String
        Dim s_LastName As String
        Dim s_FirstName As String
        Dim s_MiddleName As String


        objEmployees = New PYDotNetAPI.CPYEmployees

        Dim sArray As New List(Of String)

        objEmployees.Init(AFNAPI.SessionContext)
        For Each objEmployee In objEmployees     'entire employee loop
            Dim objName As PYDotNetAPI.IBBName
            objName = objEmployee.IndividualNameObject

            s_LastName = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_KEYNAME)
            s_FirstName = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_FIRSTNAME)
            s_MiddleName = objName.Item(PYDotNetAPI.ENAMEFields.NAME_fld_MIDDLENAME)

            s_emp_id = objEmployee.Item(PYDotNetAPI.EPYEMPLOYEESFields.PYEMPLOYEES_fld_USERDEFINEDID)
            ' With an empty middle name the entry gets an extra space, as in "Ab, Cd  /77". The
            ' Trim calls in btnTestGo_Click absorb it.
            sName = s_LastName & ", " & s_FirstName & " " & s_MiddleName
            strObjectDisplay = sName & " /" & s_emp_id
            sArray.Add(strObjectDisplay)
            objEmployee.CloseDown()
            objEmployee = Nothing
        Next

        objEmployees.CloseDown()
        objEmployees = Nothing

        ' Sorting the built strings orders the list by last name first, because each entry begins
        ' with the last name.
        sArray.Sort()
        Dim items As String() = sArray.ToArray()

        For Each item As String In items
            listBoxEmployees.Items.Add(item)
        Next

    End Sub

    ''' <summary>
    ''' Does nothing; session set-up and list loading happen in Main_Shown.
    ''' </summary>
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Initializes the shared session and loads the employee list only if Init returns True. The Go
    ''' button is enabled either way, and Reset stays disabled until a report has been shown.
    ''' </summary>
    Private Sub Main_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' A False result leaves the list empty, so a later Go click stops at the empty-selection
        ' check.
        If AFNAPI.Init("YOUR_SERIAL_NUMBER", "supervisor", "YOUR_PASSWORD", 0, "", AFNDotNetAPI.AppMode.amStandalone) Then
            Me.LoadEmployeeList()
        Else
            MsgBox("Failed to access FE API")
            Me.Cursor = Cursors.Default
        End If
        btnTestGo.Visible = True
        btnReset.Visible = True
        btnTestGo.Enabled = True
        btnReset.Enabled = False

    End Sub


    ''' <summary>
    ''' Returns the form to the state set by Main_Shown: the viewer is hidden and Go can run again.
    ''' The last XML file stays on disk.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        btnTestGo.Enabled = True
        btnReset.Enabled = False
        CrystalViewer.Visible = False
    End Sub

    ''' <summary>
    ''' Builds a DataSet named DataSet1 holding one empty table, PIS_Tab, with a typed column for
    ''' each report field. Strings, Int32 and Decimal are used to match the kinds of values written
    ''' to the XML.
    ''' </summary>
    Private Function CreateDataSet() As DataSet

        Dim dSet As DataSet
        Dim dTable As DataTable
        dTable = New DataTable("PIS_Tab")
        'Create columns.
        dTable.Columns.Add("s_emp_id", Type.GetType("System.String"))
        dTable.Columns.Add("s_emp_ssn", Type.GetType("System.String"))
        dTable.Columns.Add("s_SUTA", Type.GetType("System.String"))
        dTable.Columns.Add("s_Tmp", Type.GetType("System.String"))
        dTable.Columns.Add("s_Position", Type.GetType("System.String"))
        dTable.Columns.Add("s_PositionID", Type.GetType("System.String"))
        dTable.Columns.Add("s_DeptID", Type.GetType("System.String"))
        dTable.Columns.Add("s_Function", Type.GetType("System.String"))
        dTable.Columns.Add("s_Ethnicity", Type.GetType("System.String"))
        dTable.Columns.Add("i_Tmp", Type.GetType("System.Int32"))
        dTable.Columns.Add("s_LastName", Type.GetType("System.String"))
        dTable.Columns.Add("s_FirstName", Type.GetType("System.String"))
        dTable.Columns.Add("s_MiddleName", Type.GetType("System.String"))
        dTable.Columns.Add("s_Address", Type.GetType("System.String"))
        dTable.Columns.Add("s_Address2", Type.GetType("System.String"))
        dTable.Columns.Add("s_City", Type.GetType("System.String"))
        dTable.Columns.Add("s_State", Type.GetType("System.String"))
        dTable.Columns.Add("s_Zip", Type.GetType("System.String"))
        dTable.Columns.Add("s_Sex", Type.GetType("System.String"))
        dTable.Columns.Add("s_HomePhone", Type.GetType("System.String"))
        dTable.Columns.Add("s_EmergencyPhone", Type.GetType("System.String"))
        dTable.Columns.Add("s_Contact", Type.GetType("System.String"))
        dTable.Columns.Add("s_HireDate", Type.GetType("System.String"))
        dTable.Columns.Add("s_TermDate", Type.GetType("System.String"))
        dTable.Columns.Add("s_ReHireDate", Type.GetType("System.String"))
        dTable.Columns.Add("s_BenefitDate", Type.GetType("System.String"))
        dTable.Columns.Add("s_BirthDate", Type.GetType("System.String"))
        dTable.Columns.Add("s_Department", Type.GetType("System.String"))
        dTable.Columns.Add("s_Title", Type.GetType("System.String"))
        dTable.Columns.Add("s_Type", Type.GetType("System.String"))
        dTable.Columns.Add("i_HoursPerWeek", Type.GetType("System.Int32"))
        dTable.Columns.Add("i_FederalExemptions", Type.GetType("System.Int32"))
        dTable.Columns.Add("m_FederalWHAmount", Type.GetType("System.Decimal"))
        dTable.Columns.Add("i_StateExemptions", Type.GetType("System.Int32"))
        dTable.Columns.Add("m_StateWHAmount", Type.GetType("System.Decimal"))
        dTable.Columns.Add("s_MaritalStatus", Type.GetType("System.String"))
        dTable.Columns.Add("s_EmploymentStatus", Type.GetType("System.String"))
        dTable.Columns.Add("s_CurrentStatus", Type.GetType("System.String"))
        dTable.Columns.Add("m_TSADeductAmt", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_InsuranceAmt", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DentalAmt", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_VisionAmt", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_ExtraLifeAmt", Type.GetType("System.Decimal"))
        ' This name differs in case from the m_ChildSupportAmt element written to the XML.
        dTable.Columns.Add("m_CHildSupportAmt", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_UnitedWayAmt", Type.GetType("System.Decimal"))
        dTable.Columns.Add("s_PayType", Type.GetType("System.String"))
        dTable.Columns.Add("s_ExemptionStatus", Type.GetType("System.String"))
        dTable.Columns.Add("m_PayRate", Type.GetType("System.Decimal"))
        dTable.Columns.Add("s_DistAcct01", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct02", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct03", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct04", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct05", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct06", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct07", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct08", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct09", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct10", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct11", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct12", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct13", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct14", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct15", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct16", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct17", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct18", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct19", Type.GetType("System.String"))
        dTable.Columns.Add("s_DistAcct20", Type.GetType("System.String"))
        dTable.Columns.Add("m_DistAmt01", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt02", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt03", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt04", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt05", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt06", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt07", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt08", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt09", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt10", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt11", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt12", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt13", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt14", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt15", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt16", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt17", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt18", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt19", Type.GetType("System.Decimal"))
        dTable.Columns.Add("m_DistAmt20", Type.GetType("System.Decimal"))

        ' The table is added to the set, so callers reach it through Tables("PIS_Tab") or
        ' Tables(0).
        dSet = New DataSet("DataSet1")
        dSet.Tables.Add(dTable)

        Return dSet

    End Function

    'End Of Main Class
End Class

End Namespace
