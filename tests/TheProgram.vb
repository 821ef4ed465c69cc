Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports MobiText
Imports MobiText.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs MobiText once, as its own Main does (My.Application.Run), on one thread that every test
''' drives, and answers its modal windows as a user would.
''' </summary>
Friend Module TheProgram
    ''' <summary>Programs that the tests put first on PATH write the arguments they get here.</summary>
    Public ReadOnly FakeBin As String = Path.Combine(Path.GetTempPath(), "mobitext-tests-bin")
    Private mainWindow As Form
    ''' <summary>The windows that were open when the start was over.</summary>
    Public StartWindows As String()
    ''' <summary>What the last message box that Answer closed said.</summary>
    Public LastMessage As String

    Private Sub Start()
        If mainWindow IsNot Nothing Then Return
        Directory.CreateDirectory(FakeBin)
        Environment.SetEnvironmentVariable("PATH", FakeBin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim ui As New Thread(Sub() Call New MyApplication().Run(New String() {}))
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Dim deadline = DateTime.Now.AddSeconds(60)
        ' The start is over when the splash screen has gone and the main window shows.
        While mainWindow Is Nothing AndAlso DateTime.Now < deadline
            Thread.Sleep(100)
            If Application.OpenForms.OfType(Of SplashScreen1)().Any() Then Continue While
            mainWindow = Application.OpenForms.OfType(Of Global.MobiText.MobiText)().FirstOrDefault(Function(f) f.Visible)
        End While
        mainWindow.Invoke(Sub() StartWindows = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name).ToArray())
    End Sub

    ''' <summary>Runs a step on the program's thread, where My.Forms holds its windows.</summary>
    Public Sub OnUI(action As Action)
        Start()
        Dim running = mainWindow.BeginInvoke(action)
        If Not running.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("the program did not answer")
        mainWindow.EndInvoke(running)
    End Sub

    ''' <summary>Shows a window, so that its tiles are made, and hands it back.</summary>
    Public Function Shown(Of T As Form)(window As T) As T
        window.Show()
        Return window
    End Function

    ''' <summary>The main window with one empty tab, "Page 1", selected, and the start screen shown.</summary>
    Public Sub OneEmptyTab()
        Dim tabs = Forms.MobiText.TabControl1.TabPages
        While tabs.Count > 1
            tabs.RemoveAt(1)
        End While
        Forms.MobiText.TabControl1.SelectedIndex = 0
        Editor().Clear()
        Shown(Forms.startscreen)
    End Sub

    ''' <summary>The selected tab's editor.</summary>
    Public Function Editor() As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Return CType(Forms.MobiText.TabControl1.SelectedTab.Controls(0), RichTextBoxPrintCtrl.RichTextBoxPrintCtrl)
    End Function

    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>Clicks the control of a window whose text is given, as a user would.</summary>
    Public Sub Click(window As Control, text As String)
        Dim target = Find(window, Function(c) TypeOf c Is Button AndAlso c.Text = text)
        Assert.True(target IsNot Nothing, "no """ & text & """ in " & window.Text)
        DirectCast(target, Button).PerformClick()
    End Sub

    Public Function Find(parent As Control, match As Func(Of Control, Boolean)) As Control
        For Each child As Control In parent.Controls
            If match(child) Then Return child
            Dim inner = Find(child, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>When the next modal window matching comes up, does what a user would there.</summary>
    Public Sub WhenShown(match As Func(Of Form, Boolean), act As Action(Of Form))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                                   If window Is Nothing Then Return
                                   timer.Dispose()
                                   act(window)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Closes the next message box with the button named, keeping what it said.</summary>
    Public Sub Answer(button As String)
        LastMessage = Nothing
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso Find(f, Function(c) c.Text = button) IsNot Nothing,
                  Sub(box)
                      LastMessage = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                      Click(box, button)
                  End Sub)
    End Sub

    ''' <summary>Puts a program on PATH that writes the arguments it gets to FakeBin/name.args.</summary>
    Public Sub FakeProgram(name As String)
        Dim script = Path.Combine(FakeBin, name)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & script & ".args""" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        File.Delete(script & ".args")
    End Sub

    ''' <summary>What a fake program was given, once it has run.</summary>
    Public Function ArgumentsOf(name As String) As String
        Dim args = Path.Combine(FakeBin, name & ".args")
        For i = 1 To 100
            If File.Exists(args) AndAlso New FileInfo(args).Length > 0 Then Return File.ReadAllText(args).Trim()
            Thread.Sleep(100)
        Next
        Return Nothing
    End Function
End Module
