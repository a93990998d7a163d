' Late-bound view of a text area whose text is read or replaced via value.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' Its value DispId matches the text input and radio button interfaces.
''' </summary>
<ComImport(), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("3050F521-98B5-11CF-BB82-00AA00BDCE0B"), TypeIdentifier()> _
Public Interface DispHTMLTextAreaElement
	' Methods
	<MethodImpl(MethodImplOptions.PreserveSig), DispId(&H800103FB)> _
	Sub scrollIntoView(<[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByVal varargStart As Object)
	' Properties
	<DispId(&H800113ED)> _
	Property value As <MarshalAs(UnmanagedType.BStr)> String
End Interface
