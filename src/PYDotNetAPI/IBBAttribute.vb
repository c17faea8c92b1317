' COM interop attribute record; indexing it by an EattributeFields value gets or sets that field.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<ComImport(), Guid("E5A4B198-D001-11D3-90B5-00C04F37AA48")> _
Public Interface IBBAttribute
	<DispId(1745027094)> _
	Default Property Item(<[In]()> ByVal cmp As EattributeFields) As Object
End Interface
End Namespace
