' COM interop address whose fields are read and written through the default Item property.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<ComImport(), Guid("7D0106E4-0B69-45B0-BDA0-4CD3856E98B1")> _
Public Interface IBBAddress
	<DispId(1745027072)> _
	Default Property Item(<[In]()> ByVal cmp As EADDRESSFields) As Object
End Interface
End Namespace
