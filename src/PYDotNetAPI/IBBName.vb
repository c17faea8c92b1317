' COM interop name record whose fields are accessed through the default Item property.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<ComImport(), Guid("3235FC2B-19BF-45FE-8046-BDB937278F7B")> _
Public Interface IBBName
	<DispId(1745027072)> _
	Default Property Item(<[In]()> ByVal cmp As ENAMEFields) As Object
End Interface
End Namespace
