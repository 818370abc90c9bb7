Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.EventArgs
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ''' <summary>
    ''' Writes ClearPageFileAtShutdown as DWORD 1 when checked and 0 when unchecked. This is a
    ''' machine-wide value, so it needs write access to HKEY_LOCAL_MACHINE.
    ''' </summary>
    Private Sub kryptoncheckbox7_ClearPagefile() Handles kryptoncheckbox7.CheckedChanged
        ' Every method in this form writes only while chekakia is True. When it is False the
        ' control can change freely and nothing reaches the registry.
        If chekakia = True Then
            If kryptoncheckbox7.Checked = True Then
                ' The value is passed as the string "1", but because the kind is DWord, SetValue
                ' converts it to the number 1 before storing it. A string that is not a number
                ' would throw instead of being written.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "ClearPageFileAtShutdown", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "ClearPageFileAtShutdown", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the hung-application timeout from NumericUpDown1 for the current user.
    ''' </summary>
    Private Sub NumericUpDown1_HungAppTime() Handles NumericUpDown1.ValueChanged
        If chekakia = True Then
            ' A negative value skips the write without any message, so the registry keeps its
            ' previous value.
            If NumericUpDown1.Value >= 0 Then

                ' No kind is given and NumericUpDown.Value is a Decimal, so SetValue stores it as
                ' a string (REG_SZ). For example, 5000 is stored as the text "5000", unlike the
                ' DWord values elsewhere in this form.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "HungAppTimeout", NumericUpDown1.Value)
            End If
        End If
    End Sub
    Private Sub NumericUpDown2_KillAppTime() Handles NumericUpDown2.ValueChanged
        If chekakia = True Then
            ' Negative values are skipped the same way as in HungAppTime.
            If NumericUpDown2.Value >= 0 Then

                ' Stored as text like HungAppTimeout, since Value is a Decimal and no kind is
                ' passed.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "WaitToKillAppTimeout", NumericUpDown2.Value)
            End If
        End If
    End Sub
    Private Sub NumericUpDown3_KillServTime() Handles NumericUpDown3.ValueChanged
        If chekakia = True Then
            ' Negative values are skipped here too.
            If NumericUpDown3.Value >= 0 Then

                ' Also stored as text. This key is under HKEY_LOCAL_MACHINE, so the write needs
                ' write access to that hive. A denied write throws, and nothing here catches it.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control", "WaitToKillServiceTimeout", NumericUpDown3.Value)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked means auto-refresh on, which writes 0 to both values and unchecked writes 1. This is
    ''' the reverse of most check boxes here, where checked writes 1.
    ''' </summary>
    Private Sub KryptonCheckBox126_WinAutoRefresh() Handles KryptonCheckBox126.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox126.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Update", "UpdateMode", "0", RegistryValueKind.DWord)
                ' The two writes are separate calls. If this second one throws, UpdateMode has
                ' already changed and the pair is left out of step.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "NoNetCrawling", "0", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Update", "UpdateMode", "1", RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "NoNetCrawling", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Machine-wide value under Session Manager\Environment, written as DWORD 1 or 0. It needs
    ''' write access to HKEY_LOCAL_MACHINE.
    ''' </summary>
    Private Sub KryptonCheckBox127_ShowDetails() Handles KryptonCheckBox127.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox127.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment", "DEVMGR_SHOW_DETAILS", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment", "DEVMGR_SHOW_DETAILS", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same key and type as DEVMGR_SHOW_DETAILS. Checked writes 1 and unchecked writes 0.
    ''' </summary>
    Private Sub KryptonCheckBox128_ShowHidden() Handles KryptonCheckBox128.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox128.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment", "DEVMGR_SHOW_NONPRESENT_DEVICES", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Environment", "DEVMGR_SHOW_NONPRESENT_DEVICES", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub KryptonCheckBox129_DisDesktopClean() Handles KryptonCheckBox129.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox129.Checked = True Then

                ' SetValue creates the CleanupWiz key if it is missing, so the first write works
                ' on a profile that never had it.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Desktop\CleanupWiz", "NoRun", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Desktop\CleanupWiz", "NoRun", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The path spells "System" where the others use "SYSTEM". Registry paths are not
    ''' case-sensitive, so this is the same hive.
    ''' </summary>
    Private Sub KryptonCheckBox130_IEEE() Handles KryptonCheckBox130.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox130.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\Dmadmin\Parameters", "EnableDynamicConversionFor1394", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\Dmadmin\Parameters", "EnableDynamicConversionFor1394", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked writes 1 to FriendlyTree and unchecked writes 0.
    ''' </summary>
    Private Sub KryptonCheckBox132_AutoExplorerExpand() Handles KryptonCheckBox132.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox132.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "FriendlyTree", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "FriendlyTree", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked writes 1 to NoAutoRebootWithLoggedOnUsers, so Windows Update does not restart the
    ''' computer while a user is logged on, and unchecked writes 0.
    ''' </summary>
    Private Sub KryptonCheckBox133_StopWinUpdRestarts() Handles KryptonCheckBox133.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox133.Checked = True Then

                ' SetValue creates the Policies\Microsoft\Windows\WindowsUpdate\AU key if it does
                ' not yet exist, so this works on a machine that has no such policy key.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU", "NoAutoRebootWithLoggedOnUsers", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU", "NoAutoRebootWithLoggedOnUsers", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub KryptonCheckBox134_AutoCompleteMode() Handles KryptonCheckBox134.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox134.Checked = True Then

                ' No kind is given, so "yes" and "no" are stored as REG_SZ text. Passing DWord
                ' here would try to convert them to numbers and throw.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\AutoComplete", "Append Completion", "yes")
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\AutoComplete", "Append Completion", "no")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked writes 1 to PersistBrowsers and unchecked writes 0, under Explorer\Advanced.
    ''' </summary>
    Private Sub KryptonCheckBox135_RestoreFolder() Handles KryptonCheckBox135.CheckedChanged
        If chekakia = True Then
            If KryptonCheckBox135.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "PersistBrowsers", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "PersistBrowsers", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked writes 1 to SeparateProcess and unchecked writes 0, per user.
    ''' </summary>
    Private Sub kryptoncheckbox114_FolderSeperated() Handles kryptoncheckbox114.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox114.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "SeparateProcess", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "SeparateProcess", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' DesktopProcess sits directly under the Explorer key, not under Advanced like SeparateProcess
    ''' above.
    ''' </summary>
    Private Sub kryptoncheckbox116_DesktopSeperated() Handles kryptoncheckbox116.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox116.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer", "DesktopProcess", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer", "DesktopProcess", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox113_CheckedChanged() Handles kryptoncheckbox113.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox113.Checked = True Then

                ' Stored as REG_SZ text "Yes" or "No", capitalised, unlike the lower-case
                ' AutoComplete values. The key is named the same as the value and is created by
                ' SetValue if absent.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\BrowseNewProcess", "BrowseNewProcess", "Yes")
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\BrowseNewProcess", "BrowseNewProcess", "No")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked writes 1 to DisableThumbnailCache and unchecked writes 0.
    ''' </summary>
    Private Sub kryptoncheckbox115_DisableTumbnails() Handles kryptoncheckbox115.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox115.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "DisableThumbnailCache", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", "DisableThumbnailCache", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checked writes 0 to both WMI values and unchecked writes 1 to both.
    ''' </summary>
    Private Sub kryptoncheckbox117_WMILog() Handles kryptoncheckbox117.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox117.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "EnableEvents", "0", RegistryValueKind.DWord)
                ' Separate from the EnableEvents write above. If this one throws, the two values
                ' no longer match.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "Logging", "0", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "EnableEvents", "1", RegistryValueKind.DWord)
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WBEM\CIMOM", "Logging", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Service check boxes all follow one mapping: checked sets Start to 4 (disabled) and unchecked
    ''' sets it to 2 (automatic). Unchecking always writes 2, whatever start type the service had
    ''' before, so a service that was set to manual (3) comes back as automatic. Only the stored
    ''' start type changes; nothing here stops or starts the running service.
    ''' </summary>
    Private Sub kryptoncheckbox40_UPNP() Handles kryptoncheckbox40.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox40.Checked = True Then

                ' HKEY_LOCAL_MACHINE write; without write access to that hive it throws out of
                ' this method, as in every service method below.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\upnphost", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\upnphost", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox38_WireZero() Handles kryptoncheckbox38.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox38.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WZCSVC", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WZCSVC", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox43_Indexing() Handles kryptoncheckbox43.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox43.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\CiSvc", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\CiSvc", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox35_XpBurn() Handles kryptoncheckbox35.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox35.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\ImapiService", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\ImapiService", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox41_SystemRestore() Handles kryptoncheckbox41.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox41.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\srservice", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\srservice", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox37_Ups() Handles kryptoncheckbox37.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox37.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\UPS", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\UPS", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox47_Help() Handles kryptoncheckbox47.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox47.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\helpsvc", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\helpsvc", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox48_ErrorReport() Handles kryptoncheckbox48.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox48.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\ERSvc", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\ERSvc", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox91_SerialNumber() Handles kryptoncheckbox91.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox91.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WmdmPmSN", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WmdmPmSN", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox92_SecCenter() Handles kryptoncheckbox92.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox92.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\wscsvc", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\wscsvc", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox93_WMI() Handles kryptoncheckbox93.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox93.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WmiApSrv", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WmiApSrv", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox86_Alerter() Handles kryptoncheckbox86.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox86.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Alerter", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Alerter", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox44_Firewall() Handles kryptoncheckbox44.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox44.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\SharedAccess", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\SharedAccess", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox32_Time() Handles kryptoncheckbox32.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox32.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\W32Time", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\W32Time", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox36_Update() Handles kryptoncheckbox36.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox36.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\wuauserv", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\wuauserv", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox34_RemoteAss() Handles kryptoncheckbox34.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox34.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RemoteAccess", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RemoteAccess", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox39_Qos() Handles kryptoncheckbox39.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox39.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RSVP", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RSVP", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox33_Messenger() Handles kryptoncheckbox33.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox33.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Messenger", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\Messenger", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox42_RemoteReg() Handles kryptoncheckbox42.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox42.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RemoteRegistry", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\RemoteRegistry", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox87_Server() Handles kryptoncheckbox87.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox87.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\lanmanserver", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\lanmanserver", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox88_Workstasion() Handles kryptoncheckbox88.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox88.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\lanmanworkstation", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\lanmanworkstation", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox90_NetMeeting() Handles kryptoncheckbox90.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox90.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\mnmsrvc", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\mnmsrvc", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    Private Sub kryptoncheckbox89_Backround() Handles kryptoncheckbox89.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox89.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\BITS", "Start", "4", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\BITS", "Start", "2", RegistryValueKind.DWord)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Label54 always shows the slider value. Only the registry write depends on chekakia.
    ''' </summary>
    Private Sub TrackBar1_StartMenu() Handles TrackBar1.Scroll
        Label54.Text = TrackBar1.Value
        If chekakia = True Then
            ' TrackBar.Value is an Integer, so SetValue stores a DWord here, unlike the Decimal
            ' timeouts above, which end up as strings.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MenuShowDelay", TrackBar1.Value)
        End If
    End Sub

    ''' <summary>
    ''' Checked writes 1 to NoSimpleStartMenu under the per-user Policies\Explorer key. SetValue
    ''' creates that key if absent.
    ''' </summary>
    Private Sub kryptoncheckbox94_ClasicMenu() Handles kryptoncheckbox94.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox94.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSimpleStartMenu", "1", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoSimpleStartMenu", "0", RegistryValueKind.DWord)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checked writes 0 to NoUserNameInStartMenu, so a ticked box means the name is shown.
    ''' Unchecked writes 1.
    ''' </summary>
    Private Sub kryptoncheckbox96_UserName() Handles kryptoncheckbox96.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox96.Checked = True Then

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoUserNameInStartMenu", "0", RegistryValueKind.DWord)
            Else

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", "NoUserNameInStartMenu", "1", RegistryValueKind.DWord)
            End If
        End If
    End Sub
End Class
