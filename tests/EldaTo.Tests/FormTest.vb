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

    Protected Shared Function MachineValue(ByVal key As String, ByVal name As String) As Object
        Return Registry.GetValue("HKEY_LOCAL_MACHINE\" & key, name, Nothing)
    End Function

    Protected Shared Function UserValue(ByVal key As String, ByVal name As String) As Object
        Return Registry.GetValue("HKEY_CURRENT_USER\" & key, name, Nothing)
    End Function
End Class
