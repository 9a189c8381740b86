' Runs a one-time setup pass when the form loads, then offers buttons that open Windows settings
' dialogs for a technician to check. On load it renames a pending command file in C:\HDService\Bin
' to .CMD, runs it hidden and waits for it to finish, then does the same with a pending registry
' file through reg import, deleting each file after use. Only after both steps return does
' EnableButtons unlock the settings groups. Each settings button turns off TopMost, opens its
' dialog and disables its own group until Re-enable calls EnableButtons again.
Imports System.IO
Imports System.Threading
Public Class RoboTooFRM

    Private Sub RoboTooFRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Tag holds the version label that is added to the border label here and to the About box
        ' title.
        Me.Tag = "v20.03.03"
        labBorder.Text = labBorder.Text & Tag
        Me.Show()
        Dim I As Integer
        ' The repeated Refresh and the DoEvents let the form paint before the blocking work below,
        ' which waits on child processes on the UI thread.
        For I = 1 To 99
            Me.Refresh()
        Next

        Application.DoEvents()

        ' Commands run before the registry merge, and the buttons stay disabled until both calls
        ' return.
        ExecuteHDstand2RBT()
        MergeHDstand2REG()

        EnableButtons()

        ' These marker files are removed whether or not they exist, because On Error Resume Next
        ' skips the error for a missing file.
        Kill("C:\HDService\Bin\RoboDone.CMD")
        Kill("C:\HDService\Bin\RoboRun.CMD")

    End Sub

    Private Sub ExecuteHDstand2RBT()
        On Error Resume Next
        LAB_Heading.Text = "W A I T . . . Ixrolor RoboTechToo is executing commands specificed in HDstandCMD2..."
        Me.Refresh()
        Application.DoEvents()
        Thread.Sleep(1500)
        ' The .RBT file is the trigger, and without it this step only shows the message and
        ' pauses. The old .CMD is deleted first because File.Move fails when the target already
        ' exists.
        If File.Exists("C:\HDService\Bin\HDstandCMD2.RBT") Then
            File.Delete("C:\HDService\Bin\ROBOstandCMD.CMD")
            File.Move("C:\HDService\Bin\HDstandCMD2.RBT", "C:\HDService\Bin\ROBOstandCMD.CMD")
            ExeCMDWaitKill("C:\HDService\Bin\ROBOstandCMD.CMD")
        End If
    End Sub

    ''' <summary>
    ''' Starts the file through its shell association, hidden, blocks until it exits, then deletes
    ''' it. If Start fails, the error is skipped and the file is still deleted.
    ''' </summary>
    Private Sub ExeCMDWaitKill(ByVal file2exe As String)
        On Error Resume Next
        Dim objProcess As New Process()
        objProcess.StartInfo = New ProcessStartInfo(file2exe)
        objProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        objProcess.Start()
        objProcess.WaitForExit()
        Kill(file2exe)
    End Sub

    Private Sub MergeHDstand2REG()
        On Error Resume Next
        LAB_Heading.Text = "W A I T . . . Ixrolor RoboTechToo is merging HDstandREG2 into the registry..."
        Me.Refresh()
        Application.DoEvents()
        Thread.Sleep(1500)
        If File.Exists("C:\HDService\Bin\HDstandREG2.RBT") Then
            File.Delete("C:\HDService\Bin\ROBOstandREG.REG")
            File.Move("C:\HDService\Bin\HDstandREG2.RBT", "C:\HDService\Bin\ROBOstandREG.REG")
            Dim objProcess As New Process()
            ' The import runs through cmd /c, and its exit is awaited before the .REG file is
            ' removed.
            objProcess.StartInfo = New ProcessStartInfo("CMD.EXE", "/c reg import C:\HDService\Bin\ROBOstandREG.REG")
            objProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            objProcess.Start()
            objProcess.WaitForExit()
            Kill("C:\HDService\Bin\ROBOstandREG.REG")
        End If
    End Sub

    Private Sub EnableButtons()
        On Error Resume Next
        LAB_Heading.Text = "Before loading Ixrolor software, please ensure the following system settings are properly configured:"
        butReEnable.Enabled = True
        butClose.Enabled = True
        GB_Region.Enabled = True
        GB_Time.Enabled = True
        GB_Network.Enabled = True
        GB_Proxy.Enabled = True
        GB_TimeServer.Enabled = True
        GB_Hostname.Enabled = True
        Me.Refresh()
    End Sub

    Private Sub BUT_Region_Click(sender As Object, e As EventArgs) Handles BUT_Region.Click
        On Error Resume Next
        ' TopMost is turned off so the opened dialog is not held behind this form.
        TopMost = False
        Shell("control.exe /name Microsoft.Language", AppWinStyle.NormalFocus)
        GB_Region.Enabled = False
    End Sub

    Private Sub BUT_Time_Click(sender As Object, e As EventArgs) Handles BUT_Time.Click
        On Error Resume Next
        TopMost = False
        Shell("control.exe timedate.cpl", AppWinStyle.NormalFocus)
        GB_Time.Enabled = False
    End Sub

    Private Sub BUT_Network_Click(sender As Object, e As EventArgs) Handles BUT_Network.Click
        On Error Resume Next
        TopMost = False
        Shell("Control.exe netconnections", AppWinStyle.NormalFocus)
        GB_Network.Enabled = False
    End Sub

    Private Sub BUT_Proxy_Click(sender As Object, e As EventArgs) Handles BUT_Proxy.Click
        On Error Resume Next
        TopMost = False
        ' The ",,4" argument opens Internet Options at a tab index. After a one-second pause the
        ' window is found by its title and Alt+L is sent to it.
        Shell("control.exe inetcpl.cpl,,4", AppWinStyle.NormalFocus)
        Thread.Sleep(1000)
        AppActivate("Internet Properties")
        SendKeys.Send("%l")
        GB_Proxy.Enabled = False
    End Sub

    Private Sub BUT_TimeServer_Click(sender As Object, e As EventArgs) Handles BUT_TimeServer.Click
        On Error Resume Next
        TopMost = False
        Shell("control.exe timedate.cpl", AppWinStyle.NormalFocus)
        Thread.Sleep(1500)
        AppActivate("Date and Time")
        ' The key sequence is positional: five Tabs and two Rights move focus inside the window
        ' found by the "Date and Time" title, then Alt+C is sent, so it depends on that layout and
        ' title text.
        SendKeys.Send("{tab}{tab}{tab}{tab}{tab}{right}{right}%c")
        GB_TimeServer.Enabled = False
    End Sub

    Private Sub BUT_Hostname_Click(sender As Object, e As EventArgs) Handles BUT_Hostname.Click
        On Error Resume Next
        TopMost = False
        Shell("systempropertiescomputername.exe", AppWinStyle.NormalFocus)
        Thread.Sleep(1000)
        AppActivate("System Properties")
        SendKeys.Send("%c")
        GB_Hostname.Enabled = False
    End Sub

    ''' <summary>
    ''' Restores every group, including those that clicks have disabled.
    ''' </summary>
    Private Sub BUTReEnable_Click(sender As Object, e As EventArgs) Handles butReEnable.Click
        On Error Resume Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub butClose_Click(sender As Object, e As EventArgs) Handles butClose.Click
        End
    End Sub

    Private Sub butAbout_Click(sender As Object, e As EventArgs) Handles butAbout.Click
        On Error Resume Next
        MsgBox("Ixrolor RoboTechnicianToo is part of the Ixrolor OS Deployment suite of applications directly written for the benefit of the Ixrolor Field Service Force.", MsgBoxStyle.Information, "About Ixrolor RoboTechician Too " & Tag)
    End Sub

    Private Sub LAB_Heading_Click(sender As Object, e As EventArgs) Handles LAB_Heading.Click

    End Sub
End Class
