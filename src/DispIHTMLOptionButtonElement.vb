' Late-bound view of a radio button: value reads its value and checked ticks or clears it.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

<ComImport(), TypeIdentifier(), Guid("3050F509-98B5-11CF-BB82-00AA00BDCE0B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface DispIHTMLOptionButtonElement
	' Methods
	<MethodImpl(MethodImplOptions.PreserveSig), DispId(&H800103FB)> _
	Sub scrollIntoView(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal varargStart As Object)
	' Properties
	<DispId(&H800113ED)> _
	Property value As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' checked marshals as a COM VARIANT_BOOL and converts to a plain Boolean.
	''' </summary>
	<DispId(&H7D9)> _
	Property checked As Boolean
End Interface
