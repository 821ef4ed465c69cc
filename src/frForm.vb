Imports MobiText.RichTextBoxPrintCtrl
Imports System.Text.RegularExpressions
Imports DevComponents.DotNetBar

Public Class frForm
    ''' <summary>
    ''' Index where the next Find Next search begins.
    ''' </summary>
    Private startAt As Integer = 0
    ''' <summary>
    ''' Start and length of the most recent match, used by Replace when nothing is selected. A start
    ''' of -1 means that match has been replaced already.
    ''' </summary>
    Private lastMatch As New textMatch


    Private Structure textMatch
        Public startIndex As Integer
        Public length As Integer
    End Structure

    ''' <summary>
    ''' Applies the saved theme. An unrecognised name keeps the designer's Metro style. "Metro" and
    ''' "MetroBlue" differ only in accent colour.
    ''' </summary>
    Private Sub frForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If My.Settings.Theme = "Black" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Office2010Black
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "MetroBlue" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Metro
                StyleManager1.ManagerColorTint = Color.White
                StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(Color.White, Color.FromArgb(38, 73, 207))
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "Silver" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Office2010Silver
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "Blue" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Office2010Blue
                StyleManager1.ManagerColorTint = Color.LightSkyBlue
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "Windows7Blue" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Windows7Blue
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "VS2010" Then
            Try
                StyleManager1.ManagerStyle = eStyle.VisualStudio2010Blue
                StyleManager1.ManagerColorTint = Color.Black
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "Metro" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Metro
                StyleManager1.ManagerColorTint = Color.White
                StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(Color.White, Color.FromArgb(207, 73, 38))
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "Red" Then
            Try
                StyleManager1.ManagerStyle = eStyle.Office2010Black
                StyleManager1.ManagerColorTint = Color.Red
            Catch ex As Exception

            End Try

        ElseIf My.Settings.Theme = "Banana" Then
            StyleManager1.ManagerStyle = eStyle.Office2010Black
            StyleManager1.ManagerColorTint = Color.Yellow
        ElseIf My.Settings.Theme = "WindowsXP" Then
            StyleManager1.ManagerStyle = eStyle.Office2010Blue
            StyleManager1.ManagerColorTint = Color.LightSkyBlue
        ElseIf My.Settings.Theme = "Green" Then
            StyleManager1.ManagerStyle = eStyle.Office2010Black
            StyleManager1.ManagerColorTint = Color.Green
        ElseIf My.Settings.Theme = "Orange" Then
            StyleManager1.ManagerStyle = eStyle.Office2010Black
            StyleManager1.ManagerColorTint = Color.OrangeRed
        End If
    End Sub

    ''' <summary>
    ''' Searches the active tab's document from startindex and selects the first match. The Find box
    ''' text is used as a regex pattern, so characters such as . or * act as regex syntax; a pattern
    ''' that is not valid, such as "(", shows the error and returns False. Returns False with no message
    ''' when the Find box is blank or whitespace, or when startindex is past the end of the document.
    ''' </summary>
    Private Function findMatch(ByVal startindex As Integer, Optional ByVal displayMSG As Boolean = True) As Boolean

        Dim myregex As Regex
        If txtFind.Text.Trim <> String.Empty Then
            Try
                If chkWholeWord.Checked And chkMatchCase.Checked = False Then
                    ' Wraps the pattern in word boundaries on both sides, for example "cat" becomes
                    ' "\bcat\b".
                    myregex = New Regex(String.Format("{0}{1}{0}", "\b", txtFind.Text), RegexOptions.IgnoreCase)
                ElseIf chkWholeWord.Checked And chkMatchCase.Checked Then
                    myregex = New Regex(String.Format("{0}{1}{0}", "\b", txtFind.Text))
                ElseIf chkWholeWord.Checked = False And chkMatchCase.Checked = False Then
                    myregex = New Regex(txtFind.Text, RegexOptions.IgnoreCase)
                ElseIf chkWholeWord.Checked = False And chkMatchCase.Checked Then
                    myregex = New Regex(txtFind.Text)
                End If
            Catch ex As ArgumentException
                MsgBox("Error! " & ex.Message, MsgBoxStyle.Critical)
                Return False
            End Try

            ' The document is the first control on the selected tab. Every Match call below uses
            ' the same text and start, so each one gives the same match. A start past the end, left
            ' from a longer text, is a miss.
            If startindex <= CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text.Length AndAlso myregex.Match(CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text, startindex).Success Then
                CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectionStart = myregex.Match(CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text, startindex).Index
                CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectionLength = myregex.Match(CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text, startindex).Length
                lastMatch.startIndex = myregex.Match(CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text, startindex).Index
                lastMatch.length = myregex.Match(CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Text, startindex).Length
                ' The next search begins just past this match. For example, a match at 5 of length
                ' 3 sets startAt to 8.
                startAt = lastMatch.startIndex + lastMatch.length
                CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).ScrollToCaret()
                CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).Focus()
                Return True

            Else
                If displayMSG Then
                    MsgBox("Text not found.", MsgBoxStyle.Information)
                End If
                ' A miss resets to 0, so the following Find Next searches from the start again.
                startAt = 0
                Return False
            End If
        End If

    End Function

    Private Sub MetroTileItem2_Click(sender As System.Object, e As System.EventArgs) Handles MetroTileItem2.Click
        ' Find always restarts from the beginning and re-enables Find Next.
        findMatch(0)
        MetroTileItem3.Enabled = True

    End Sub

    Private Sub MetroTileItem3_Click(sender As System.Object, e As System.EventArgs) Handles MetroTileItem3.Click
        ' Find Next stays enabled only while matches keep being found.
        MetroTileItem3.Enabled = findMatch(startAt)
    End Sub

    Private Sub MetroTileItem4_Click(sender As System.Object, e As System.EventArgs) Handles MetroTileItem4.Click
        If CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectedText <> "" Then
            CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectedText = txtReplaceWith.Text
        ElseIf lastMatch.startIndex >= 0 Then
            ' With no selection, this reselects the span of the last match, unless that match was
            ' already replaced. lastMatch starts as 0 and 0, so before any find this inserts at
            ' position 0.
            CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectionStart = lastMatch.startIndex
            CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectionLength = lastMatch.length
            CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectedText = txtReplaceWith.Text
        End If
        ' The last match is used up: a second Replace must not overwrite what now stands there.
        lastMatch.startIndex = -1
    End Sub

    Private Sub MetroTileItem1_Click(sender As System.Object, e As System.EventArgs) Handles MetroTileItem1.Click
        Dim num As Integer = 0
        ' Replace All scans from the start without messages per miss and reports the count once at
        ' the end.
        startAt = 0
        While findMatch(startAt, False)
            CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl).SelectedText = txtReplaceWith.Text
            ' Resumes after the inserted text, not the original match, so the replacement is never
            ' searched again. For example, a match at 10 replaced by "abc" resumes at 13. After an
            ' empty match it resumes one character further, so the same place is not matched again.
            startAt = lastMatch.startIndex + txtReplaceWith.Text.Length + If(lastMatch.length = 0, 1, 0)
            num = num + 1
        End While
        If num > 0 Then
            MsgBox(num & " replacements were made.", MsgBoxStyle.Information)
        Else
            MsgBox("Text not found.", MsgBoxStyle.Information)
        End If
        ' Leaves the next Find Next starting at the beginning, with no match left for Replace.
        startAt = 0
        lastMatch.startIndex = -1
    End Sub

End Class
