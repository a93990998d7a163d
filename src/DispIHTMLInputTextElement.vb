' Late-bound view of a text input, read or set through value.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' TypeIdentifier marks this as an embedded interop type, equivalent at run time to the MSHTML type
''' with the same Guid.
''' </summary>
<ComImport(), TypeIdentifier(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("3050F520-98B5-11CF-BB82-00AA00BDCE0B")> _
Public Interface DispIHTMLInputTextElement
	' Methods
	<MethodImpl(MethodImplOptions.PreserveSig), DispId(&H800103FB)> _
	Sub scrollIntoView(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal varargStart As Object)
	' Properties
	<DispId(&H800113ED)> _
	Property value As <MarshalAs(UnmanagedType.BStr)> String
End Interface
