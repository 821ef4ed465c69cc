''' <summary>
''' Each button handler applies one fixed color as the background of the current selection, then
''' closes the form, so one click makes one change. Every handler takes the same route: from the
''' selected tab of MobiText.TabControl1, it takes the first child control and casts it to
''' RichTextBox. The handlers share no state and depend on no call order. Each one relies on
''' MobiText holding a selected tab whose first control is a RichTextBox.
''' </summary>
Public Class BackColor1


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' CType throws InvalidCastException if Controls(0) is not a RichTextBox. If no tab is
        ' selected, SelectedTab is Nothing and this line throws NullReferenceException. In either
        ' case Close is never reached and the form stays open. When no text is selected,
        ' RichTextBox applies SelectionBackColor at the insertion point, so it affects text typed
        ' there next.
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Red
        Me.Close()

    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.DarkRed
        ' Close is called only after the color is set, so a failed assignment leaves the form
        ' open.
        Me.Close()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Orange
        Me.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Yellow
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Green
        Me.Close()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.LightYellow
        Me.Close()

    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.LightGreen
        Me.Close()

    End Sub
    ''' <summary>
    ''' Each handler is wired to its button only through its Handles clause. Renaming or removing a
    ''' button breaks that wiring.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Blue
        Me.Close()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Cyan
        Me.Close()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Brown
        Me.Close()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Purple
        Me.Close()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Magenta
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Color.Transparent goes to SelectionBackColor unchanged, like every other entry here.
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Transparent
        Me.Close()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.Black
        Me.Close()

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.LightGray
        Me.Close()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Adding another color means adding a button and a handler that copies this pattern,
        ' including the Close call.
        CType(MobiText.TabControl1.SelectedTab.Controls(0), RichTextBox).SelectionBackColor = Color.DarkGray
        Me.Close()
    End Sub
End Class
