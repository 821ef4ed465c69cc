' Lets the user pick a file from the start screen and opens it in a new tab of the MobiText
' window, then closes this form. Each tile handler builds a new RichTextBoxPrintCtrl and a new
' TabPage, links the two through their Tag properties and adds the page to MobiText.TabControl1.
' It then loads the file into the box, gives it MobiText's shared context menu and counts the tab
' in tabsOpened. Before any new tab is made, the zoom of the currently selected tab is reset to 1.
' The load handler only picks a DotNetBar style and tint from the saved Theme setting.
Imports DevComponents.DotNetBar
Public Class StartOpen
    Inherits Office2007Form
    ''' <summary>
    ''' Raised once for each page added, before the file is read, so a page whose load then fails is
    ''' still counted; nothing in this form resets it.
    ''' </summary>
    Public tabsOpened As Long = 0
    ''' <summary>
    ''' Opens the plain-text kinds offered by the filter (.txt, .reg, .bat), and every branch below
    ''' reads the file as plain text.
    ''' </summary>
    Private Sub MetroTileItem2_Click(sender As Object, e As EventArgs) Handles MetroTileItem2.Click
        Try
            Dim dialog As New OpenFileDialog()

            dialog.Title = "Open Notepad Files"
            dialog.Filter = "Text Document (*.txt)|*.txt|Registry Files (*.reg)|*.reg|Windows Batch Files (*.bat)|*.bat"

            If dialog.ShowDialog() = DialogResult.OK Then
                ' If no tab is selected, or its first control is not a RichTextBoxPrintCtrl, this
                ' throws. The outer Catch then shows the error, no tab is added and the dialog
                ' stays open.
                DirectCast(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).ZoomFactor = 1
                Dim rtb As New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()

                Dim tabPage As New TabPage()
                ' Each of the pair points at the other through Tag, so code holding either the
                ' page or the box can reach its partner without searching Controls.
                rtb.Tag = tabPage
                tabPage.Tag = rtb
                ' The page is added before the file is read, so a load failure leaves an empty
                ' page in the tab control.
                MobiText.TabControl1.TabPages.Add(tabPage)
                ' SafeFileName is the name and extension only, so a file chosen as
                ' C:\docs\notes.txt gives a tab titled notes.txt.
                tabPage.Text = dialog.SafeFileName
                tabPage.Controls.Add(rtb)
                tabsOpened += 1
                rtb.Dock = DockStyle.Fill
                Dim extension As String = System.IO.Path.GetExtension(dialog.FileName)
                ' Upper-casing makes the match ignore case: notes.Txt yields .TXT and takes the
                ' first branch.
                extension = extension.ToUpper
                Select Case extension

                    Case ".TXT"
                        rtb.LoadFile(dialog.FileName, RichTextBoxStreamType.PlainText)
                    Case ".BAT"
                        rtb.LoadFile(dialog.FileName, RichTextBoxStreamType.PlainText)
                    Case ".REG"
                        rtb.LoadFile(dialog.FileName, RichTextBoxStreamType.PlainText)
                    ' Any other extension lands here, and a load failure is reported in place, so
                    ' the code goes on below, the tab stays empty and this form still closes.
                    Case Else
                        Try
                            rtb.LoadFile(dialog.FileName, RichTextBoxStreamType.PlainText)
                        Catch ex As Exception
                            MsgBox("Error! Cannot open file.", MsgBoxStyle.Critical)
                        End Try
                End Select
                tabPage.Focus()
                rtb.Focus()
                ' With HideSelection off, the selection stays highlighted when focus moves to
                ' another control.
                rtb.HideSelection = False
                ' ForcedVertical keeps the vertical bar shown even when the text fits.
                rtb.ScrollBars = RichTextBoxScrollBars.ForcedVertical
                ' Set after loading; plain text carries no formatting of its own, so the whole
                ' text takes this font.
                rtb.Font = New Font("Times New Roman", 12, FontStyle.Regular)
                rtb.EnableAutoDragDrop = True
                ' Every tab opened here gets the same menu instance owned by MobiText.
                rtb.ContextMenuStrip = MobiText.ContextMenuStrip1
                ' Only reached when nothing above threw. Otherwise the error is shown and the
                ' dialog stays open.
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox("Error! Cannot open file.", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Opens formatted files, and both .rtf and .mtxt are read as RTF. Unlike the plain-text
    ''' handler, it also sets MobiText.NumericUpDown1 to 100 next to the zoom reset. It sets no
    ''' font, scroll bar or drag options, so the file's own formatting is kept.
    ''' </summary>
    Private Sub MetroTileItem4_Click(sender As Object, e As EventArgs) Handles MetroTileItem4.Click
        Try
            Dim dialog As New OpenFileDialog()

            dialog.Title = "Open Advanced Files"
            dialog.Filter = "Rich Text Format (*.rtf)|*.rtf|MobiText (*.mtxt)|*.mtxt"

            If dialog.ShowDialog() = DialogResult.OK Then
                DirectCast(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).ZoomFactor = 1
                MobiText.NumericUpDown1.Value = 100
                Dim rtb As New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()

                Dim tabPage As New TabPage()
                rtb.Tag = tabPage
                tabPage.Tag = rtb
                MobiText.TabControl1.TabPages.Add(tabPage)
                tabPage.Text = dialog.SafeFileName
                tabPage.Controls.Add(rtb)
                tabsOpened += 1
                rtb.Dock = DockStyle.Fill
                ' The stream is read as RTF whatever the extension, so an .mtxt file that is not
                ' RTF makes this throw. The tab is then left empty, the error is shown and the
                ' dialog stays open.
                rtb.LoadFile(dialog.FileName, RichTextBoxStreamType.RichText)
                tabPage.Focus()
                rtb.Focus()
                rtb.ContextMenuStrip = MobiText.ContextMenuStrip1
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox("Error! Cannot open file.", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the saved Theme string to a style and tint on StyleManager1. The comparisons are exact
    ''' and case-sensitive, so "black" or any unlisted value matches no branch and leaves
    ''' StyleManager1 as it was.
    ''' </summary>
    Private Sub StartOpen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Theme = "Black" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "Silver" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "Blue" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
                StyleManager1.ManagerColorTint = Color.LightSkyBlue
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "Windows7Blue" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Windows7Blue
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "VS2010" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.VisualStudio2010Blue
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "Metro" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
                StyleManager1.ManagerColorTint = Color.White
                ' The Metro themes also set colour generator parameters: white as the first colour
                ' and an accent as the second. The two Metro branches differ only in that accent,
                ' whose red and blue parts are swapped (207,73,38 against 38,73,207).
                StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(Color.White, Color.FromArgb(207, 73, 38))
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "MetroBlue" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
                StyleManager1.ManagerColorTint = Color.White
                StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(Color.White, Color.FromArgb(38, 73, 207))
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "Red" Then
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                StyleManager1.ManagerColorTint = Color.Red
            Catch ex As Exception

            End Try
        ElseIf My.Settings.Theme = "Banana" Then
            ' From here on the branches have no Try, so an exception while setting the style would
            ' leave Load, unlike the branches above.
            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            StyleManager1.ManagerColorTint = Color.Yellow
        ElseIf My.Settings.Theme = "WindowsXP" Then
            ' WindowsXP gives the same style and tint as Blue.
            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
            StyleManager1.ManagerColorTint = Color.LightSkyBlue
        ElseIf My.Settings.Theme = "Green" Then
            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            StyleManager1.ManagerColorTint = Color.Green
        ElseIf My.Settings.Theme = "Orange" Then
            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            StyleManager1.ManagerColorTint = Color.OrangeRed
        End If
    End Sub
End Class
