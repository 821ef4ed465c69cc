''' <summary>
''' The main window: an editor in every tab, the zoom box, the editors' right-click menu, printing,
''' and a menu for the windows that nothing else opens.
''' </summary>
Public Class MobiText
    ''' <summary>
    ''' The number of the last "Page N" tab; the start screen's "Add a Tab" raises it.
    ''' </summary>
    Public LastPageNumber As Integer = 1
    ''' <summary>
    ''' Index of the first character that the next printed page starts with.
    ''' </summary>
    Private checkPrint As Integer

    Private ReadOnly Property SelectedEditor As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Get
            Return CType(TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl)
        End Get
    End Property

    Private Sub MobiText_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tab and editor point at each other through Tag, as in every tab the start screen adds.
        TabPage1.Tag = RichTextBoxPrintCtrl1
        RichTextBoxPrintCtrl1.Tag = TabPage1
        ' The start screen's checkbox stores "NoMenu" to skip the start screen.
        If My.Settings.StartMenu <> "NoMenu" Then
            startscreen.Show()
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' 100 percent is a ZoomFactor of 1.
        SelectedEditor.ZoomFactor = NumericUpDown1.Value / 100
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        CType(ContextMenuStrip1.SourceControl, RichTextBox).Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        CType(ContextMenuStrip1.SourceControl, RichTextBox).Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        CType(ContextMenuStrip1.SourceControl, RichTextBox).Paste()
    End Sub

    Private Sub PrintDocument2_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument2.BeginPrint
        checkPrint = 0
    End Sub

    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        checkPrint = SelectedEditor.Print(checkPrint, SelectedEditor.TextLength, e)
        e.HasMorePages = checkPrint < SelectedEditor.TextLength
    End Sub

    Private Sub StartToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem.Click
        startscreen.Show()
    End Sub

    Private Sub FindAndReplaceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindAndReplaceToolStripMenuItem.Click
        frForm.Show()
    End Sub

    Private Sub HighlighterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HighlighterToolStripMenuItem.Click
        BackColor1.Show()
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        calculator.Show()
    End Sub
End Class
