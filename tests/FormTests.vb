' One test a job of the form views, as the example works its page through them.
Public Class FormTests
	''' <summary>
	''' xUnit makes a new FormTests per test, so each test gets a fresh page.
	''' </summary>
	Private ReadOnly page As IHTMLElementCollection = Program.NewPage()

	<Fact> Sub ForEachWalksKindsInPageOrder()
		Dim kinds = ""
		For Each el In page
			kinds &= Left(Program.Describe(el), 6)
		Next
		' Six characters of each description: "text i", "text a", "radio " with its space, then
		' "option".
		Assert.Equal("text itext aradio radio radio optionoption", kinds)
	End Sub

	<Fact> Sub ItemFindsByNamePositionAndIndex()
		Assert.IsAssignableFrom(Of DispHTMLTextAreaElement)(page.item(1, Nothing))
		Assert.Same(page.item(1, Nothing), page.item("notes", Nothing))
		' Position 3 is the second element named size, the M button after q, notes and S.
		Assert.Same(page.item(3, Nothing), page.item("size", 1))
		Assert.Null(page.item("missing", Nothing))
	End Sub

	<Fact> Sub TextInputValueIsSet()
		Assert.True(Program.Fill(page, "q=hello"))
		Assert.Equal("text input q = hello", Program.Describe(page.item(0, Nothing)))
	End Sub

	<Fact> Sub TextAreaValueIsReplaced()
		Program.Fill(page, "notes=new")
		Assert.Equal("text area notes = new", Program.Describe(page.item(1, Nothing)))
	End Sub

	<Fact> Sub RadioButtonIsTickedAndCleared()
		Program.Fill(page, "size=S")
		Assert.True(Program.Fill(page, "size=M"))
		' Filling M clears S because Fill sets every button of the group to whether its value
		' matches.
		Assert.Equal("radio size S False", Program.Describe(page.item(2, Nothing)))
		Assert.Equal("radio size M True", Program.Describe(page.item(3, Nothing)))
		' No button has the value XL, so none ends ticked and Fill stays False.
		Assert.False(Program.Fill(page, "size=XL"))
	End Sub

	<Fact> Sub ListOptionIsSelectedAndUnselected()
		Program.Fill(page, "colour=red")
		Program.Fill(page, "colour=blue")
		Assert.Equal("option colour red False", Program.Describe(page.item(5, Nothing)))
		Assert.Equal("option colour blue True", Program.Describe(page.item(6, Nothing)))
	End Sub

	<Fact> Sub EachKindScrollsIntoView()
		For Each arg In {"q=a", "notes=b", "size=M", "colour=blue"}
			Program.Fill(page, arg)
		Next
		Dim scrolled = ""
		For Each el In page
			scrolled &= If(el.scrolled, "1", "0")
		Next
		' Page order: q, notes, M and blue scrolled; S, L and red not.
		Assert.Equal("1101001", scrolled)
	End Sub
End Class
