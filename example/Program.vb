' Example caller: fills a stand-in form page from name=value arguments, then prints its elements.
Module Program
	Function NewPage() As IHTMLElementCollection
		Return New ElementCollection(New TextInput With {.name = "q"}, New TextArea With {.name = "notes"}, _
			New RadioButton With {.name = "size", .value = "S"}, New RadioButton With {.name = "size", .value = "M"}, _
			New RadioButton With {.name = "size", .value = "L"}, New ListOption With {.name = "colour", .innerText = "red"}, _
			New ListOption With {.name = "colour", .innerText = "blue"})
	End Function

	' A text field takes the value; in a radio group or list only the match is ticked or selected.
	' What is filled is scrolled into view; False when nothing is.
	Function Fill(ByVal page As IHTMLElementCollection, ByVal arg As String) As Boolean
		Dim name = Split(arg, "=")(0), value = Mid(arg, Len(name) + 2), index = 0
		Dim el = page.item(name, index)
		Do Until el Is Nothing
			If TypeOf el Is DispIHTMLInputTextElement Then
				Dim input As DispIHTMLInputTextElement = el
				input.value = value : input.scrollIntoView(Nothing) : Fill = True
			ElseIf TypeOf el Is DispHTMLTextAreaElement Then
				Dim area As DispHTMLTextAreaElement = el
				area.value = value : area.scrollIntoView(Nothing) : Fill = True
			ElseIf TypeOf el Is DispIHTMLOptionButtonElement Then
				Dim radio As DispIHTMLOptionButtonElement = el
				radio.checked = radio.value = value
				If radio.checked Then radio.scrollIntoView(Nothing) : Fill = True
			Else
				Dim opt As DispHTMLOptionElement = el
				opt.selected = opt.innerText = value
				If opt.selected Then opt.scrollIntoView(Nothing) : Fill = True
			End If
			index += 1 : el = page.item(name, index)
		Loop
	End Function

	Function Describe(ByVal el As Object) As String
		If TypeOf el Is DispIHTMLInputTextElement Then Return "text input " & el.name & " = " & el.value
		If TypeOf el Is DispHTMLTextAreaElement Then Return "text area " & el.name & " = " & el.value
		If TypeOf el Is DispIHTMLOptionButtonElement Then Return "radio " & el.name & " " & el.value & " " & el.checked
		Return "option " & el.name & " " & el.innerText & " " & el.selected
	End Function

	Sub Main(ByVal args() As String)
		Dim page = NewPage()
		For Each arg In args
			If Not Fill(page, arg) Then Console.WriteLine("not on the page: " & arg)
		Next
		For Each el In page
			Console.WriteLine(Describe(el))
		Next
	End Sub
End Module
