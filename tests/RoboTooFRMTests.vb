Imports System.Reflection
Imports System.Threading

' Every test runs in stubs/, where the stand-ins write host.log and the form's fixed paths are
' plain file names; one class, so xunit runs them one at a time.
Public Class RoboTooFRMTests

    Private Const Bin As String = "C:\HDService\Bin\"
    ''' <summary>
    ''' Climbs four levels from the test output directory to the stubs folder; GetFullPath makes it
    ''' absolute, so the same text is used for the working directory and the PATH check.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))

    ''' <summary>
    ''' xunit creates a new instance for each test, so this setup runs before every test.
    ''' </summary>
    Public Sub New()
        ' Relative names such as host.log, and the names built from Bin, now resolve inside stubs.
        Environment.CurrentDirectory = Stubs
        Dim pathVar = Environment.GetEnvironmentVariable("PATH")
        ' Putting stubs first lets its programs win over any with the same name; PATH is
        ' process-wide, so the StartsWith check stops each new instance from adding it again.
        If Not pathVar.StartsWith(Stubs & Path.PathSeparator) Then Environment.SetEnvironmentVariable("PATH", Stubs & Path.PathSeparator & pathVar)
        ' Each test then sees only the lines its own actions write; File.Delete does nothing when
        ' the file is missing.
        File.Delete("host.log")
    End Sub

    ' The form shown as the program shows it, so that its Load runs.
    Private Shared Function Shown() As RoboToo.RoboTooFRM
        Dim form As New RoboToo.RoboTooFRM()
        form.Show()
        Return form
    End Function

    ' host.log once it holds the expected line (Shell starts the stand-ins without waiting), or
    ' as it is after five seconds; without an expected line, as it is now.
    Private Shared Function HostLog(Optional expected As String = Nothing) As String()
        ' Fifty polls 100 ms apart give the five-second limit; with no expected line the first
        ' pass exits at once.
        For i = 1 To 50
            ' Contains compares whole lines of the array, so expected must match a logged line
            ' exactly.
            If expected Is Nothing OrElse (File.Exists("host.log") AndAlso File.ReadAllLines("host.log").Contains(expected)) Then Exit For
            Thread.Sleep(100)
        Next
        ' A missing log gives an empty array, which is what Assert.Empty expects when nothing ran.
        Return If(File.Exists("host.log"), File.ReadAllLines("host.log"), New String() {})
    End Function

    Private Shared Function Groups(form As RoboToo.RoboTooFRM) As GroupBox()
        ' Six groups in a fixed order, shared by the Load and re-enable tests.
        Return {form.GB_Region, form.GB_Time, form.GB_Network, form.GB_Proxy, form.GB_TimeServer, form.GB_Hostname}
    End Function

    <Fact>
    Public Sub Load_ShowsVersionAndHeading_EnablesButtons_AndRemovesDoneAndRunScripts()
        ' Empty files are enough, because only their removal by Load is checked.
        File.WriteAllText(Bin & "RoboDone.CMD", "")
        File.WriteAllText(Bin & "RoboRun.CMD", "")
        Using form = Shown()
            Assert.EndsWith("v20.03.03", form.labBorder.Text)
            Assert.Equal("Before loading Ixrolor software, please ensure the following system settings are properly configured:", form.LAB_Heading.Text)
            ' The group's name is the failure message, so a failure shows which group stayed
            ' disabled.
            Assert.All(Groups(form), Sub(g) Assert.True(g.Enabled, g.Name))
            Assert.True(form.butClose.Enabled)
            Assert.True(form.butReEnable.Enabled)
        End Using
        ' Checked after disposal, when Load has long finished.
        Assert.False(File.Exists(Bin & "RoboDone.CMD"))
        Assert.False(File.Exists(Bin & "RoboRun.CMD"))
        ' With nothing pending, nothing is merged.
        Assert.Empty(HostLog())
    End Sub

    <Fact>
    Public Sub Load_ConsumesPendingCommandScript()
        File.WriteAllText(Bin & "HDstandCMD2.RBT", "echo pending" & vbCrLf)
        Using Shown()
        End Using
        Assert.False(File.Exists(Bin & "HDstandCMD2.RBT"))
        Assert.False(File.Exists(Bin & "ROBOstandCMD.CMD"))
    End Sub

    <Fact>
    Public Sub Load_ImportsPendingRegFileThroughCmd()
        File.WriteAllText(Bin & "HDstandREG2.RBT", "REGEDIT4" & vbCrLf)
        Using Shown()
        End Using
        ' Assert.Single fails on zero lines as well as on more than one.
        Dim line = Assert.Single(HostLog())
        ' Only the prefix and suffix are fixed, so any path may stand between them.
        Assert.StartsWith("CMD.EXE /c reg import ", line)
        Assert.EndsWith("ROBOstandREG.REG", line)
        Assert.False(File.Exists(Bin & "HDstandREG2.RBT"))
        Assert.False(File.Exists(Bin & "ROBOstandREG.REG"))
    End Sub

    ''' <summary>
    ''' Each row gives a button, the group holding it and the exact command line it must log.
    ''' </summary>
    <Theory>
    <InlineData("BUT_Region", "GB_Region", "control.exe /name Microsoft.Language")>
    <InlineData("BUT_Time", "GB_Time", "control.exe timedate.cpl")>
    <InlineData("BUT_Network", "GB_Network", "Control.exe netconnections")>
    <InlineData("BUT_Proxy", "GB_Proxy", "control.exe inetcpl.cpl,,4")>
    <InlineData("BUT_TimeServer", "GB_TimeServer", "control.exe timedate.cpl")>
    <InlineData("BUT_Hostname", "GB_Hostname", "systempropertiescomputername.exe")>
    Public Sub SettingsButton_StartsItsProgram_AndDisablesItsGroup(button As String, group As String, expected As String)
        Using form = Shown()
            ' Find with True also searches nested controls; the first match is taken.
            CType(form.Controls.Find(button, True)(0), Button).PerformClick()
            ' Passing expected makes HostLog wait for that line; the array comparison then
            ' requires that it is the only line.
            Assert.Equal({expected}, HostLog(expected))
            Assert.False(form.Controls.Find(group, True)(0).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ReEnable_EnablesAllGroupsAgain()
        Using form = Shown()
            For Each g In Groups(form)
                g.Enabled = False
            Next
            form.butReEnable.PerformClick()
            Assert.All(Groups(form), Sub(g) Assert.True(g.Enabled, g.Name))
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsTitleWithVersionAndSuiteSentence()
        ' Filled by the timer handler; if no second form appears, both stay empty and the asserts
        ' fail.
        Dim title As String = Nothing, texts As New List(Of Object)
        ' If the box is modal, PerformClick returns only after it closes; a Forms timer ticks on
        ' the UI thread inside that box's message loop, so its handler can read the box and close
        ' it.
        Using form = Shown(), timer As New System.Windows.Forms.Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       ' Any open form other than the main one counts as the box;
                                       ' ToList copies the set before Close changes OpenForms.
                                       For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot form).ToList()
                                           title = box.Text
                                           ' Collects the values of the box's own private instance
                                           ' fields, so the sentence is found whichever field
                                           ' holds it.
                                           texts.AddRange(box.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Select(Function(fi) fi.GetValue(box)))
                                           timer.Stop()
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            form.butAbout.PerformClick()
        End Using
        Assert.Equal("About Ixrolor RoboTechician Too v20.03.03", title)
        Assert.Contains("Ixrolor RoboTechnicianToo is part of the Ixrolor OS Deployment suite of applications directly written for the benefit of the Ixrolor Field Service Force.", texts)
    End Sub

    <Fact>
    Public Sub Close_EndsTheProgram()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RoboToo.exe")
        ' Runs the built program beside the test assembly, with stubs as its working directory
        ' like the other tests.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .WorkingDirectory = Stubs})
            Try
                For i = 1 To 30
                    ' The anchored pattern matches only windows titled exactly Close.
                    Dim found = Process.Start(New ProcessStartInfo("xdotool", "search --name ^Close$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    ' No output gives Nothing, and that round clicks nothing.
                    Dim id = found.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
                    found.WaitForExit()
                    If id IsNot Nothing Then Process.Start("xdotool", "mousemove --window " & id & " 5 5 click 1").WaitForExit()
                    ' The one-second wait both paces up to 30 rounds and detects the exit.
                    If program.WaitForExit(1000) Then Exit For
                Next
                Assert.True(program.HasExited)
                ' A program that failed to start exits too, but not with 0.
                Assert.Equal(0, program.ExitCode)
            Finally
                ' Kills the program if it is still running, even when an assertion has failed.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

End Class
