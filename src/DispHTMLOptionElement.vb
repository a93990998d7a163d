' Late-bound view of a list option: read its text, select it, or scroll it into view.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' Each call goes through IDispatch by DispId, so member order here does not matter.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeIdentifier(), Guid("3050F52B-98B5-11CF-BB82-00AA00BDCE0B")> _
Public Interface DispHTMLOptionElement
	' Methods
	<MethodImpl(MethodImplOptions.PreserveSig), DispId(&H800103FB)> _
	Sub scrollIntoView(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal varargStart As Object)
	' Properties
	<DispId(&H80010403)> _
	Property innerText As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(&H3E9)> _
	Property selected As Boolean
End Interface
