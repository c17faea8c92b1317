' Stand-in for the payroll API (PYDotNetAPI): its collections, each over one table of the
' stand-in database that AFNDotNetAPI.FE_API loads, and the custom filter of the comp-type ones.
Namespace PYDotNetAPI
    ''' <summary>
    ''' Init starts afresh on the session's table, dropping any filter set before; Item(i) is
    ''' 1-based; For Each yields the records that pass the custom WHERE filter, in file order.
    ''' </summary>
    Public MustInherit Class PayrollCollection(Of T As {PayrollRecord, New})
        Private ReadOnly TableName As String
        Private Table As DataTable
        Protected Filter As New CPYEmpCompTypeFilter

        Protected Sub New(ByVal sTable As String)
            TableName = sTable
        End Sub

        Protected Sub Open(ByVal oSC As IBBSessionContext)
            Table = oSC.Table(TableName)
            Filter = New CPYEmpCompTypeFilter
        End Sub

        Protected Function Records() As List(Of T)
            Dim found As New List(Of T)
            If Table IsNot Nothing Then
                For Each row As DataRow In Table.Select(Filter(eDataFilterCustomTypes.CUSTOMFILTERTYPE_CUSTOMWHERE))
                    found.Add(PayrollRecord.Make(Of T)(row))
                Next
            End If
            Return found
        End Function

        Protected Sub Close()
            Table = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' The custom filter texts of a collection, by type; only the WHERE text is applied.
    ''' </summary>
    Public Class CPYEmpCompTypeFilter
        Implements _CPYEmpCompTypeFilter

        Private ReadOnly Texts As New Dictionary(Of eDataFilterCustomTypes, String)

        Default Public Property CustomFilterProperty(ByVal lCustomFilterType As eDataFilterCustomTypes) As String Implements _CPYEmpCompTypeFilter.CustomFilterProperty
            Get
                Dim sText As String = Nothing
                Texts.TryGetValue(lCustomFilterType, sText)
                Return sText
            End Get
            Set(ByVal value As String)
                Texts(lCustomFilterType) = value
            End Set
        End Property
    End Class

    Public Class CPYEmployees
        Inherits PayrollCollection(Of CPYEmployee)
        Implements _CPYEmployees

        Public Sub New()
            MyBase.New("PYEMPLOYEES")
        End Sub

        Public Function Item(ByVal vIndex As Object) As CPYEmployee Implements _CPYEmployees.Item
            Return Records()(CInt(vIndex) - 1)
        End Function

        Public Sub Init(ByRef oSC As IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True) Implements _CPYEmployees.Init
            Open(oSC)
        End Sub

        Public Sub CloseDown() Implements _CPYEmployees.CloseDown
            Close()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements _CPYEmployees.GetEnumerator, IEnumerable.GetEnumerator
            Return Records().GetEnumerator()
        End Function
    End Class

    Public Class CPYPositions
        Inherits PayrollCollection(Of CPYPosition)
        Implements _CPYPositions

        Public Sub New()
            MyBase.New("PYPOSITIONS")
        End Sub

        Public Function Item(ByVal vIndex As Object) As CPYPosition Implements _CPYPositions.Item
            Return Records()(CInt(vIndex) - 1)
        End Function

        Public Sub Init(ByRef oSC As IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True) Implements _CPYPositions.Init
            Open(oSC)
        End Sub

        Public Sub CloseDown() Implements _CPYPositions.CloseDown
            Close()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements _CPYPositions.GetEnumerator, IEnumerable.GetEnumerator
            Return Records().GetEnumerator()
        End Function
    End Class

    Public Class CPYDepartments
        Inherits PayrollCollection(Of CPYDepartment)
        Implements _CPYDepartments

        Public Sub New()
            MyBase.New("PYDEPARTMENTS")
        End Sub

        Public Function Item(ByVal vIndex As Object) As CPYDepartment Implements _CPYDepartments.Item
            Return Records()(CInt(vIndex) - 1)
        End Function

        Public Sub Init(ByRef oSC As IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True) Implements _CPYDepartments.Init
            Open(oSC)
        End Sub

        Public Sub CloseDown() Implements _CPYDepartments.CloseDown
            Close()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements _CPYDepartments.GetEnumerator, IEnumerable.GetEnumerator
            Return Records().GetEnumerator()
        End Function
    End Class

    Public Class CPYEmpDeds
        Inherits PayrollCollection(Of CPYEmpDed)
        Implements _CPYEmpDeds

        Public Sub New()
            MyBase.New("PYEMPLOYEECOMPTYPES")
        End Sub

        Public ReadOnly Property FilterObject As CPYEmpCompTypeFilter Implements _CPYEmpDeds.FilterObject
            Get
                Return Filter
            End Get
        End Property

        Public Function Item(ByVal vIndex As Object) As CPYEmpDed Implements _CPYEmpDeds.Item
            Return Records()(CInt(vIndex) - 1)
        End Function

        Public Sub Init(ByRef oSC As IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True) Implements _CPYEmpDeds.Init
            Open(oSC)
        End Sub

        Public Sub CloseDown() Implements _CPYEmpDeds.CloseDown
            Close()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements _CPYEmpDeds.GetEnumerator, IEnumerable.GetEnumerator
            Return Records().GetEnumerator()
        End Function
    End Class

    Public Class CPYEmployeePayTypes
        Inherits PayrollCollection(Of CPYEmployeePayType)
        Implements _CPYEmployeePayTypes

        Public Sub New()
            MyBase.New("PYEMPLOYEECOMPTYPES")
        End Sub

        Public ReadOnly Property FilterObject As CPYEmpCompTypeFilter Implements _CPYEmployeePayTypes.FilterObject
            Get
                Return Filter
            End Get
        End Property

        Public Function Item(ByVal vIndex As Object) As CPYEmployeePayType Implements _CPYEmployeePayTypes.Item
            Return Records()(CInt(vIndex) - 1)
        End Function

        Public Sub Init(ByRef oSC As IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True) Implements _CPYEmployeePayTypes.Init
            Open(oSC)
        End Sub

        Public Sub CloseDown() Implements _CPYEmployeePayTypes.CloseDown
            Close()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements _CPYEmployeePayTypes.GetEnumerator, IEnumerable.GetEnumerator
            Return Records().GetEnumerator()
        End Function
    End Class
End Namespace
