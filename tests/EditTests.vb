Imports MobiText

Public Class EditTests
    <Fact>
    Public Sub FindAndFindNextFollowMatchCase()
        OnUI(Sub()
                 OneEmptyTab()
                 Editor().Text = "cat Cat cat"
                 Using finder = Shown(New frForm())
                     finder.txtFind.Text = "cat"
                     Click(finder, "Find")
                     ' Find starts at the beginning and ignores case while Match Case is off, so
                     ' the first "cat" is selected at index 0 with length 3.
                     Assert.Equal({0, 3}, {Editor().SelectionStart, Editor().SelectionLength})
                     Click(finder, "Find Next")
                     ' Find Next searches on from where the last match ended (index 3), so with
                     ' case ignored the "Cat" at 4 comes next.
                     Assert.Equal(4, Editor().SelectionStart)
                     finder.chkMatchCase.Checked = True
                     Click(finder, "Find")
                     Click(finder, "Find Next")
                     ' With Match Case on, Find selects index 0 again, and Find Next skips "Cat"
                     ' at 4 to land on the last "cat" at 8.
                     Assert.Equal(8, Editor().SelectionStart)
                     ' Each Answer comes before the click whose message box it is meant to answer,
                     ' and LastMessage is read after that click.
                     Answer("OK")
                     ' Nothing matches after index 8, so this Find Next must report "Text not
                     ' found." and leave MetroTileItem3 disabled.
                     Click(finder, "Find Next")
                     Assert.Equal("Text not found.", LastMessage)
                     Assert.False(finder.MetroTileItem3.Enabled)
                     ' Find Next after the text got shorter than where the last match ended.
                     Click(finder, "Find")
                     ' Find has just selected "cat" from 0 to 3, but the new text is only 2
                     ' characters long, so Find Next starts past its end and must still give the
                     ' plain not-found message.
                     Editor().Text = "ca"
                     Answer("OK")
                     Click(finder, "Find Next")
                     Assert.Equal("Text not found.", LastMessage)
                     ' The test treats the search text as a regular expression: "cat(" leaves a
                     ' group unclosed, so Find must show an error message instead of searching.
                     finder.txtFind.Text = "cat("
                     Answer("OK")
                     Click(finder, "Find")
                     Assert.StartsWith("Error! ", LastMessage)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceAndReplaceAllTakeWholeWordsOnly()
        OnUI(Sub()
                 OneEmptyTab()
                 Editor().Text = "cat concat cat"
                 Using finder = Shown(New frForm())
                     ' Whole Word keeps the "cat" inside "concat" from matching, so only the first
                     ' and last words can be replaced.
                     finder.chkWholeWord.Checked = True
                     finder.txtFind.Text = "cat"
                     finder.txtReplaceWith.Text = "dogs"
                     Click(finder, "Find")
                     ' Find selects the "cat" at 0, and Replace puts "dogs" in its place.
                     Click(finder, "Replace")
                     ' A second Replace has no match left to replace.
                     Click(finder, "Replace")
                     Assert.Equal("dogs concat cat", Editor().Text)
                     Answer("OK")
                     ' Replace All covers the whole text, and the only whole-word "cat" left is
                     ' the last one, hence the count of 1.
                     Click(finder, "Replace All")
                     Assert.Equal("1 replacements were made.", LastMessage)
                     Assert.Equal("dogs concat dogs", Editor().Text)
                     Answer("OK")
                     ' With no whole-word "cat" left, Replace All must give the not-found message.
                     Click(finder, "Replace All")
                     Assert.Equal("Text not found.", LastMessage)
                     ' A pattern that also matches nothing, replaced by nothing.
                     finder.chkWholeWord.Checked = False
                     finder.txtFind.Text = "s?"
                     finder.txtReplaceWith.Text = ""
                     Answer("OK")
                     ' Without Whole Word, "s?" matches the "s" of each "dogs" and also the empty
                     ' string between other characters; empty matches replaced by "" change
                     ' nothing, so only the two s characters go.
                     Click(finder, "Replace All")
                     Assert.Equal("dog concat dog", Editor().Text)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub HighlighterGivesTheSelectedTextItsColour()
        OnUI(Sub()
                 OneEmptyTab()
                 Editor().Text = "mark this"
                 ' Selects "mark", characters 0 to 3, for the Yellow tile to colour.
                 Editor().Select(0, 4)
                 Click(Shown(Forms.BackColor1), "Yellow")
                 ' Colours are compared as ARGB values because Color equality also compares
                 ' whether a colour is named, and the colour read back from the editor need not be
                 ' the named Color.Yellow.
                 Assert.Equal(Color.Yellow.ToArgb(), Editor().SelectionBackColor.ToArgb())
                 Assert.False(Forms.BackColor1.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ZoomSetsTheSelectedEditorsZoomFactor()
        OnUI(Sub()
                 OneEmptyTab()
                 ' MobiText divides the value by 100, so 150 gives a ZoomFactor of 1.5.
                 Forms.MobiText.NumericUpDown1.Value = 150
                 Assert.Equal(1.5F, Editor().ZoomFactor)
                 ' Forms.MobiText is the one default instance shared by the tests, so the zoom
                 ' goes back to 100 for the tests that follow.
                 Forms.MobiText.NumericUpDown1.Value = 100
             End Sub)
    End Sub

    <Fact>
    Public Sub PrintingTakesOnePageForShortTextAndMoreForLong()
        OnUI(Sub()
                 OneEmptyTab()
                 For Each lines In {1, 200}
                     ' Lines are joined with line feeds; one line fits on a page, while 200 lines
                     ' run past the margin area's height and need more pages.
                     Editor().Text = String.Join(vbLf, Enumerable.Repeat("A line to print", lines))
                     ' A PreviewPrintController renders the pages into images instead of sending
                     ' them to a printer, and GetPreviewPageInfo gives one entry per page.
                     Dim preview As New Printing.PreviewPrintController()
                     Forms.MobiText.PrintDocument2.PrintController = preview
                     ' Print raises BeginPrint, which resets checkPrint to 0, then raises
                     ' PrintPage until HasMorePages is false.
                     Forms.MobiText.PrintDocument2.Print()
                     Dim pages = preview.GetPreviewPageInfo().Length
                     If lines = 1 Then Assert.Equal(1, pages) Else Assert.InRange(pages, 2, 100)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub ContextMenuCutsCopiesAndPastes()
        OnUI(Sub()
                 OneEmptyTab()
                 Dim menu = Forms.MobiText.ContextMenuStrip1
                 ' A right-click on the editor opens its menu over it.
                 Dim choose = Sub(item As String)
                                  ' &H205 is the Win32 right-button-up message; its lParam holds y
                                  ' in the high word and x in the low word, here the point (5, 5)
                                  ' in the editor.
                                  Dim rightClick = Message.Create(Editor().Handle, &H205, IntPtr.Zero, CType(5 << 16 Or 5, IntPtr))
                                  ' WndProc is protected, so it is called through reflection; the
                                  ' menu's Cut, Copy and Paste handlers act on its SourceControl,
                                  ' so the menu has to be opened from the editor first.
                                  GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Editor(), {rightClick})
                                  menu.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = item).PerformClick()
                              End Sub
                 Editor().Text = "abc def"
                 Editor().Select(0, 3)
                 choose("Copy")
                 ' The caret goes to index 7, the end of "abc def", so the copied "abc" is pasted
                 ' after "def".
                 Editor().Select(7, 0)
                 choose("Paste")
                 Assert.Equal("abc defabc", Editor().Text.TrimEnd())
                 Editor().Select(0, 4)
                 ' Cutting characters 0 to 3, "abc ", from "abc defabc" leaves "defabc".
                 choose("Cut")
                 Assert.Equal("defabc", Editor().Text.TrimEnd())
             End Sub)
    End Sub

    <Fact>
    Public Sub MenuOpensTheOtherWindows()
        OnUI(Sub()
                 ' The start screen is closed first, so its being visible afterwards shows that
                 ' the Start item reopened it.
                 Forms.startscreen.Close()
                 Dim menu = Forms.MobiText.MenuStrip1.Items
                 ' Every top-level item of the main menu is clicked once, and the four windows
                 ' these clicks open must all be visible.
                 For Each item As ToolStripItem In menu
                     item.PerformClick()
                 Next
                 Assert.True(Forms.startscreen.Visible AndAlso Forms.frForm.Visible AndAlso Forms.BackColor1.Visible AndAlso Forms.calculator.Visible)
                 ' The opened windows are closed so that later tests start without them.
                 Forms.frForm.Close()
                 Forms.BackColor1.Close()
                 Forms.calculator.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorAddsUp()
        OnUI(Sub()
                 Dim calc = Shown(New calculator())
                 ' Worked sum: 1 and 2 make 12, + keeps 12 as the total, 3 and 0 make 30, and =
                 ' applies the pending + to give 42.
                 For Each key In {"1", "2", "+", "3", "0", "="}
                     Click(calc, key)
                 Next
                 ' The display is found as a TextBox inside the calculator window.
                 Assert.Equal("42", Find(calc, Function(c) TypeOf c Is TextBox).Text)
                 calc.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxLegalNoticesTileOpensLegal()
        OnUI(Sub()
                 Dim about = Shown(Forms.AboutBox1)
                 Click(about, "Legal Notices")
                 Assert.True(Forms.Legal.Visible)
                 Assert.Contains("EvlaVio 2013", Forms.Legal.TextBox1.Text)
                 ' Close must hide the about box; the Legal window stays open and is closed by the
                 ' test itself.
                 Click(about, "Close")
                 Assert.False(about.Visible)
                 Forms.Legal.Close()
             End Sub)
    End Sub
End Class
