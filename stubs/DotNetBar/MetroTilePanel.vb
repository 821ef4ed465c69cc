' Stand-in for DevComponents DotNetBar: the panel that shows a window's items, each ItemContainer
' as a group headed by its TitleText, its SubItems in order, in rows that wrap at the panel's width.
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroTilePanel
        Inherits Panel

        Private Const Gap As Integer = 6
        ''' <summary>The controls of the items, in the order they flow; group titles are tagged with their ItemContainer.</summary>
        Private ReadOnly flow As New List(Of Control)
        Private ReadOnly tips As New ToolTip

        Public Event ItemClick As EventHandler

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property LayoutOrientation As eOrientation
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            AutoScroll = True
        End Sub

        ''' <summary>
        ''' The designers fill Items before the containers get their SubItems, so the item controls
        ''' are made only when the panel is first shown.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If flow.Count > 0 Then Return
            If Not BackgroundStyle.BackColor.IsEmpty Then BackColor = BackgroundStyle.BackColor
            For Each group As ItemContainer In Items
                flow.Add(New Label With {.Text = group.TitleText, .Tag = group, .AutoSize = True,
                                         .Font = New Font(Font.FontFamily, 14.0!), .BackColor = Color.Transparent})
                For Each item In group.SubItems
                    item.View = MakeView(item)
                    item.View.Enabled = item.Enabled
                    flow.Add(item.View)
                Next
            Next
            For Each view In flow
                If Not Controls.Contains(view) Then Controls.Add(view)
            Next
            PerformLayout()
        End Sub

        Private Function MakeView(item As BaseItem) As Control
            If TypeOf item Is ControlContainerItem Then Return DirectCast(item, ControlContainerItem).Control
            If TypeOf item Is LabelItem Then
                ' This stub strips anything in angle brackets from a LabelItem's Text and shows
                ' the rest as plain text, where DotNetBar renders its text-markup tags such as
                ' <b>.
                Dim label As New Label With {.Text = Regex.Replace(DirectCast(item, LabelItem).Text, "<[^>]+>", ""),
                                             .AutoSize = True, .BackColor = Color.Transparent}
                If item.Image IsNot Nothing Then
                    label.AutoSize = False
                    label.Size = New Size(Math.Max(label.PreferredWidth, item.Image.Width), label.PreferredHeight + item.Image.Height)
                    label.Image = item.Image
                    label.ImageAlign = ContentAlignment.TopCenter
                    label.TextAlign = ContentAlignment.BottomCenter
                End If
                Return label
            End If
            Dim tile = DirectCast(item, MetroTileItem)
            Dim button As New Button With {.Text = tile.TitleText, .Image = tile.Image, .Size = New Size(150, 70),
                                           .FlatStyle = FlatStyle.Flat, .ForeColor = Color.White,
                                           .ImageAlign = ContentAlignment.TopLeft, .TextAlign = ContentAlignment.BottomLeft}
            If tile.TitleTextFont IsNot Nothing Then button.Font = tile.TitleTextFont
            Dim named = Color.FromName(tile.TileColor.ToString())
            If Not tile.TileStyle.BackColor.IsEmpty Then
                button.BackColor = tile.TileStyle.BackColor
            ElseIf named.IsKnownColor Then
                button.BackColor = named
            Else
                button.BackColor = Color.SteelBlue
            End If
            If tile.Tooltip <> "" Then tips.SetToolTip(button, tile.Tooltip)
            AddHandler button.Click, Sub(sender, e)
                                         tile.RaiseClick()
                                         RaiseEvent ItemClick(tile, e)
                                     End Sub
            Return button
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim x = Gap, y = Gap, rowHeight = 0
            Dim afterTitle = False
            For Each view In flow
                ' A group's title stands on a row of its own.
                Dim isTitle = TypeOf view.Tag Is ItemContainer
                If x > Gap AndAlso (isTitle OrElse afterTitle OrElse x + view.Width > ClientSize.Width - Gap) Then
                    x = Gap
                    y += rowHeight + Gap
                    rowHeight = 0
                End If
                view.Location = New Point(x + AutoScrollPosition.X, y + AutoScrollPosition.Y)
                x += view.Width + Gap
                rowHeight = Math.Max(rowHeight, view.Height)
                afterTitle = isTitle
            Next
        End Sub
    End Class

End Namespace
