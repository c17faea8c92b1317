''' <summary>
''' Drives the real form as the program joins it: the payroll API stand-in reads TestDatabase.xml,
''' and each test reads what the form shows or the PISOutput.xml that Build Report wrote.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own random working folder
    ''' and output file.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private Form As BelviVel.Main
    ''' <summary>
    ''' Counts the forms, other than the main one, that the timer in CloseDialogsDuring closed.
    ''' Tests read it as the number of message boxes the form showed.
    ''' </summary>
    Private DialogsClosed As Integer

    Public Sub New()
        ' The output folder is relative to the working directory under Mono.
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Environment.SetEnvironmentVariable("FE_API_DATA", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestDatabase.xml"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form?.Dispose()
        ' Moves off the folder before deleting it, since Windows will not delete the process's
        ' current directory.
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub

    Private ReadOnly Property OutputFile As String
        Get
            ' Path.Combine discards everything before a rooted argument. On Windows this gives
            ' C:\ProgramData\PIS Report\PISOutput.xml; on Unix "C:\ProgramData" is a plain name,
            ' so the file lies inside Folder.
            Return Path.Combine(Folder, "C:\ProgramData", "PIS Report", "PISOutput.xml")
        End Get
    End Property

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Single throws unless exactly one control with this name exists anywhere in the form's
        ' tree, so a renamed or duplicated control fails the test here.
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Runs an action that may open a message box, and closes each box that opens.
    ''' </summary>
    Private Sub CloseDialogsDuring(ByVal action As Action)
        ' A Forms timer ticks on the UI thread only while messages are pumped, such as inside a
        ' modal dialog's loop or the DoEvents loop in Start. Every 100 ms it closes any open form
        ' other than the main one.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        ' ToList copies OpenForms first, because closing a form
                                        ' removes it from that collection during the loop.
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If open IsNot Form Then
                                                open.Close()
                                                DialogsClosed += 1
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
            closer.Stop()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the main window and pumps events until its Shown handler has run.
    ''' </summary>
    Private Sub Start()
        Form = New BelviVel.Main()
        CloseDialogsDuring(Sub()
                               Form.Show()
                               ' There is no timeout: if btnReset never becomes visible, the test
                               ' hangs here.
                               Do Until Find(Of Button)("btnReset").Visible
                                   Application.DoEvents()
                               Loop
                           End Sub)
    End Sub

    Private Sub ClickButton(ByVal name As String)
        CloseDialogsDuring(Sub() Find(Of Button)(name).PerformClick())
    End Sub

    ''' <summary>
    ''' Selects the employees with these IDs, clicks Build Report and returns the written records
    ''' by employee ID.
    ''' </summary>
    Private Function Report(ByVal ParamArray ids As String()) As Dictionary(Of String, XElement)
        Start()
        Dim list = Find(Of ListBox)("listBoxEmployees")
        For index As Integer = 0 To list.Items.Count - 1
            Dim text As String = list.Items(index).ToString()
            ' Items end in "/" and the ID, as in "Adams, Ann Beth /A1", so matching the suffix
            ' selects by ID. Items that match no ID stay unselected.
            If ids.Any(Function(id) text.EndsWith("/" & id)) Then list.SetSelected(index, True)
        Next
        ClickButton("btnTestGo")
        ' ReadAllText throws if Build Report wrote no file, and ToDictionary throws if one
        ' s_emp_id appears twice. Either failure ends the test here.
        Return XDocument.Parse(File.ReadAllText(OutputFile)).Root.Elements("PISObj").ToDictionary(Function(e) e.Element("s_emp_id").Value)
    End Function

    <Fact>
    Public Sub Start_ListsEveryEmployeeSortedAndShowsTheButtons()
        Start()

        ' Items are "Last, First Middle /ID", sorted by last name.
        Assert.Equal({"Adams, Ann Beth /A1", "Baker, Bob Carl /B2", "Clark, Cora Dee /C3"}, Find(Of ListBox)("listBoxEmployees").Items.Cast(Of String)())
        Assert.True(Find(Of Button)("btnTestGo").Visible And Find(Of Button)("btnTestGo").Enabled)
        Assert.True(Find(Of Button)("btnReset").Visible)
        Assert.False(Find(Of Button)("btnReset").Enabled)
        Assert.False(Find(Of Control)("CrystalViewer").Visible)
        Assert.Equal(0, DialogsClosed)
    End Sub

    <Fact>
    Public Sub Start_WithoutDatabase_ShowsTheFailureAndListsNobody()
        ' Without the variable FE_API.Init returns False, so exactly one box, the failure message,
        ' is expected.
        Environment.SetEnvironmentVariable("FE_API_DATA", Nothing)

        Start()

        Assert.Equal(1, DialogsClosed)
        Assert.Empty(Find(Of ListBox)("listBoxEmployees").Items)
    End Sub

    <Fact>
    Public Sub BuildReport_WritesOneRecordPerSelectedEmployeeAndShowsTheReport()
        Dim records = Report("A1", "B2")

        ' The comparison is order-sensitive, so it also checks that A1's record is written before
        ' B2's.
        Assert.Equal({"A1", "B2"}, records.Keys)
        Assert.Equal("Adams", records("A1").Element("s_LastName").Value)
        Assert.Equal("Beth", records("A1").Element("s_MiddleName").Value)
        Assert.Equal("1 Main St", records("A1").Element("s_Address").Value)
        Assert.Equal("Suite 4", records("A1").Element("s_Address2").Value)
        Assert.Equal("Lowell", records("A1").Element("s_City").Value)
        Assert.Equal("Baker", records("B2").Element("s_LastName").Value)
        Assert.Equal("9 Oak Rd", records("B2").Element("s_Address").Value)
        Dim viewer = Find(Of CrystalDecisions.Windows.Forms.CrystalReportViewer)("CrystalViewer")
        Assert.True(viewer.Visible)
        Assert.Equal(Path.Combine(Application.StartupPath, "PISReport.rpt"), CType(viewer.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).FileName)
        Assert.False(Find(Of Button)("btnTestGo").Enabled)
        Assert.True(Find(Of Button)("btnReset").Enabled)
    End Sub

    <Fact>
    Public Sub BuildReport_WithNothingSelected_WritesNoFileAndShowsTheMessage()
        Start()

        ClickButton("btnTestGo")

        Assert.Equal(1, DialogsClosed)
        ' With nothing selected no file is written at all, and Build Report stays enabled for
        ' another try.
        Assert.False(File.Exists(OutputFile))
        Assert.True(Find(Of Button)("btnTestGo").Enabled)
    End Sub

    <Fact>
    Public Sub Reset_HidesTheReportAndEnablesBuildReport()
        Report("B2")

        ClickButton("btnReset")

        Assert.False(Find(Of Control)("CrystalViewer").Visible)
        Assert.True(Find(Of Button)("btnTestGo").Enabled)
        Assert.False(Find(Of Button)("btnReset").Enabled)
    End Sub

    <Fact>
    Public Sub PrimaryPosition_SetsPositionDepartmentAndTitleThroughTheLookups()
        Dim ann = Report("A1")("A1")

        Assert.Equal("1", ann.Element("s_PositionID").Value)
        Assert.Equal("MGR", ann.Element("s_Position").Value)
        Assert.Equal("Finance", ann.Element("s_Department").Value)
        Assert.Equal("Senior", ann.Element("s_Title").Value)
    End Sub

    <Fact>
    Public Sub PayRate_LatestStartAmongRecordsValidNowWins()
        ' 15.00 from 2000 and 16.50 from 2010 are open; 50.00 ended in 2016; 99.00 starts in 2999.
        Assert.Equal("16.50", Report("A1")("A1").Element("m_PayRate").Value)
    End Sub

    <Fact>
    Public Sub Deductions_InsuranceCodesAddUpOthersKeepTheLastAndOnlyTheEmployeesRowsCount()
        ' Clark's 999 under code 45 must not reach Adams.
        Dim ann = Report("A1")("A1")

        ' 150 is the sum of Adams's rows under the insurance codes. It would include Clark's 999
        ' if the collection's filter let another employee's rows through.
        Assert.Equal("150", ann.Element("m_InsuranceAmt").Value)
        Assert.Equal("12", ann.Element("m_DentalAmt").Value)
    End Sub

    <Fact>
    Public Sub Distributions_FillTwentySlotsInOrderWithAccountsCutToTwelve()
        Dim ann = Report("A1")("A1")

        ' The first slot's account is cut to its first 12 characters. The 20th slot holds the 20th
        ' distribution, so all twenty slots were filled in order.
        Assert.Equal("123456789012", ann.Element("s_DistAcct01").Value)
        Assert.Equal("1", ann.Element("m_DistAmt01").Value)
        Assert.Equal("D20", ann.Element("s_DistAcct20").Value)
        Assert.Equal("20", ann.Element("m_DistAmt20").Value)
    End Sub

    <Fact>
    Public Sub Attributes_FunctionGivesTheTypeAndExemptionStatusThePayBasis()
        Dim records = Report("A1", "B2")

        Assert.Equal("Client", records("A1").Element("s_Type").Value)
        Assert.Equal("HOURLY", records("A1").Element("s_ExemptionStatus").Value)
        Assert.Equal("Staff", records("B2").Element("s_Type").Value)
        Assert.Equal("SALARY", records("B2").Element("s_ExemptionStatus").Value)
    End Sub

    <Fact>
    Public Sub Phones_ByTypeWithTheEmergencyContactsPhoneLast()
        Dim records = Report("A1", "B2")

        ' HomePhone comes from the employee's own phones by type, while EmergencyPhone and Contact
        ' come from the emergency contact's record.
        Assert.Equal("555-0101", records("A1").Element("s_HomePhone").Value)
        Assert.Equal("555-0199", records("A1").Element("s_EmergencyPhone").Value)
        Assert.Equal("Al Adams", records("A1").Element("s_Contact").Value)
        Assert.Equal("555-0202", records("B2").Element("s_HomePhone").Value)
        Assert.Equal("555-0209", records("B2").Element("s_EmergencyPhone").Value)
    End Sub
End Class
