' Stand-in for DevComponents DotNetBar: the calculator control that fills MobiText's Calculator
' window: a display, the ten digits, the decimal point, + - × ÷, = and clear.
Imports System.Globalization

Namespace DevComponents.Editors

    Public Class Calculator
        Inherits UserControl

        Private ReadOnly display As New TextBox With {.ReadOnly = True, .Text = "0", .TextAlign = HorizontalAlignment.Right,
                                                      .Location = New Point(4, 4), .Width = 182}
        Private total As Double
        Private pending As String
        ''' <summary>True when the next digit starts a new number instead of extending the display.</summary>
        Private startNew As Boolean = True

        Public Sub New()
            Controls.Add(display)
            Dim keys = {"7", "8", "9", "÷", "4", "5", "6", "×", "1", "2", "3", "-", "0", ".", "=", "+", "C"}
            For i = 0 To keys.Length - 1
                Dim key As New Button With {.Text = keys(i), .Size = New Size(44, 32),
                                            .Location = New Point(4 + (i Mod 4) * 46, 32 + (i \ 4) * 34)}
                AddHandler key.Click, AddressOf Key_Click
                Controls.Add(key)
            Next
        End Sub

        Private ReadOnly Property Entry As Double
            Get
                Return Double.Parse(display.Text, CultureInfo.InvariantCulture)
            End Get
        End Property

        Private Sub Key_Click(sender As Object, e As EventArgs)
            Dim key = DirectCast(sender, Button).Text
            Select Case key
                Case "C"
                    total = 0
                    pending = Nothing
                    display.Text = "0"
                    startNew = True
                Case "."
                    If startNew Then
                        display.Text = "0."
                        startNew = False
                    ElseIf Not display.Text.Contains(".") Then
                        display.Text &= "."
                    End If
                Case "+", "-", "×", "÷", "="
                    ' A pending operation is carried out first, so 2 + 3 × reads 5 and goes on from it;
                    ' after =, the shown result is where the next operation starts.
                    If pending Is Nothing Then
                        total = Entry
                    ElseIf Not startNew Then
                        total = Apply(total, pending, Entry)
                        display.Text = total.ToString(CultureInfo.InvariantCulture)
                    End If
                    pending = If(key = "=", Nothing, key)
                    startNew = True
                Case Else
                    display.Text = If(startNew OrElse display.Text = "0", key, display.Text & key)
                    startNew = False
            End Select
        End Sub

        Private Shared Function Apply(left As Double, operation As String, right As Double) As Double
            Select Case operation
                Case "+"
                    Return left + right
                Case "-"
                    Return left - right
                Case "×"
                    Return left * right
                Case Else
                    Return left / right
            End Select
        End Function
    End Class

End Namespace
