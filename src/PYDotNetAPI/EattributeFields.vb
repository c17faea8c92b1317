' Field selectors for the attribute interface's default Item property; each value picks one
' attribute column.
Imports System.Runtime.InteropServices

Namespace PYDotNetAPI
<Guid("E5A4B182-D001-11D3-90B5-00C04F37AA48")> _
Public Enum EattributeFields
	''' <summary>
	''' Values start at 1 and rise by one, so DATECHANGED is 16.
	''' </summary>
	Attribute_fld_ATTRIBUTESID = 1
	Attribute_fld_ATTRIBUTETYPESID
	Attribute_fld_VALUE
	Attribute_fld_COMMENTS
	Attribute_fld_SEQUENCE
	Attribute_fld_ATTRIBUTEDATE
	Attribute_fld_PARENTID
	Attribute_fld_IMPORTID
	Attribute_fld_ATTRIBUTETYPENAME
	Attribute_fld_SHORTDESCRIPTION
	Attribute_fld_ATTRIBUTEDATATYPE
	Attribute_fld_PARENTRECORDTYPE
	Attribute_fld_ADDEDBYID
	Attribute_fld_DATEADDED
	Attribute_fld_LASTCHANGEDBYID
	Attribute_fld_DATECHANGED
End Enum
End Namespace
