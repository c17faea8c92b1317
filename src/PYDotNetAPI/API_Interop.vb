' Declares COM interfaces for .NET callers: one filter interface keyed by eDataFilterCustomTypes,
' and four collections (_CPYEmpDeds, _CPYEmployeePayTypes, _CPYEmployees, _CPYPositions). Each
' collection has an indexed default Item, an enumerator, and Init and CloseDown taking a session
' context.
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
''' <summary>
''' These integer values cross the COM boundary unchanged, so they must match the component's
''' values; each one selects which custom setting CustomFilterProperty reads or writes.
''' </summary>
<Guid("2EADFA6A-8D83-408A-B2D8-EB1676221194")>
Public Enum eDataFilterCustomTypes As Integer
    CUSTOMFILTERTYPE_CUSTOMWHERE = 1
    CUSTOMFILTERTYPE_CUSTOMORDERBY = 2
    CUSTOMFILTERTYPE_CUSTOMFROM = 3
    CUSTOMFILTERTYPE_QUERYID = 4
End Enum

''' <summary>
''' ComImport binds this interface to the existing COM interface by its GUID, so member order,
''' signatures and DispIds must match that interface exactly.
''' </summary>
<ComImportAttribute(),
Guid("F1BB420B-72C0-49C0-AAF9-8CEF09FE0603")>
Public Interface _CPYEmpCompTypeFilter
    <DispId(1745027076)>
    Property CustomFilterProperty(ByVal lCustomFilterType As eDataFilterCustomTypes) As String
End Interface

<ComImportAttribute(),
DefaultMemberAttribute("Item"),
GuidAttribute("DDDE3401-E357-4CB5-8086-0759F7079C4A")>
Public Interface _CPYEmpDeds
    Inherits System.Collections.IEnumerable
    <DispId(1745027078)>
    ReadOnly Property FilterObject() As PYDotNetAPI.CPYEmpCompTypeFilter
    ''' <summary>
    ''' DispId 0 plus DefaultMember("Item") lets callers index the collection directly, passing any
    ''' Object index through unchanged.
    ''' </summary>
    <DispId(0)>
    Function Item(ByVal vIndex As Object) As PYDotNetAPI.CPYEmpDed
    <DispId(1610809352)>
    Sub Init(ByRef oSC As PYDotNetAPI.IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True)
    <DispId(1610809353)>
    Sub CloseDown()
    ''' <summary>
    ''' DispId -4 marks the COM new-enum member; Shadows redeclares IEnumerable's GetEnumerator to
    ''' attach that DispId, so For Each works over the collection.
    ''' </summary>
    <DispId(-4)>
    Shadows Function GetEnumerator() As System.Collections.IEnumerator
End Interface

<ComImportAttribute(),
DefaultMemberAttribute("Item"),
GuidAttribute("E32932DB-07B3-4E6F-B5FD-B59DF3044F79")>
Public Interface _CPYEmployeePayTypes
    Inherits System.Collections.IEnumerable
    <DispId(1745027078)>
    ReadOnly Property FilterObject() As PYDotNetAPI.CPYEmpCompTypeFilter
    <DispId(0)>
    Function Item(ByVal vIndex As Object) As PYDotNetAPI.CPYEmployeePayType
    <DispId(1610809352)>
    Sub Init(ByRef oSC As PYDotNetAPI.IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True)
    <DispId(1610809353)>
    Sub CloseDown()
    <DispId(-4)>
    Shadows Function GetEnumerator() As System.Collections.IEnumerator
End Interface

'CPYEmployees
<ComImportAttribute(),
DefaultMemberAttribute("Item"),
GuidAttribute("4600FE15-5E55-4931-B0E4-C46B859F0675")>
Public Interface _CPYEmployees
    Inherits System.Collections.IEnumerable
    <DispId(0)>
    Function Item(ByVal vIndex As Object) As PYDotNetAPI.CPYEmployee
    ''' <summary>
    ''' These DispIds differ from the other collections' Init and CloseDown, so don't copy them
    ''' between interfaces.
    ''' </summary>
    <DispId(1610809353)>
    Sub Init(ByRef oSC As PYDotNetAPI.IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True)
    <DispId(1610809354)>
    Sub CloseDown()
    <DispId(-4)>
    Shadows Function GetEnumerator() As System.Collections.IEnumerator
End Interface

<ComImportAttribute(),
DefaultMemberAttribute("Item"),
GuidAttribute("0EFF4254-2705-4C49-9854-E83BC9CB1BB6")>
Public Interface _CPYPositions
    Inherits System.Collections.IEnumerable
    <DispId(0)>
    Function Item(ByVal vIndex As Object) As PYDotNetAPI.CPYPosition
    <DispId(1610809355)>
    Sub Init(ByRef oSC As PYDotNetAPI.IBBSessionContext, Optional ByVal bReadOnlyMode As Boolean = True)
    <DispId(1610809356)>
    Sub CloseDown()
    <DispId(-4)>
    Shadows Function GetEnumerator() As System.Collections.IEnumerator
End Interface

End Namespace
