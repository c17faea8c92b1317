' COM interop header pairing one address with its phone collection, both exposed as read-only
' properties.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<ComImport(), Guid("5C33E7E9-9296-484D-92A6-A8327061B016")> _
Public Interface IBBAddressHeader
	<DispId(1745027075)> _
	ReadOnly Property Address() As IBBAddress
	<DispId(1745027073)> _
	ReadOnly Property Phones() As IBBPhonesAPI
End Interface
End Namespace
