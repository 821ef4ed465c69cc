Imports MobiText
Imports MobiText.My

Public Class StartTests
    <Fact>
    Public Sub MainWindowStartsWithPageOneAndTheStartScreenOverIt()
        OnUI(Sub()
                 ' The main window comes up first and its Load shows the start screen, because the
                 ' saved StartMenu is not "NoMenu".
                 Assert.Equal({"MobiText", "startscreen"}, StartWindows)
                 Assert.Equal("Page 1", Forms.MobiText.TabControl1.TabPages(0).Text)
                 ' The first control of Page 1 must be the printable editor, because
                 ' SelectedEditor in MobiText casts each tab's first control to that type.
                 Assert.IsType(Of RichTextBoxPrintCtrl.RichTextBoxPrintCtrl)(Forms.MobiText.TabControl1.TabPages(0).Controls(0))
                 ' The start screen shows the bare version number, while the splash screen puts
                 ' "Version " in front of it.
                 Assert.Equal("1.2.2.14", Shown(Forms.startscreen).Label2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SplashScreenShowsTheVersion()
        OnUI(Sub()
                 Using splash = Shown(New SplashScreen1())
                     ' SplashScreen1_Load formats My.Application.Info.Version into "Version {0}".
                     Assert.Equal("Version 1.2.2.14", splash.Version.Text)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub NoStartScreenWhenStartMenuIsNoMenu()
        OnUI(Sub()
                 ' Only "NoMenu" skips the start screen; any other value, such as "Menu", lets the
                 ' new window's Load show it.
                 For Each choice In {"NoMenu", "Menu"}
                     ' Because the start screen is closed first, a visible one can only come from
                     ' the new window's Load.
                     Forms.startscreen.Close()
                     MySettings.Default.StartMenu = choice
                     ' Global. picks the MobiText class inside the MobiText namespace; Using
                     ' disposes this extra main window after the check.
                     Using window = Shown(New Global.MobiText.MobiText())
                         Assert.Equal(choice = "Menu", Application.OpenForms.OfType(Of startscreen)().Any(Function(f) f.Visible))
                     End Using
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub StartScreenCheckboxIsSavedOnClosingAndRestoredOnLoading()
        OnUI(Sub()
                 For Each checked In {True, False}
                     ' A checked box means the start screen is not wanted, and it should be
                     ' written as "NoMenu" when the screen closes.
                     Shown(Forms.startscreen).CheckBoxX1.Checked = checked
                     Forms.startscreen.Close()
                     ' Reload drops values that were not saved, so the next assertion holds only
                     ' if closing the screen saved the setting.
                     MySettings.Default.Reload()
                     Assert.Equal(If(checked, "NoMenu", "Menu"), MySettings.Default.StartMenu)
                     ' Showing the screen again must set the checkbox from the saved value.
                     Assert.Equal(checked, Shown(Forms.startscreen).CheckBoxX1.Checked)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsKeepAChangedStartMenuAcrossSaveAndReload()
        OnUI(Sub()
                 ' The saved "NoMenu" must come back after Reload, even though "Menu" was set in
                 ' between without saving.
                 MySettings.Default.StartMenu = "NoMenu"
                 MySettings.Default.Save()
                 MySettings.Default.StartMenu = "Menu"
                 MySettings.Default.Reload()
                 Assert.Equal("NoMenu", MySettings.Default.StartMenu)
                 ' Saving "Menu" again turns the start screen back on for the other tests.
                 MySettings.Default.StartMenu = "Menu"
                 MySettings.Default.Save()
             End Sub)
    End Sub

    <Fact>
    Public Sub EachWindowAppliesTheSavedTheme()
        OnUI(Sub()
                 Try
                     For Each theme In {"Black", "NoSuchTheme"}
                         ' Each window is expected to read the Theme setting when shown: "Black"
                         ' gives Office2010Black with a black tint, and an unknown name falls back
                         ' to Metro with a base colour of (207, 73, 38).
                         MySettings.Default.Theme = theme
                         Dim check = Sub(window As Form, manager As DevComponents.DotNetBar.StyleManager)
                                         If theme = "Black" Then
                                             Assert.Equal(DevComponents.DotNetBar.eStyle.Office2010Black, manager.ManagerStyle)
                                             Assert.Equal(Color.Black, manager.ManagerColorTint)
                                         Else
                                             Assert.Equal(DevComponents.DotNetBar.eStyle.Metro, manager.ManagerStyle)
                                             Assert.Equal(Color.FromArgb(207, 73, 38), manager.MetroColorParameters.BaseColor)
                                         End If
                                         ' Disposing each window inside check means every theme
                                         ' pass builds fresh windows.
                                         window.Dispose()
                                     End Sub
                         Dim start = Shown(New startscreen())
                         check(start, start.StyleManager1)
                         Dim open = Shown(New StartOpen())
                         check(open, open.StyleManager1)
                         Dim find = Shown(New frForm())
                         check(find, find.StyleManager1)
                         Dim about = Shown(New AboutBox1())
                         check(about, about.StyleManager1)
                     Next
                 Finally
                     ' The Finally puts back "Metro" even when an assertion fails, so later
                     ' windows do not keep a test theme.
                     MySettings.Default.Theme = "Metro"
                 End Try
             End Sub)
    End Sub
End Class
