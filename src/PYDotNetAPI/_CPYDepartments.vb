' COM interop contract for a department collection that is set up with a session context, released
' by CloseDown, indexed by Item and enumerable with For Each.
Imports System.Reflection
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<Guid("3581B945-8B38-41CF-BAA2-01104D7493B0"), ComImport(), DefaultMember("Item")> _
Public Interface _CPYDepartments
    Inherits IEnumerable
	<DispId(0)> _
	Function Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal vIndex As Object) As CPYDepartment
	''' <summary>
	''' oSC is ByRef in/out, so the callee may replace the caller's reference; omitting the flag
	''' means read-only mode.
	''' </summary>
	<DispId(1610809353)> _
	Sub Init(<[In](), Out()> ByRef oSC As IBBSessionContext, <[In]()> Optional ByVal bReadOnlyMode As Boolean = True)
	<DispId(1610809354)> _
	Sub CloseDown()
	<DispId(-4)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator
End Interface
End Namespace
