<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on a registry of its own (Mono keeps HKEY_LOCAL_MACHINE in
''' MONO_REGISTRY_PATH) and has stubs/rundll32.exe, which the test command puts on PATH, log its
''' calls to a file of its own.
''' </summary>
Public MustInherit Class JobTest
    ''' <summary>
    ''' Full key path, in the form Registry.SetValue and GetValue take; the tests that delete the
    ''' key name the same subkey relative to LocalMachine.
    ''' </summary>
    Protected Const RegPath As String = "HKEY_LOCAL_MACHINE\SOFTWARE\0000808data"
    ''' <summary>
    ''' Each run gets its own log name from a new Guid, and because the field is shared on the base
    ''' class, every test class reads and deletes the same file.
    ''' </summary>
    Protected Shared ReadOnly Log As String = Path.Combine(Path.GetTempPath(), "rundll32-" & Guid.NewGuid().ToString() & ".log")

    ''' <summary>
    ''' Runs once, before any test class is created, so both variables are set before a test builds
    ''' a form or clicks an item.
    ''' </summary>
    Shared Sub New()
        ' A fresh, empty directory, so the registry starts with no keys.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName)
        ' Child processes inherit the environment, so the stub started by Shell finds the log path
        ' here.
        Environment.SetEnvironmentVariable("RUNDLL32_LOG", Log)
    End Sub

    ' Shell returns before the stand-in writes, so wait for the lines.
    Protected Shared Function WaitForLines(ByVal count As Integer) As String()
        ' Starts empty so that a missing file counts as zero lines.
        Dim lines As String() = {}
        ' Polls up to 200 times, 50 ms apart (about 10 seconds), then returns whatever was read,
        ' possibly fewer than count lines, so the caller's assert fails and shows them.
        For tries As Integer = 1 To 200
            If File.Exists(Log) Then lines = File.ReadAllLines(Log)
            If lines.Length >= count Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return lines
    End Function
End Class

Public Class StartTests
    Inherits JobTest

    ''' <summary>
    ''' Subclassing the application class is what gives access to the protected OnCreateMainForm.
    ''' </summary>
    Private Class Start
        Inherits Windows_Control.My.MyApplication
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub UnregisteredStartsOnTheRegistrationWindow()
        ' False means no exception when the key is already absent, as it is in a fresh registry.
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\0000808data", False)
        Assert.IsType(Of Windows_Control.reg)(New Start().CreateMainForm())
    End Sub

    <Fact>
    Public Sub RegisteredStartsOnTheTrayIcon()
        Microsoft.Win32.Registry.SetValue(RegPath, "RegKey", "Yes")
        Dim main As Windows_Control.mainfrm = Assert.IsType(Of Windows_Control.mainfrm)(New Start().CreateMainForm())
        main.Visible = True
        Assert.Equal("MyCPL!", main.NotifyIcon1.Text)
        Assert.Equal("Welcome to MyCPL!", main.NotifyIcon1.BalloonTipTitle)
        main.NotifyIcon1.Visible = False
        main.Close()
    End Sub
End Class

Public Class RegTests
    Inherits JobTest

    <Fact>
    Public Sub WrongOrEmptyKeyStoresNo()
        ' RegKey is set to "Yes" before each try, so a "No" read afterwards can only have been
        ' written by the click.
        For Each wrongKey As String In {"12345", ""}
            Microsoft.Win32.Registry.SetValue(RegPath, "RegKey", "Yes")
            Dim window As Windows_Control.reg = Forms.reg
            window.Show()
            window.key.Text = wrongKey
            Dim shown As String = Nothing
            Dim openBefore As Form() = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToArray()
            ' The Forms timer ticks on the UI thread while the message box's modal loop runs; it
            ' must start before the click because PerformClick returns only once the box is
            ' closed. The handler treats any form missing from the snapshot as the box, records
            ' its caption and closes it.
            Dim closer As New Timer With {.Interval = 300}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In System.Windows.Forms.Application.OpenForms
                                            If Array.IndexOf(openBefore, box) < 0 Then
                                                shown = box.Text
                                                box.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            window.Button1.PerformClick()
            ' Stopped so it cannot close a form opened later.
            closer.Stop()
            Assert.Equal("ERROR!", shown)
            Assert.Equal("No", Microsoft.Win32.Registry.GetValue(RegPath, "RegKey", Nothing))
            window.Close()
        Next
    End Sub

    <Fact>
    Public Sub CancelClosesTheWindow()
        Dim window As Windows_Control.reg = Forms.reg
        window.Show()
        window.Button2.PerformClick()
        ' Closing a form opened with Show disposes it, so this shows Button2 closed the window.
        Assert.True(window.IsDisposed)
    End Sub
End Class

Public Class MenuTests
    Inherits JobTest

    ''' <summary>
    ''' xUnit creates an instance per test, so each test starts without a log; Delete does not throw
    ''' when the file is missing.
    ''' </summary>
    Public Sub New()
        File.Delete(Log)
    End Sub

    <Fact>
    Public Sub OpenControlPanelRunsNoApplet()
        Forms.mainfrm.OpenControlPanelToolStripMenuItem.PerformClick()
        Assert.Equal({"rundll32.exe shell32.dll,Control_RunDLL"}, WaitForLines(1))
    End Sub

    <Fact>
    Public Sub EachAppletItemRunsItsOwnCpl()
        Dim main As Windows_Control.mainfrm = Forms.mainfrm
        Dim notApplets As ToolStripItem() = {main.OpenControlPanelToolStripMenuItem, main.ShowToolStripMenuItem, main.SettingsToolStripMenuItem, main.ExitToolStripMenuItem}
        Dim cplByItem As New Dictionary(Of String, String)
        For Each item As ToolStripItem In main.cm.Items
            If Array.IndexOf(notApplets, item) < 0 Then
                item.PerformClick()
                ' Each applet click appends one line, so after n clicks there are n lines and the
                ' last is the newest.
                Dim lines As String() = WaitForLines(cplByItem.Count + 1)
                Assert.Equal(cplByItem.Count + 1, lines.Length)
                ' The group captures the file name, e.g. "main.cpl" from "...Control_RunDLL
                ' main.cpl,@0".
                Dim match = Text.RegularExpressions.Regex.Match(lines.Last(), "^rundll32\.exe shell32\.dll,Control_RunDLL (\S+\.cpl),@0$")
                Assert.True(match.Success, lines.Last())
                ' Add throws on a repeated item text.
                cplByItem.Add(item.Text, match.Groups(1).Value)
            End If
        Next
        ' 28 distinct file names means no two applet items share a .cpl.
        Assert.Equal(28, cplByItem.Values.Distinct().Count())
        Assert.Equal("mmsys.cpl", cplByItem("Sound Properties"))
        Assert.Equal("wuaucpl.cpl", cplByItem("Automatic Updates"))
    End Sub

    <Fact>
    Public Sub SidebarButtonsClickTheShownItems()
        Dim main As Windows_Control.mainfrm = Forms.mainfrm
        ' Hidden before the sidebar loads, because it builds buttons only from items available at
        ' load.
        main.FindfastToolStripMenuItem.Available = False
        main.ShowToolStripMenuItem.PerformClick()
        Dim bar As Windows_Control.sidebar = Forms.sidebar
        Assert.True(bar.Visible)
        Dim buttons = bar.FlowLayoutPanel1.Controls.Cast(Of Button)().ToList()
        Assert.Equal(main.cm.Items.Count - 1, buttons.Count)
        Assert.DoesNotContain(buttons, Function(b) b.Text = "Findfast")
        buttons.First(Function(b) b.Text = "Mouse Properties").PerformClick()
        Assert.Equal({"rundll32.exe shell32.dll,Control_RunDLL main.cpl,@0"}, WaitForLines(1))
        bar.Close()
        ' Restored because the shared main form is reused by later tests.
        main.FindfastToolStripMenuItem.Available = True
    End Sub

    <Fact>
    Public Sub SettingsTicksShowAndHideItems()
        Dim main As Windows_Control.mainfrm = Forms.mainfrm
        main.SettingsToolStripMenuItem.PerformClick()
        Dim window As Windows_Control.settings = Forms.settings
        Assert.True(window.Visible)
        Assert.Equal(main.cm.Items.Count, window.CheckedListBox1.Items.Count)
        Dim findfast As Integer = window.CheckedListBox1.Items.IndexOf("Findfast")
        ' SetItemChecked raises ItemCheck, whose handler sets the item's Available.
        window.CheckedListBox1.SetItemChecked(findfast, False)
        Assert.False(main.FindfastToolStripMenuItem.Available)
        window.CheckedListBox1.SetItemChecked(findfast, True)
        Assert.True(main.FindfastToolStripMenuItem.Available)
        window.Close()
    End Sub
End Class
