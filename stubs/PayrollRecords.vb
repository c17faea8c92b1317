' Stand-in for the payroll API (PYDotNetAPI): its records and their field enums. Each record is a
' row of the stand-in database that AFNDotNetAPI.FE_API loads.
Namespace PYDotNetAPI
    Public Enum ENAMEFields
        NAME_fld_KEYNAME = 1
        NAME_fld_FIRSTNAME
        NAME_fld_MIDDLENAME
        NAME_fld_BIRTHDATE
        NAME_fld_GENDER
        NAME_fld_ETHNICITY
    End Enum

    Public Enum EADDRESSFields
        ADDRESS_fld_ADDRESSBLOCK = 1
        ADDRESS_fld_CITY
        ADDRESS_fld_STATE
        ADDRESS_fld_POSTCODE
    End Enum

    Public Enum EBBDistributionsFields
        BBDISTRIBUTIONS_fld_DEBITACCTNUM = 1
        BBDISTRIBUTIONS_fld_AMOUNT
    End Enum

    Public Enum EPYDEPARTMENTSFields
        PYDEPARTMENTS_fld_PY7DEPARTMENTSID = 1
        PYDEPARTMENTS_fld_DESCRIPTION
    End Enum

    Public Enum EPYEMPDEPARTMENTSPOSITIONSFields
        PYEMPDEPARTMENTSPOSITIONS_fld_PY7POSITIONSID = 1
        PYEMPDEPARTMENTSPOSITIONS_fld_PY7DEPARTMENTSID
        PYEMPDEPARTMENTSPOSITIONS_fld_JOBLEVEL
        PYEMPDEPARTMENTSPOSITIONS_fld_ISPRIMARY
    End Enum

    ''' <summary>
    ''' One row of the stand-in database. Item(field) reads the column named by the field's text
    ''' after "_fld_" (PYEMPLOYEES_fld_SUTA reads SUTA); an absent value reads as Nothing, as the
    ''' server's empty value does.
    ''' </summary>
    Public Class PayrollRecord
        Friend Row As DataRow

        Friend Shared Function Make(Of T As {PayrollRecord, New})(ByVal row As DataRow) As T
            Dim record As New T
            record.Row = row
            Return record
        End Function

        Public Property Item(ByVal field As [Enum]) As Object
            Get
                Return Cell(ColumnName(field))
            End Get
            Set(ByVal value As Object)
                Row(ColumnName(field)) = value
            End Set
        End Property

        Private Shared Function ColumnName(ByVal field As [Enum]) As String
            Dim sName As String = field.ToString()
            Return sName.Substring(sName.IndexOf("_fld_") + 5)
        End Function

        Protected Function Cell(ByVal sColumn As String) As Object
            If Not Row.Table.Columns.Contains(sColumn) OrElse Row.IsNull(sColumn) Then Return Nothing
            Return Row(sColumn)
        End Function

        ''' <summary>
        ''' The rows of another table whose key column holds this record's key, in file order.
        ''' </summary>
        Friend Function Children(Of T As {PayrollRecord, New})(ByVal sTable As String, Optional ByVal sKey As String = "PY7EMPLOYEESID") As List(Of T)
            Dim found As New List(Of T)
            Dim rows As DataTable = Row.Table.DataSet.Tables(sTable)
            If rows IsNot Nothing AndAlso rows.Columns.Contains(sKey) Then
                For Each child As DataRow In rows.Rows
                    If Not child.IsNull(sKey) AndAlso child(sKey).Equals(Row(sKey)) Then found.Add(Make(Of T)(child))
                Next
            End If
            Return found
        End Function

        Public Sub CloseDown()
            Row = Nothing
        End Sub
    End Class

    Public Class CPYEmployee
        Inherits PayrollRecord

        Public ReadOnly Property IndividualNameObject As IBBName
            Get
                Return Children(Of BBName)("NAME").FirstOrDefault()
            End Get
        End Property

        Public ReadOnly Property EmpDepPositions As List(Of CPYEmpDepPos)
            Get
                Return Children(Of CPYEmpDepPos)("PYEMPDEPARTMENTSPOSITIONS")
            End Get
        End Property

        Public ReadOnly Property StateIncomeTaxes As List(Of CPYEmpStateIncTax)
            Get
                Return Children(Of CPYEmpStateIncTax)("PYEMPLOYEESTATETAX")
            End Get
        End Property

        Public ReadOnly Property AddressHeaders As List(Of BBAddressHeader)
            Get
                Return Children(Of BBAddressHeader)("ADDRESS")
            End Get
        End Property

        Public ReadOnly Property Events As List(Of CPYEvent)
            Get
                Return Children(Of CPYEvent)("PYEVENTS")
            End Get
        End Property

        Public ReadOnly Property Contacts As List(Of CPYEmployeeContact)
            Get
                Return Children(Of CPYEmployeeContact)("PYEMPEMERGENCYCONTACTS")
            End Get
        End Property

        Public ReadOnly Property Attributes As List(Of BBAttribute)
            Get
                Return Children(Of BBAttribute)("ATTRIBUTE")
            End Get
        End Property

        Public Function Distribution() As IBBDistributions
            Return New BBDistributions(Children(Of BBDistribution)("BBDISTRIBUTIONS"))
        End Function
    End Class

    Public Class CPYEmployeeContact
        Inherits PayrollRecord

        Public ReadOnly Property AddressHeaders As List(Of BBAddressHeader)
            Get
                Return Children(Of BBAddressHeader)("ADDRESS", "PY7EMPLOYEECONTACTSID")
            End Get
        End Property
    End Class

    Public Class CPYPosition
        Inherits PayrollRecord
    End Class

    Public Class CPYDepartment
        Inherits PayrollRecord
    End Class

    Public Class CPYEmpDed
        Inherits PayrollRecord
    End Class

    Public Class CPYEmployeePayType
        Inherits PayrollRecord
    End Class

    Public Class CPYEmpDepPos
        Inherits PayrollRecord
    End Class

    Public Class CPYEmpStateIncTax
        Inherits PayrollRecord
    End Class

    Public Class CPYEvent
        Inherits PayrollRecord
    End Class

    Public Class BBName
        Inherits PayrollRecord
        Implements IBBName

        Private Property Fields(ByVal cmp As ENAMEFields) As Object Implements IBBName.Item
            Get
                Return Item(cmp)
            End Get
            Set(ByVal value As Object)
                Item(cmp) = value
            End Set
        End Property
    End Class

    Public Class BBAttribute
        Inherits PayrollRecord
        Implements IBBAttribute

        Private Property Fields(ByVal cmp As EattributeFields) As Object Implements IBBAttribute.Item
            Get
                Return Item(cmp)
            End Get
            Set(ByVal value As Object)
                Item(cmp) = value
            End Set
        End Property
    End Class

    Public Class BBDistribution
        Inherits PayrollRecord
        Implements IBBDistribution

        Private Property Fields(ByVal cmp As EBBDistributionsFields) As Object Implements IBBDistribution.Item
            Get
                Return Item(cmp)
            End Get
            Set(ByVal value As Object)
                Item(cmp) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An address header and its address share one row; its phones go by ADDRESSHEADERID.
    ''' </summary>
    Public Class BBAddressHeader
        Inherits PayrollRecord
        Implements IBBAddressHeader, IBBAddress

        Public ReadOnly Property Address As IBBAddress Implements IBBAddressHeader.Address
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Phones As IBBPhonesAPI Implements IBBAddressHeader.Phones
            Get
                Return New BBPhones(Children(Of BBPhone)("PHONE", "ADDRESSHEADERID"))
            End Get
        End Property

        Private Property Fields(ByVal cmp As EADDRESSFields) As Object Implements IBBAddress.Item
            Get
                Return Item(cmp)
            End Get
            Set(ByVal value As Object)
                Item(cmp) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A phone's fields are numbered, not named: 1 is its ID, 2 the number and 3 the phone type.
    ''' </summary>
    Public Class BBPhone
        Inherits PayrollRecord
        Implements IBBPhone

        Private Shared ReadOnly FieldNames As String() = {"PHONESID", "NUM", "PHONETYPE"}

        Private Property Fields(ByVal cmp As Integer) As Object Implements IBBPhone.Item
            Get
                Return Cell(FieldNames(cmp - 1))
            End Get
            Set(ByVal value As Object)
                Row(FieldNames(cmp - 1)) = value
            End Set
        End Property
    End Class

    Public Class BBPhones
        Implements IBBPhonesAPI

        Private ReadOnly List As List(Of BBPhone)

        Friend Sub New(ByVal phones As List(Of BBPhone))
            List = phones
        End Sub

        Public Function Item(ByVal vIndex As Object) As IBBPhone Implements IBBPhonesAPI.Item
            Return List(CInt(vIndex) - 1)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IBBPhonesAPI.GetEnumerator, IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class BBDistributions
        Implements IBBDistributions

        Private ReadOnly List As List(Of BBDistribution)

        Friend Sub New(ByVal distributions As List(Of BBDistribution))
            List = distributions
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IBBDistributions.GetEnumerator, IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class
End Namespace
