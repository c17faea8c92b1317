' COM interop phone record, indexed by a plain Integer field number, and a phone collection
' offering both indexed lookup and For Each enumeration.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<ComImport(), Guid("E5A4B19F-D001-11D3-90B5-00C04F37AA48")> _
Public Interface IBBPhone
	<DispId(1745027092)> _
	Default Property Item(<[In]()> ByVal cmp As Integer) As Object
End Interface

<ComImport(), Guid("E5A4B1A1-D001-11D3-90B5-00C04F37AA48")> _
Public Interface IBBPhonesAPI
    Inherits IEnumerable
	''' <summary>
	''' The index is marshalled as a COM VARIANT, so the Object value's type decides the variant
	''' type sent.
	''' </summary>
	<DispId(1610809357)> _
	Function Item(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal vIndex As Object) As IBBPhone
	<DispId(-4)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator
End Interface
End Namespace
