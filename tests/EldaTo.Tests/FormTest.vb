''' <summary>
''' Mono keeps the registry in files under HOME and MONO_REGISTRY_PATH and reads both once,
''' so tests/run points them at a temporary folder; without that no test runs.
''' </summary>
<SetUpFixture>
Public Class TemporaryRegistry
    <OneTimeSetUp>
    Public Sub RequireTemporaryRegistry()
        Dim temporary As String = Path.GetTempPath()
        Assert.IsTrue(Environment.GetEnvironmentVariable("HOME").StartsWith(temporary), "HOME is not a temporary folder")
        Assert.IsTrue(("" & Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")).StartsWith(temporary), "MONO_REGISTRY_PATH is not a temporary folder")
    End Sub
End Class

''' <summary>Creates Form1 the way the program's start does and shows it.</summary>
Friend Class StartPath
    Inherits EldaTo.My.MyApplication

    Public Function CreateMainForm() As EldaTo.Form1
        OnCreateMainForm()
        Return DirectCast(MainForm, EldaTo.Form1)
    End Function
End Class

''' <summary>Base of the tests that use the shown window.</summary>
Public MustInherit Class FormTest
    Friend Form As EldaTo.Form1

    <SetUp>
    Public Sub ShowForm()
        ' Not a first run, so no backup prompt stops the start-up.
        Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools\EldaTo", "FormValue", "1")
        Form = New StartPath().CreateMainForm()
        Form.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        Form.Dispose()
    End Sub

    ''' <summary>Clicks a control as the mouse does: a check button toggles, then Click is raised.</summary>
    Protected Shared Sub Click(ByVal control As Control)
        control.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs an action that shows a message box, closes the box and returns its text.</summary>
    Protected Shared Function MessageOf(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open.GetType().Name = "MessageBoxForm" Then
                                            answer.Stop()
                                            text = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(open))
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        answer.Start()
        action()
        Dim giveUp As Date = Date.Now.AddSeconds(30)
        While text Is Nothing AndAlso Date.Now < giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        answer.Stop()
        Return text
    End Function

    Protected Shared Function MachineValue(ByVal key As String, ByVal name As String) As Object
        Return Registry.GetValue("HKEY_LOCAL_MACHINE\" & key, name, Nothing)
    End Function

    Protected Shared Function UserValue(ByVal key As String, ByVal name As String) As Object
        Return Registry.GetValue("HKEY_CURRENT_USER\" & key, name, Nothing)
    End Function
End Class
