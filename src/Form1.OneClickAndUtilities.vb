Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Starts one of Windows' own programs (regsvr32, rundll32) found on the PATH. A failure to
    ''' start it is said in a message instead of ending the program.
    ''' </summary>
    Private Sub StartSystemProgram(ByVal fileName As String, ByVal arguments As String)
        Try
            Process.Start(New ProcessStartInfo(fileName, arguments) With {.UseShellExecute = False})
        Catch ex As Exception
            MsgBox(fileName & " could not be started: " & ex.Message, MsgBoxStyle.Critical, "Gartalin XP Tweak")
        End Try
    End Sub

    ''' <summary>
    ''' Starts a companion utility from beside this executable, as FormMeShown starts
    ''' MzRegistryBackup.exe, and names the file when it cannot be started.
    ''' </summary>
    Private Sub StartCompanion(ByVal fileName As String)
        Try
            Process.Start(Application.StartupPath & "\" & fileName)
        Catch ex As Exception
            MsgBox(fileName & " could not be started from " & Application.StartupPath & ": " & ex.Message, MsgBoxStyle.Exclamation, "Gartalin XP Tweak")
        End Try
    End Sub

    Private Sub KryptonButton4_DisableRegWizard() Handles KryptonButton4.Click
        StartSystemProgram("regsvr32.exe", "/u /s regwizc.dll")
    End Sub

    Private Sub KryptonButton5_DisableActivationWizard() Handles KryptonButton5.Click
        StartSystemProgram("regsvr32.exe", "/u /s licdll.dll")
    End Sub

    Private Sub KryptonButton6_DisableZipFolders() Handles KryptonButton6.Click
        StartSystemProgram("regsvr32.exe", "/u /s zipfldr.dll")
    End Sub

    Private Sub KryptonButton7_UninstallMessenger() Handles KryptonButton7.Click
        StartSystemProgram("rundll32.exe", "advpack.dll,LaunchINFSection %windir%\INF\msmsgs.inf,BLC.Remove")
    End Sub

    Private Sub KryptonButton8_OptimizeBootFiles() Handles KryptonButton8.Click
        BootOptimize.Show()
        BackgroundWorker1.RunWorkerAsync(Environment.GetEnvironmentVariable("SystemDrive"))
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' defrag's -b optimizes the boot files of the drive it is given.
        Using defrag As Process = Process.Start(New ProcessStartInfo("defrag.exe", e.Argument & " -b") With {.UseShellExecute = False})
            defrag.WaitForExit()
            e.Result = defrag.ExitCode
        End Using
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        BootOptimize.Close()
        If e.Error IsNot Nothing Then
            MsgBox("The boot files could not be optimized: " & e.Error.Message, MsgBoxStyle.Critical, "Optimize Boot Files")
        ElseIf CInt(e.Result) <> 0 Then
            MsgBox("defrag ended with exit code " & e.Result & "; the boot files were not optimized.", MsgBoxStyle.Exclamation, "Optimize Boot Files")
        Else
            MsgBox("The boot files were optimized.", MsgBoxStyle.Information, "Optimize Boot Files")
        End If
    End Sub

    Private Sub KryptonButton10_RebuildIconCache() Handles KryptonButton10.Click
        Dim iconCache As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "IconCache.db")
        If IO.File.Exists(iconCache) Then IO.File.Delete(iconCache)
        Dim size As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "Shell Icon Size", "32"))
        If size = "" Then size = "32"
        ' A changed icon size has the shell drop and rebuild its icons; the size is then put back.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "Shell Icon Size", CStr(CInt(size) - 1))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "Shell Icon Size", size)
    End Sub

    Private Sub a1_Click() Handles a1.Click
        StartCompanion(mzUtilities(0))
    End Sub

    Private Sub a2_Click() Handles a2.Click
        StartCompanion(mzUtilities(1))
    End Sub

    Private Sub a3_Click() Handles a3.Click
        StartCompanion(mzUtilities(2))
    End Sub

    Private Sub a4_Click() Handles a4.Click
        StartCompanion(mzUtilities(3))
    End Sub

    Private Sub a5_Click() Handles a5.Click
        StartCompanion(mzUtilities(4))
    End Sub

    Private Sub a6_Click() Handles a6.Click
        StartCompanion(mzUtilities(5))
    End Sub

    Private Sub a7_Click() Handles a7.Click
        StartCompanion(mzUtilities(6))
    End Sub

    Private Sub a8_Click() Handles a8.Click
        StartCompanion(mzUtilities(7))
    End Sub

    Private Sub a9_Click() Handles a9.Click
        StartCompanion(mzUtilities(8))
    End Sub

    Private Sub KryptonButton13_BackupCenter() Handles KryptonButton13.Click
        StartCompanion("MzRegistryBackup.exe")
    End Sub

    Private Sub KryptonButton12_AutomaticOptimization() Handles KryptonButton12.Click
        StartCompanion("MzAutoOptimizer.exe")
    End Sub

    Private Sub PictureBox2_Donate() Handles PictureBox2.Click
        ' The website that KryptonLinkLabel19 names.
        Try
            Process.Start("http://www.xptweaks.example/")
        Catch ex As Exception
            MsgBox("The website could not be opened: " & ex.Message, MsgBoxStyle.Exclamation, "Gartalin XP Tweak")
        End Try
    End Sub

End Class
