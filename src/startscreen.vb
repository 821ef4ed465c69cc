' A start screen of tiles that act on the main editor form's default instance, MobiText: adding
' and removing tabs, clearing or printing the current page, opening other forms, help, web pages
' and an update check. Tab pages are built here with a rich text box as their first control, and
' the remove, clear and print tiles rely on that layout when they cast the selected tab's first
' control. The screen's own state is one checkbox, saved to My.Settings.StartMenu on closing and
' read back on load, plus a theme taken from My.Settings.Theme. Most tiles close the screen after
' acting.
Imports System.Net
Imports System.IO
Public Class startscreen

    Private Sub MetroTileItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem3.Click
        Dim rtb As New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Dim tab1 As New TabPage
        ' MobiText.LastPageNumber is a running counter used for tab names; with LastPageNumber at 2,
        ' the new tab is titled "Page 3".
        MobiText.LastPageNumber = MobiText.LastPageNumber + 1
        tab1.Text = "Page " & MobiText.LastPageNumber
        tab1.BackColor = Color.Black
        ' The box and its page point at each other through Tag, so code holding either one can
        ' reach the other without searching the tab collection.
        rtb.Tag = tab1
        tab1.Tag = rtb
        ' The page is added before the box, so the box becomes the page's first control, which is
        ' what the Controls(0) casts in the other tiles expect.
        MobiText.TabControl1.TabPages.Add(tab1)
        tab1.Controls.Add(rtb)
        rtb.Dock = DockStyle.Fill
        rtb.ScrollBars = RichTextBoxScrollBars.ForcedVertical
        rtb.Font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Regular)
        ' With HideSelection off, the selection stays highlighted when focus moves away, for
        ' example to the main form's menus.
        rtb.HideSelection = False
        rtb.EnableAutoDragDrop = True
        rtb.ContextMenuStrip = MobiText.ContextMenuStrip1

    End Sub

    Private Sub MetroTileItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem4.Click
        ' At least one tab always remains; with only one, the user is told and nothing is removed.
        If MobiText.TabControl1.TabPages.Count > 1 Then
            ' An empty page is removed at once without asking; only a page with text needs
            ' confirmation.
            If CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text = "" Then
                MobiText.TabControl1.TabPages.RemoveAt(MobiText.TabControl1.SelectedIndex)
            Else

                Dim response As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show("Are you sure you want to remove " & MobiText.TabControl1.SelectedTab.Text & "?", "MobiText", MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)

                If response = DialogResult.Yes Then
                    MobiText.TabControl1.TabPages.RemoveAt(MobiText.TabControl1.SelectedIndex)
                    ' The screen closes only after a confirmed removal; removing an empty page
                    ' leaves it open.
                    Me.Close()
                ElseIf response = DialogResult.No Then
                    Exit Sub
                End If
            End If
        Else
            MessageBox.Show("There is only one tab!", "MobiText", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If

    End Sub

    ''' <summary>
    ''' Opening another file-related form replaces this screen rather than stacking on it.
    ''' </summary>
    Private Sub MetroTileItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem1.Click

        StartOpen.Show()
        Me.Close()

    End Sub

    Private Sub startscreen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Exactly one of the two values is always written, so after the first close the setting
        ' holds either "NoMenu" or "Menu".
        If CheckBoxX1.Checked Then
            My.Settings.StartMenu = "NoMenu"
        ElseIf Not CheckBoxX1.Checked Then
            My.Settings.StartMenu = "Menu"
        End If
        ' Saving here persists the choice across runs, so the next load can restore the checkbox.
        My.Settings.Save()
    End Sub

    Private Sub startscreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label2.Text = String.Format("{0}", My.Application.Info.Version.ToString)
        ' Any other stored value leaves the checkbox at its designer default.
        If My.Settings.StartMenu = "NoMenu" Then
            CheckBoxX1.CheckState = CheckState.Checked
        ElseIf My.Settings.StartMenu = "Menu" Then
            CheckBoxX1.CheckState = CheckState.Unchecked
        End If

        ' Theme names are matched exactly; an unknown or empty theme leaves the style manager as
        ' the designer set it.
        If My.Settings.Theme = "Black" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                Me.StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "Silver" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
                Me.StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "Blue" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
                Me.StyleManager1.ManagerColorTint = Color.LightSkyBlue
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "Windows7Blue" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Windows7Blue
                Me.StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "VS2010" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.VisualStudio2010Blue
                Me.StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "Metro" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
                Me.StyleManager1.ManagerColorTint = Color.White
                ' A Metro base with a white canvas and an orange-red accent built from three
                ' channel values.
                Me.StyleManager1.MetroColorParameters = _
               New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(
               Color.White,
               Color.FromArgb(&HCF, &H49, &H26))
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "MetroBlue" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
                Me.StyleManager1.ManagerColorTint = Color.White

                ' The same channel values as the Metro theme in reverse order, so red and blue
                ' swap and the accent becomes blue.
                Me.StyleManager1.MetroColorParameters = _
        New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(
        Color.White,
        Color.FromArgb(&H26, &H49, &HCF))

            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "Red" Then
            Try
                Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                Me.StyleManager1.ManagerColorTint = Color.Red
            Catch ex As Exception
            End Try
        ElseIf My.Settings.Theme = "Banana" Then
            ' These last four themes set style and tint outside a Try block, so an exception here
            ' would leave the Load handler.
            Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            Me.StyleManager1.ManagerColorTint = Color.Yellow
        ElseIf My.Settings.Theme = "WindowsXP" Then
            Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
            Me.StyleManager1.ManagerColorTint = Color.LightSkyBlue
        ElseIf My.Settings.Theme = "Green" Then
            Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            Me.StyleManager1.ManagerColorTint = Color.Green
        ElseIf My.Settings.Theme = "Orange" Then
            Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
            Me.StyleManager1.ManagerColorTint = Color.OrangeRed
        End If


    End Sub

    Private Sub MetroTileItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem2.Click

        ' An empty page needs no confirmation and is left as it is; the screen still closes
        ' afterward.
        If CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text = "" Then
        Else

            ' MsgBox returns a MsgBoxResult, and comparing it with DialogResult.Yes and No works
            ' because both enums give Yes the value 6 and No the value 7.
            Select Case MsgBox("Are you sure you want to delete your work on " & MobiText.TabControl1.SelectedTab.Text & "?", MsgBoxStyle.YesNo)
                Case DialogResult.Yes
                    CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Clear()
                Case DialogResult.No
                    Exit Select
            End Select

        End If
        Me.Close()
    End Sub

    Private Sub MetroTileItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem5.Click
        ' The help file is expected next to the executable; Process.Start opens it with whatever
        ' viewer the system associates with .chm files.
        Process.Start(Application.StartupPath + "/help.chm")
        Me.Close()
    End Sub

    Private Sub MetroTileItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem7.Click
        Try
            Dim CurVer As String
            Dim LastVer As String
            ' The remote text file is expected to contain the latest version string.
            Dim NewRequest As HttpWebRequest = WebRequest.Create("http://evlavio.example/Applications/MobiText/mobitext-ver.txt")
            ' The response is closed on success and on a failed read, so its connection is freed.
            Using NewResponse As HttpWebResponse = NewRequest.GetResponse
                Dim reader As StreamReader = New StreamReader(NewResponse.GetResponseStream)
                LastVer = reader.ReadToEnd
            End Using
            CurVer = Application.ProductVersion
            If LastVer.Contains(CurVer) Then
                MsgBox("You have the latest version.", MsgBoxStyle.Information)
            Else
                newupdate.Show()
            End If
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

    Private Sub MetroTileItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem8.Click
        Try
            ' Each browser is tried in turn; Process.Start throws when an executable cannot be
            ' started, which moves on to the next one, and the message appears only after all four
            ' attempts fail.
            Process.Start("chrome.exe", "http://www.evlavio.example/")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "http://www.evlavio.example/")
            Catch ex2 As Exception
                Try
                    Process.Start("opera.exe", "http://www.evlavio.example/")
                Catch ex3 As Exception
                    Try
                        Process.Start("iexplore.exe", "http://www.evlavio.example/")
                    Catch ex4 As Exception
                        MsgBox("Error. Cannot open. Don't you have a Web Browser? If not, please download one!")
                    End Try
                End Try
            End Try

        End Try

    End Sub


    Private Sub MetroTilePanel1_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTilePanel1.ItemClick

    End Sub

    Private Sub MetroTileItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem11.Click
        Try
            ' The same four-step browser fallback as the website tile, aimed at the donation page.
            Process.Start("chrome.exe", "http://www.evlavio.example/donate.html")
        Catch ex As Exception
            Try
                Process.Start("firefox.exe", "http://www.evlavio.example/donate.html")
            Catch ex2 As Exception
                Try
                    Process.Start("opera.exe", "http://www.evlavio.example/donate.html")
                Catch ex3 As Exception
                    Try
                        Process.Start("iexplore.exe", "http://www.evlavio.example/donate.html")
                    Catch ex4 As Exception
                        MsgBox("Error. Cannot open. Don't you have a Web Browser? If not, please download one!")
                    End Try
                End Try
            End Try

        End Try
    End Sub

    Private Sub MetroTileItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem9.Click
        ' The main form is shown before this screen closes, so the editor is visible when the
        ' start screen goes away.
        MobiText.Show()
        Me.Close()
    End Sub

    Private Sub MetroTileItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem6.Click
        AboutBox1.Show()
        Me.Close()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub MetroTileItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTileItem10.Click
        Try
            ' Printing uses the main form's dialog and document; any exception from either is
            ' reported with one generic message, and cancelling the dialog prints nothing.
            If MobiText.PrintDialog1.ShowDialog() = DialogResult.OK Then
                MobiText.PrintDocument2.Print()
            End If
        Catch ex As Exception
            MsgBox("There was an error printing!")
        End Try
    End Sub
End Class
