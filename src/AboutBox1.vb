''' <summary>
''' Applies a colour theme to the about box when it loads, and wires two tiles that open Legal or
''' close the box. The Load handler reads the saved Theme setting and walks a nested If/Else chain
''' of exact string comparisons. The first matching branch sets StyleManager1's base style and tint.
''' For the two Metro themes, it also sets the Metro colour parameters.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each branch sets ManagerStyle and then ManagerColorTint, so the tint is layered on the
        ' chosen base style. This is how Black, Red, Banana, Green and Orange all share
        ' Office2010Black yet look different.
        If My.Settings.Theme = "Black" Then
            ' Any exception raised while restyling is caught and ignored, so the form still loads
            ' with whatever styling was applied before the failure.
            Try
                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                StyleManager1.ManagerColorTint = System.Drawing.Color.Black
            Catch ex As Exception

            End Try
        Else
            If My.Settings.Theme = "MetroBlue" Then
                Try
                    StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
                    StyleManager1.ManagerColorTint = System.Drawing.Color.White
                    ' Builds the Metro colours from White and RGB (38, 73, 207), whose blue
                    ' component is the largest. The plain Metro branch further down swaps the red
                    ' and blue values.
                    StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(38, 73, 207))
                Catch ex As Exception

                End Try
            Else
                If My.Settings.Theme = "Silver" Then
                    Try
                        StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
                        StyleManager1.ManagerColorTint = System.Drawing.Color.Black
                    Catch ex As Exception

                    End Try
                Else
                    If My.Settings.Theme = "Blue" Then
                        Try
                            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
                            ' Blue and WindowsXP end with identical settings: the Office2010Blue
                            ' style with a LightSkyBlue tint.
                            StyleManager1.ManagerColorTint = System.Drawing.Color.LightSkyBlue
                        Catch ex As Exception

                        End Try
                    Else
                        If My.Settings.Theme = "Windows7Blue" Then
                            Try
                                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Windows7Blue
                                StyleManager1.ManagerColorTint = System.Drawing.Color.Black
                            Catch ex As Exception

                            End Try
                        Else
                            If My.Settings.Theme = "VS2010" Then
                                Try
                                    StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.VisualStudio2010Blue
                                    StyleManager1.ManagerColorTint = System.Drawing.Color.Black
                                Catch ex As Exception

                                End Try
                            Else
                                '' Modern UI Colors Setup
                                If My.Settings.Theme = "Metro" Then
                                    Try
                                        StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
                                        StyleManager1.ManagerColorTint = System.Drawing.Color.White
                                        ' RGB (207, 73, 38) is the MetroBlue value with red and
                                        ' blue swapped, giving a red-dominant colour over the same
                                        ' white setting.
                                        StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(207, 73, 38))
                                    Catch ex As Exception

                                    End Try
                                Else
                                    If My.Settings.Theme = "Red" Then
                                        Try
                                            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                                            StyleManager1.ManagerColorTint = System.Drawing.Color.Red
                                        Catch ex As Exception

                                        End Try
                                    Else
                                        If My.Settings.Theme = "Banana" Then
                                            ' From this branch onward the assignments sit outside
                                            ' any Try/Catch. An exception raised while applying
                                            ' Banana, WindowsXP, Green or Orange therefore
                                            ' propagates out of the Load handler instead of being
                                            ' ignored.
                                            StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                                            StyleManager1.ManagerColorTint = System.Drawing.Color.Yellow
                                        Else
                                            If My.Settings.Theme = "WindowsXP" Then
                                                StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
                                                StyleManager1.ManagerColorTint = System.Drawing.Color.LightSkyBlue
                                            Else
                                                If My.Settings.Theme = "Green" Then
                                                    StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                                                    StyleManager1.ManagerColorTint = System.Drawing.Color.Green
                                                Else
                                                    If My.Settings.Theme = "Orange" Then
                                                        ' Orange maps to the OrangeRed tint. If Theme
                                                        ' matches none of the names tested in the chain, no
                                                        ' branch runs and StyleManager1 keeps the settings
                                                        ' it already had.
                                                        StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Black
                                                        StyleManager1.ManagerColorTint = System.Drawing.Color.OrangeRed
                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If
    End Sub

    Private Sub MetroTileItem1_Click(sender As Object, e As EventArgs) Handles MetroTileItem1.Click
        ' Opens Legal with Show, so the about box stays open alongside it.
        Legal.Show()
    End Sub

    Private Sub MetroTileItem2_Click(sender As Object, e As EventArgs) Handles MetroTileItem2.Click
        ' Closes the about box itself; this is the only tile-driven way out of the form.
        Me.Close()
    End Sub
End Class
