' Plain stand-in for the browser's page model: form elements and their collection in page order.
Public MustInherit Class PageElement
	' scrolled records a call to scrollIntoView.
	Public name As String, scrolled As Boolean
End Class

Public Class TextInput
	Inherits PageElement
	Implements DispIHTMLInputTextElement
	''' <summary>
	''' Only records the call; unlike the browser, nothing scrolls.
	''' </summary>
	Public Sub scrollIntoView(ByVal varargStart As Object) Implements DispIHTMLInputTextElement.scrollIntoView
		scrolled = True
	End Sub
	Public Property value As String Implements DispIHTMLInputTextElement.value
End Class

Public Class TextArea
	Inherits PageElement
	Implements DispHTMLTextAreaElement
	Public Sub scrollIntoView(ByVal varargStart As Object) Implements DispHTMLTextAreaElement.scrollIntoView
		scrolled = True
	End Sub
	Public Property value As String Implements DispHTMLTextAreaElement.value
End Class

Public Class RadioButton
	Inherits PageElement
	Implements DispIHTMLOptionButtonElement
	Public Sub scrollIntoView(ByVal varargStart As Object) Implements DispIHTMLOptionButtonElement.scrollIntoView
		scrolled = True
	End Sub
	Public Property value As String Implements DispIHTMLOptionButtonElement.value
	Public Property checked As Boolean Implements DispIHTMLOptionButtonElement.checked
End Class

Public Class ListOption
	Inherits PageElement
	Implements DispHTMLOptionElement
	Public Sub scrollIntoView(ByVal varargStart As Object) Implements DispHTMLOptionElement.scrollIntoView
		scrolled = True
	End Sub
	Public Property innerText As String Implements DispHTMLOptionElement.innerText
	Public Property selected As Boolean Implements DispHTMLOptionElement.selected
End Class

Public Class ElementCollection
	Implements IHTMLElementCollection
	Private ReadOnly elements() As PageElement

	Public Sub New(ByVal ParamArray elements() As PageElement)
		Me.elements = elements
	End Sub
	Sub VtblGap() Implements IHTMLElementCollection._VtblGap1_3
	End Sub

	Public Function GetEnumerator() As IEnumerator Implements IHTMLElementCollection.GetEnumerator, IEnumerable.GetEnumerator
		Return elements.GetEnumerator()
	End Function

	' A number picks by position, a string by name, index among several of one name.
	Public Function item(ByVal name As Object, ByVal index As Object) As Object Implements IHTMLElementCollection.item
		Dim found = elements
		If TypeOf name Is String Then
			found = Array.FindAll(elements, Function(e) e.name = name)
			' With several of one name and no index this gives the first, unlike the browser,
			' which returns a collection of them.
			name = If(index, 0)
		End If
		If name < 0 OrElse name >= found.Length Then Return Nothing
		Return found(name)
	End Function
End Class
