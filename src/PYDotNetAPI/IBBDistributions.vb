' COM interop distribution record, read by field selector, and its collection, which For Each can
' walk.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<ComImport(), Guid("93255B45-08F9-11D5-91BA-00C04F64899D")> _
Public Interface IBBDistribution
	<DispId(1745027073)> _
	Default Property Item(<[In]()> ByVal cmp As EBBDistributionsFields) As Object
End Interface

<ComImport(), Guid("93255B47-08F9-11D5-91BA-00C04F64899D")> _
Public Interface IBBDistributions
    Inherits IEnumerable
	''' <summary>
	''' Dispatch id -4 is the COM new-enumerator slot; the marshaler wraps the returned IEnumVARIANT
	''' as a .NET IEnumerator.
	''' </summary>
	<DispId(-4)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator
End Interface
End Namespace
