''' <summary>
''' The typed table of the report's fields, as the designer generated it.
''' </summary>
Public Class DataSet1Tests
    <Fact>
    Public Sub PIS_Tab_AddRowReadsBackThroughTheTypedPropertiesAndCloneKeepsTheColumns()
        Dim table As New BelviVel.DataSet1.PIS_TabDataTable()

        ' The arguments follow the column order: each string is its column's name, and each number
        ' is its own 1-based position (10th is 10, 42nd is 42.5, 82nd is 82.5). A value read back
        ' through a typed property therefore shows which column it landed in.
        Dim row = table.AddPIS_TabRow(
            "s_emp_id", "s_emp_ssn", "s_SUTA", "s_Tmp", "s_Position", "s_PositionID", "s_DeptID", "s_Function",
            "s_Ethnicity", 10, "s_LastName", "s_FirstName", "s_MiddleName", "s_Address", "s_City", "s_State",
            "s_Zip", "s_Sex", "s_HomePhone", "s_EmergencyPhone", "s_Contact", "s_HireDate", "s_TermDate", "s_ReHireDate",
            "s_BirthDate", "s_Department", "s_Title", "s_Type", 29, 30, 31.5D, 32,
            33.5D, "s_MaritalStatus", "s_EmploymentStatus", 36.5D, 37.5D, 38.5D, 39.5D, 40.5D,
            "s_PayType", 42.5D, "s_DistAcct01", "s_DistAcct02", "s_DistAcct03", "s_DistAcct04", "s_DistAcct05", "s_DistAcct06",
            "s_DistAcct07", "s_DistAcct08", "s_DistAcct09", "s_DistAcct10", "s_DistAcct11", "s_DistAcct12", "s_DistAcct13", "s_DistAcct14",
            "s_DistAcct15", "s_DistAcct16", "s_DistAcct17", "s_DistAcct18", "s_DistAcct19", "s_DistAcct20", 63.5D, 64.5D,
            65.5D, 66.5D, 67.5D, 68.5D, 69.5D, 70.5D, 71.5D, 72.5D,
            73.5D, 74.5D, 75.5D, 76.5D, 77.5D, 78.5D, 79.5D, 80.5D,
            81.5D, 82.5D)

        Assert.Equal("PIS_Tab", table.TableName)
        ' Assert.Same shows that AddPIS_TabRow returns the very row object it appended, now at
        ' index 0.
        Assert.Same(row, table(0))
        Assert.Equal("s_emp_id", row.s_emp_id)
        Assert.Equal(10, row.i_Tmp)
        Assert.Equal("s_Address", row.s_Address)
        Assert.Equal(42.5D, row.m_PayRate)
        Assert.Equal("s_DistAcct20", row.s_DistAcct20)
        Assert.Equal(82.5D, row.m_DistAmt20)
        ' Clone copies the schema but no rows. Checking m_DistAmt20Column against the clone's own
        ' column shows the typed column accessors are bound to the copy, not to the source table.
        Dim copy = CType(table.Clone(), BelviVel.DataSet1.PIS_TabDataTable)
        Assert.Equal(82, copy.Columns.Count)
        Assert.Same(copy.Columns("m_DistAmt20"), copy.m_DistAmt20Column)
        Assert.Empty(copy.Rows)
    End Sub
End Class
