' Page element collection walked with For Each or searched by item; results are cast to element
' interfaces.
Imports System.Reflection
Imports System.Runtime.InteropServices

''' <summary>
''' The custom marshaler turns the COM IEnumVARIANT behind GetEnumerator into the IEnumerator that
''' For Each needs.
''' </summary>
<ComImport(), Guid("3050F21F-98B5-11CF-BB82-00AA00BDCE0B"), DefaultMember("item"), TypeIdentifier()> _
Public Interface IHTMLElementCollection
	Inherits IEnumerable
	' Methods
	Sub _VtblGap1_3()
	<DispId(-4)> _
	Shadows Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> IEnumerator
	''' <summary>
	''' As default member, item is what coll(x) calls.
	''' </summary>
	<DispId(0)> _
	Function item(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal name As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal index As Object) As <MarshalAs(UnmanagedType.IDispatch)> Object
End Interface
