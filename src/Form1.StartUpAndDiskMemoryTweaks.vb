' Writes Windows registry values for disk, file-system and memory settings straight from the
' form's check boxes, combo boxes and text boxes. On first show it also offers a registry backup
' and loads icons for the utility buttons. Each handler first syncs the controls that depend on
' it, for example by enabling boxes or ticking the check box a combo choice belongs to. It writes
' or removes its value only once chekakia has been set at the end of the Shown handler. A combo
' choice that ticks its check box runs that check box's handler too, so one click can write the
' same value two or more times, and the last write wins.
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Holds the NTFS MFT choice from ComboBox6 as the text "1" to "4", and is written as a DWord
    ''' by both MFT handlers.
    ''' </summary>
    Dim mft As String
    ''' <summary>
    ''' Number loaded into TextBox1 whenever kryptoncheckbox10 becomes checked.
    ''' </summary>
    Dim iopagelimit As Integer
    ''' <summary>
    ''' Text loaded into TextBox2 whenever kryptoncheckbox17 becomes checked.
    ''' </summary>
    Dim secl2 As String
    ''' <summary>
    ''' False until FormMeShown ends, and every handler below checks it before touching the
    ''' registry, so control changes made while loading only update the form.
    ''' </summary>
    Dim chekakia As Boolean
    ' The companion utilities that a1 to a9 start, beside this executable, in button order.
    Dim mzUtilities() As String = {"MzGameBooster.exe", "MzCpuOptimizer.exe", "MzRamOptimizer.exe", "MzPcCleaner.exe", "MzRegistryDefrag.exe", "MzServicesManager.exe", "MzStartupManager.exe", "MzShutdownScheduler.exe", "MzPowerManager.exe"}
    ''' <summary>
    ''' The FormValue flag, read as "0" when missing, limits the backup prompt to the first run. Any
    ''' failure while reading or converting it, or while starting the backup tool, is swallowed by
    ''' the empty Catch.
    ''' </summary>
    Private Sub FormMeShown() Handles MyBase.Shown
        Try
            Dim formValue As Integer = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\EldaTo", "FormValue", "0"))
            If formValue = 0 Then
                Dim result As MsgBoxResult = MsgBox("This is the first time you are running Gartalin XP Tweak. It is recommended to take a backup of your registry, before applying any tweaks to your computer. Do you like to take a backup now?", MsgBoxStyle.OkCancel, "Gartalin Registry Backup")
                If result = MsgBoxResult.Ok Then
                    Process.Start(Application.StartupPath & "\MzRegistryBackup.exe")
                End If
            End If

        Catch
        End Try
        ' Kept outside the Try, so the first run counts as done even when the read or the launch
        ' failed.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\EldaTo", "FormValue", "1")

        Call Load_Mz_Utilities_Icons()
        ' Start-up is done: from now on the handlers write what the user changes.
        chekakia = True

    End Sub

    ''' <summary>
    ''' Gives buttons a1 to a9 the icon of the utility at the same index in mzUtilities, stored in
    ''' ImageList2 with the file name as key. Both arrays must keep the same length and order, or an
    ''' icon lands on the wrong button or on none.
    ''' </summary>
    Private Sub Load_Mz_Utilities_Icons()
        Dim buttons() As ComponentFactory.Krypton.Toolkit.KryptonButton = {a1, a2, a3, a4, a5, a6, a7, a8, a9}
        For i As Integer = 0 To mzUtilities.Length - 1
            ' A utility that is not beside the executable keeps its button without an icon.
            Try
                ' If the icon cannot be extracted or added, the exception skips the button
                ' assignment on the next line.
                ImageList2.Images.Add(mzUtilities(i), Icon.ExtractAssociatedIcon(Application.StartupPath & "\" & mzUtilities(i)))
                buttons(i).Values.Image = ImageList2.Images(mzUtilities(i))
            Catch
            End Try
        Next
    End Sub
    ''' <summary>
    ''' kryptoncheckbox10_IoPage, ComboBox2_IoOptions and TextBox1_IoText write IOPageLockLimit by
    ''' the same rule: 0 when unchecked or when the box is empty, otherwise the box text. Typed
    ''' text that is no whole number, or too large for one, writes nothing.
    ''' </summary>
    Private Sub kryptoncheckbox10_IoPage() Handles kryptoncheckbox10.CheckedChanged
        ' Runs during start-up as well. Setting TextBox1.Text from iopagelimit raises
        ' TextBox1_IoText, which writes that number before this handler writes the box text again.
        If kryptoncheckbox10.Checked = True Then
            ComboBox2.Enabled = True
            TextBox1.Enabled = True
            TextBox1.Text = CStr(iopagelimit)
        Else
            ComboBox2.Enabled = False
            TextBox1.Enabled = False
        End If
        If chekakia = True Then
            If kryptoncheckbox10.Checked = True Then
                If TextBox1.Text = "" Then

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
                Else

                    ' The DWord kind makes SetValue convert the string to a 32-bit number, so here
                    ' the box text has to be a whole number in that range.
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", TextBox1.Text, RegistryValueKind.DWord)
                End If
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Example: choosing index 2 while the check box is clear sets Checked, and its handler writes
    ''' iopagelimit. Setting the text to "65536" then raises TextBox1_IoText, which writes 65536,
    ''' and the block below writes 65536 once more, so the final value is 65536.
    ''' </summary>
    Private Sub ComboBox2_IoOptions() Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            kryptoncheckbox10.Checked = True
            TextBox1.Text = "4096"
        ElseIf ComboBox2.SelectedIndex = 1 Then
            kryptoncheckbox10.Checked = True
            TextBox1.Text = "16384"
        ElseIf ComboBox2.SelectedIndex = 2 Then
            kryptoncheckbox10.Checked = True
            TextBox1.Text = "65536"
        ElseIf ComboBox2.SelectedIndex = 3 Then
            kryptoncheckbox10.Checked = True
            TextBox1.Text = "262144"
        ElseIf ComboBox2.SelectedIndex = 4 Then
            kryptoncheckbox10.Checked = True
            TextBox1.Text = "393216"
        ElseIf ComboBox2.SelectedIndex = 5 Then
            kryptoncheckbox10.Checked = True
            ' Emptying the box makes TextBox1_IoText, and then this handler, write 0.
            TextBox1.Text = ""

        End If
        ' With no index from 0 to 5, such as -1, the check box keeps its state and the write
        ' follows it.
        If chekakia = True Then
            If kryptoncheckbox10.Checked = True Then
                If TextBox1.Text = "" Then

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
                Else

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", TextBox1.Text, RegistryValueKind.DWord)
                End If
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub

    Private Sub TextBox1_IoText() Handles TextBox1.TextChanged
        ' TryParse puts the number in typed. Partial input such as "-" or "12a" fails to parse and
        ' leaves the last written value in place.
        Dim typed As Integer
        If chekakia = True Then
            If kryptoncheckbox10.Checked = True Then
                If TextBox1.Text = "" Then

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
                ElseIf Integer.TryParse(TextBox1.Text, typed) Then

                    ' Passing the parsed Integer instead of the text means SetValue has no string
                    ' to convert.
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", typed, RegistryValueKind.DWord)
                End If
            Else

                ' Reached only when the text changes by code, since the box is disabled while the
                ' check box is clear.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "IOPageLockLimit", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub

    ''' <summary>
    ''' When checked, the ComboBox5 text goes to ContigFileAllocSize as a DWord, or 0 if the text is
    ''' empty. When unchecked, the value ends up removed.
    ''' </summary>
    Private Sub kryptoncheckbox31_Allocation() Handles kryptoncheckbox31.CheckedChanged
        If kryptoncheckbox31.Checked = True Then
            ComboBox5.Enabled = True
        Else
            ComboBox5.Enabled = False
        End If
        If chekakia = True Then
            If kryptoncheckbox31.Checked = True Then
                If ComboBox5.Text = "" Then

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Else

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", ComboBox5.Text, RegistryValueKind.DWord)
                End If
            Else

                ' Writing 0 first makes SetValue create the FileSystem key if it is missing, so
                ' OpenSubKey returns a key. DeleteValue then removes the value, and its False
                ' argument means a missing value raises no error.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Using key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True)
                    key.DeleteValue("ContigFileAllocSize", False)
                End Using
            End If
        End If

    End Sub
    ''' <summary>
    ''' Any index from 0 to 5 ticks kryptoncheckbox31, whose handler writes the text when the box
    ''' was clear. This handler then writes it again. Index -1 leaves the check box as it is.
    ''' </summary>
    Private Sub ComboBox5_AllocOptions() Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.SelectedIndex = 0 Then
            kryptoncheckbox31.Checked = True
        ElseIf ComboBox5.SelectedIndex = 1 Then
            kryptoncheckbox31.Checked = True
        ElseIf ComboBox5.SelectedIndex = 2 Then
            kryptoncheckbox31.Checked = True
        ElseIf ComboBox5.SelectedIndex = 3 Then
            kryptoncheckbox31.Checked = True
        ElseIf ComboBox5.SelectedIndex = 4 Then
            kryptoncheckbox31.Checked = True
        ElseIf ComboBox5.SelectedIndex = 5 Then
            kryptoncheckbox31.Checked = True
        End If
        If chekakia = True Then
            If kryptoncheckbox31.Checked = True Then
                If ComboBox5.Text = "" Then

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                Else

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", ComboBox5.Text, RegistryValueKind.DWord)
                End If
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "ContigFileAllocSize", "0", RegistryValueKind.DWord)
                ' Same write-then-delete step as in kryptoncheckbox31_Allocation, leaving no
                ' ContigFileAllocSize value.
                Using key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True)
                    key.DeleteValue("ContigFileAllocSize", False)
                End Using
            End If
        End If

    End Sub
    ''' <summary>
    ''' Checked writes EnableBigLba as 1. Unchecked writes 0 so the Parameters key surely exists for
    ''' OpenSubKey, then deletes the value.
    ''' </summary>
    Private Sub kryptoncheckbox6_48bit() Handles kryptoncheckbox6.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox6.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\atapi\Parameters", "EnableBigLba", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\atapi\Parameters", "EnableBigLba", "0", RegistryValueKind.DWord)
                Using key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\atapi\Parameters", True)
                    key.DeleteValue("EnableBigLba", False)
                End Using
            End If
        End If

    End Sub
    ''' <summary>
    ''' Here unchecking writes 0 and keeps the value instead of deleting it, as the 8.3-name and
    ''' paging handlers below also do.
    ''' </summary>
    Private Sub kryptoncheckbox20_NTFSlastAccess() Handles kryptoncheckbox20.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox20.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisableLastAccessUpdate", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisableLastAccessUpdate", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    Private Sub kryptoncheckbox19_83Filename() Handles kryptoncheckbox19.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox19.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisable8dot3NameCreation", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsDisable8dot3NameCreation", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' DisablePagingExecutive is written as 1 when checked and 0 when unchecked, with no deletion.
    ''' </summary>
    Private Sub kryptoncheckbox5_ExecPag() Handles kryptoncheckbox5.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox5.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "DisablePagingExecutive", "1", RegistryValueKind.DWord)
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "DisablePagingExecutive", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Ticking writes AlwaysUnloadDLL as 1 and also makes a subkey of that name under Explorer.
    ''' Unticking writes 0 but leaves the subkey in place.
    ''' </summary>
    Private Sub kryptoncheckbox4_AutoDlls() Handles kryptoncheckbox4.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox4.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", "AlwaysUnloadDLL", "1", RegistryValueKind.DWord)
                Dim autoload As RegistryKey
                ' CreateSubKey opens the subkey when it already exists, so ticking the box again
                ' raises no error. Close releases the handle at once.
                autoload = My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\AlwaysUnloadDll")
                autoload.Close()
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", "AlwaysUnloadDLL", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Maps ComboBox8 index 0, 1 and 2 to EnablePrefetcher 1, 2 and 3. With no selection, a tick
    ''' writes nothing, and unticking always writes 0.
    ''' </summary>
    Private Sub kryptoncheckbox3_Prefetch() Handles kryptoncheckbox3.CheckedChanged

        If chekakia = True Then
            If kryptoncheckbox3.Checked = True Then
                If ComboBox8.SelectedIndex = 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "1", RegistryValueKind.DWord)
                ElseIf ComboBox8.SelectedIndex = 1 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "2", RegistryValueKind.DWord)
                ElseIf ComboBox8.SelectedIndex = 2 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "3", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shows a label for the chosen index, then applies the same mapping as
    ''' kryptoncheckbox3_Prefetch, so a new choice made while ticked is written at once.
    ''' </summary>
    Private Sub ComboBox8_PrefetchOptions() Handles ComboBox8.SelectedIndexChanged
        If ComboBox8.SelectedIndex = 0 Then
            ComboBox8.Text = "Application Launch"
        ElseIf ComboBox8.SelectedIndex = 1 Then
            ComboBox8.Text = "Boot"
        ElseIf ComboBox8.SelectedIndex = 2 Then
            ComboBox8.Text = "Application Launch & Boot"
        End If
        If chekakia = True Then
            If kryptoncheckbox3.Checked = True Then
                If ComboBox8.SelectedIndex = 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "1", RegistryValueKind.DWord)
                ElseIf ComboBox8.SelectedIndex = 1 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "2", RegistryValueKind.DWord)
                ElseIf ComboBox8.SelectedIndex = 2 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "3", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", "EnablePrefetcher", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' These values are strings and no kind is given, so SetValue stores them as a string value,
    ''' not a DWord.
    ''' </summary>
    Private Sub kryptoncheckbox9_16bitApp() Handles kryptoncheckbox9.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox9.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW", "DefaultSeparateVDM", "yes")

            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\WOW", "DefaultSeparateVDM", "no")
            End If
        End If

    End Sub


    ''' <summary>
    ''' Unticking deletes EnableUDMA66 without writing first. The key may therefore be absent, which
    ''' is why key is checked against Nothing here, unlike the other delete steps.
    ''' </summary>
    Private Sub kryptoncheckbox18_UltraDMA() Handles kryptoncheckbox18.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox18.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000", "EnableUDMA66", "1", RegistryValueKind.DWord)

            Else
                Using key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4D36E96A-E325-11CE-BFC1-08002BE10318}\0000", True)
                    If key IsNot Nothing Then key.DeleteValue("EnableUDMA66", False)
                End Using
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same write-0-then-delete step as the 48-bit handler, so unticking leaves no IRQ8Priority
    ''' value.
    ''' </summary>
    Private Sub kryptoncheckbox21_Cmos() Handles kryptoncheckbox21.CheckedChanged
        If chekakia = True Then
            If kryptoncheckbox21.Checked = True Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "IRQ8Priority", "1", RegistryValueKind.DWord)

            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\PriorityControl", "IRQ8Priority", "0", RegistryValueKind.DWord)

                Using key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\PriorityControl", True)
                    key.DeleteValue("IRQ8Priority", False)
                End Using
            End If
        End If

    End Sub
    ''' <summary>
    ''' Unticking writes 1 to NtfsMftZoneReservation instead of deleting it, so 1 is also the value
    ''' used when the option is off.
    ''' </summary>
    Private Sub kryptoncheckbox30_MFT() Handles kryptoncheckbox30.CheckedChanged
        If kryptoncheckbox30.Checked = True Then
            ComboBox6.Enabled = True
        Else
            ComboBox6.Enabled = False
        End If
        If chekakia = True Then
            If kryptoncheckbox30.Checked = True Then
                ' Any mft that is not above zero is written as 1, so 1 is the smallest value
                ' written.
                If CDbl(mft) > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Example: index 2 gives mft "3". An index of -1 or above 3 falls back to "1". The value is
    ''' written only while kryptoncheckbox30 is ticked, and 1 otherwise.
    ''' </summary>
    Private Sub ComboBox6_MFTOptions() Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedIndex = 0 Then
            mft = "1"
        ElseIf ComboBox6.SelectedIndex = 1 Then
            mft = "2"
        ElseIf ComboBox6.SelectedIndex = 2 Then
            mft = "3"
        ElseIf ComboBox6.SelectedIndex = 3 Then
            mft = "4"
        Else
            mft = "1"
        End If
        If chekakia = True Then
            If kryptoncheckbox30.Checked = True Then
                If CDbl(mft) > 0 Then
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", mft, RegistryValueKind.DWord)
                Else
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
                End If
            Else
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\FileSystem", "NtfsMftZoneReservation", "1", RegistryValueKind.DWord)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Follows the same rule as kryptoncheckbox10_IoPage, but for SecondLevelDataCache with
    ''' TextBox2, and ComboBox1 is enabled and disabled with it.
    ''' </summary>
    Private Sub kryptoncheckbox17_CpuL2() Handles kryptoncheckbox17.CheckedChanged
        If kryptoncheckbox17.Checked = True Then
            TextBox2.Enabled = True
            ComboBox1.Enabled = True
            ' Restores secl2 into the box before the write below, so a fresh tick writes that
            ' text, or 0 if it is empty.
            TextBox2.Text = secl2
        Else
            TextBox2.Enabled = False
            ComboBox1.Enabled = False
        End If
        If chekakia = True Then
            If kryptoncheckbox17.Checked = True Then
                If TextBox2.Text = "" Then

                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", "0", RegistryValueKind.DWord)
                Else

                    ' As with IOPageLockLimit, the DWord kind means the TextBox2 text must convert
                    ' to a whole 32-bit number.
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", TextBox2.Text, RegistryValueKind.DWord)
                End If
            Else

                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", "SecondLevelDataCache", "0", RegistryValueKind.DWord)
            End If
        End If

    End Sub

End Class
