Imports MobiText

Public Class TabTests
    <Fact>
    Public Sub AddATabAddsTheNextPage()
        OnUI(Sub()
                 OneEmptyTab()
                 ' New tabs are named from LastPageNumber, not from the tab count: two adds give
                 ' Page last+1 and Page last+2 after Page 1.
                 Dim last = Forms.MobiText.LastPageNumber
                 Click(Forms.startscreen, "Add a Tab")
                 Click(Forms.startscreen, "Add a Tab")
                 Dim tabs = Forms.MobiText.TabControl1.TabPages
                 Assert.Equal({"Page 1", "Page " & (last + 1), "Page " & (last + 2)}, tabs.Cast(Of TabPage)().Select(Function(t) t.Text))
                 Dim added = CType(tabs(2).Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl)
                 ' The new editor's Tag is its tab, the same pairing that MobiText_Load sets up
                 ' for Page 1.
                 Assert.Same(tabs(2), added.Tag)
                 ' Sharing ContextMenuStrip1 lets the main window's Cut, Copy and Paste handlers
                 ' act on this editor as the menu's SourceControl.
                 Assert.Same(Forms.MobiText.ContextMenuStrip1, added.ContextMenuStrip)
             End Sub)
    End Sub

    <Fact>
    Public Sub RemoveATabKeepsTheLastAndAsksBeforeDroppingText()
        OnUI(Sub()
                 OneEmptyTab()
                 Dim tabs = Forms.MobiText.TabControl1.TabPages
                 Answer("OK")
                 ' With only one tab left, the removal is refused with a message and the tab
                 ' stays.
                 Click(Forms.startscreen, "Remove a Tab")
                 Assert.Equal("There is only one tab!", LastMessage)
                 Assert.Equal(1, tabs.Count)

                 Click(Forms.startscreen, "Add a Tab")
                 Forms.MobiText.TabControl1.SelectedIndex = 1
                 ' The new tab is empty, so it is removed without a question and the start screen
                 ' stays open.
                 Click(Forms.startscreen, "Remove a Tab")
                 Assert.Equal(1, tabs.Count)
                 Assert.True(Forms.startscreen.Visible)

                 Click(Forms.startscreen, "Add a Tab")
                 Forms.MobiText.TabControl1.SelectedIndex = 1
                 Editor().Text = "work"
                 ' A tab with text needs confirmation: No keeps both tabs, and Yes removes the
                 ' selected tab and closes the start screen.
                 Answer("No")
                 Click(Forms.startscreen, "Remove a Tab")
                 Assert.StartsWith("Are you sure you want to remove Page ", LastMessage)
                 Assert.Equal(2, tabs.Count)
                 Answer("Yes")
                 Click(Forms.startscreen, "Remove a Tab")
                 Assert.Equal(1, tabs.Count)
                 Assert.False(Forms.startscreen.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub NewDocumentClearsTheTabAfterYes()
        OnUI(Sub()
                 OneEmptyTab()
                 Editor().Text = "old work"
                 Answer("Yes")
                 ' New Document asks by page name and, after Yes, empties the editor and hides the
                 ' start screen.
                 Click(Forms.startscreen, "New Document")
                 Assert.Equal("Are you sure you want to delete your work on Page 1?", LastMessage)
                 Assert.Equal("", Editor().Text)
                 Assert.False(Forms.startscreen.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ShowMobiTextShowsTheMainWindow()
        OnUI(Sub()
                 OneEmptyTab()
                 Forms.MobiText.Hide()
                 ' Show MobiText must bring the hidden main window back and hide the start screen.
                 Click(Forms.startscreen, "Show MobiText")
                 Assert.True(Forms.MobiText.Visible)
                 Assert.False(Forms.startscreen.Visible)
             End Sub)
    End Sub
End Class
