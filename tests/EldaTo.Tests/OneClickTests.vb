''' <summary>
''' The buttons that start programs. Windows' programs and the companion utilities are the
''' stand-in of stubs/SystemTools, which records each start in SYSTEM_TOOLS_LOG.
''' </summary>
Public Class OneClickTests
    Inherits FormTest

    ''' <summary>
    ''' The log file the started programs write to, and PATH as it was before SetUp, which TearDown
    ''' puts back.
    ''' </summary>
    Private log As String
    Private path As String

    <SetUp>
    Public Sub FindStandIns()
        ' GetTempFileName creates the file empty, so Recorded can read it before any program has
        ' written a line.
        log = IO.Path.GetTempFileName()
        path = Environment.GetEnvironmentVariable("PATH")
        ' Walks up five folders from the test output folder and into the built recording programs.
        ' Putting that folder first on PATH lets its regsvr32, rundll32 and defrag be found before
        ' any other copy.
        Dim standIns As String = IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "..", "stubs", "SystemTools", "bin", "Debug", "net48"))
        Environment.SetEnvironmentVariable("PATH", standIns & IO.Path.PathSeparator & path)
        Environment.SetEnvironmentVariable("SYSTEM_TOOLS_LOG", log)
        ' SystemDrive is fixed so the boot-file test can expect defrag on C:.
        Environment.SetEnvironmentVariable("SystemDrive", "C:")
    End Sub

    <TearDown>
    Public Sub RestorePath()
        Environment.SetEnvironmentVariable("PATH", path)
        File.Delete(log)
    End Sub

    ''' <summary>
    ''' Started programs run on their own. This polls every 50 ms until the log holds count lines or
    ''' 20 seconds pass, then returns whatever is there, so a shortfall shows up in the caller's
    ''' assertion rather than as an error here.
    ''' </summary>
    Private Function Recorded(ByVal count As Integer) As String()
        Dim giveUp As Date = Date.Now.AddSeconds(20)
        While File.ReadAllLines(log).Length < count AndAlso Date.Now < giveUp
            Threading.Thread.Sleep(50)
        End While
        Return File.ReadAllLines(log)
    End Function

    <Test>
    Public Sub OneClickButtonsUnregisterAndUninstall()
        ' Each click waits for its own line before the next one, so the log order follows the
        ' click order and the first three lines can be compared in sequence.
        Click(Form.KryptonButton4)
        Recorded(1)
        Click(Form.KryptonButton5)
        Recorded(2)
        Click(Form.KryptonButton6)
        Recorded(3)
        Click(Form.KryptonButton7)
        Dim lines() As String = Recorded(4)
        CollectionAssert.AreEqual({"regsvr32 /u /s regwizc.dll", "regsvr32 /u /s licdll.dll", "regsvr32 /u /s zipfldr.dll"}, lines.Take(3))
        ' Mono's process start takes the backslashes of the INF path for escapes and drops them.
        StringAssert.StartsWith("rundll32 advpack.dll,LaunchINFSection %windir%", lines(3))
        StringAssert.EndsWith("msmsgs.inf,BLC.Remove", lines(3))
    End Sub

    <Test>
    Public Sub BootFilesAreOptimizedOnTheWorkerAndTheWaitWindowCloses()
        ' The visibility check runs inside the action passed to MessageOf, while the wait window
        ' is still open.
        Dim message As String = MessageOf(Sub()
                                              Click(Form.KryptonButton8)
                                              Assert.IsTrue(EldaTo.My.MyProject.Forms.BootOptimize.Visible)
                                          End Sub)
        Assert.AreEqual("The boot files were optimized.", message)
        CollectionAssert.AreEqual({"defrag C: -b"}, Recorded(1))
        ' By the time the message has been shown, the wait window must be closed and gone from
        ' Application.OpenForms.
        Assert.IsFalse(Application.OpenForms.OfType(Of EldaTo.BootOptimize)().Any())
    End Sub

    <Test>
    Public Sub IconCacheIsRemovedAndTheIconSizeKept()
        Dim iconCache As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "IconCache.db")
        Directory.CreateDirectory(IO.Path.GetDirectoryName(iconCache))
        ' An empty file is enough, since only its removal is checked. The icon size is then read
        ' back as the text 32.
        File.WriteAllText(iconCache, "")
        Click(Form.KryptonButton10)
        Assert.IsFalse(File.Exists(iconCache))
        Assert.AreEqual("32", UserValue("Control Panel\Desktop\WindowMetrics", "Shell Icon Size"))
    End Sub

    <Test>
    Public Sub CompanionStartsFromTheStartupFolder()
        Dim companion As String = IO.Path.Combine(Application.StartupPath, "MzGameBooster.exe")
        ' A copy of a recording program is placed in the startup folder under the companion's
        ' name. It logs that name, and with no arguments the logged line keeps its trailing space.
        ' The first PATH entry is the folder SetUp put there.
        File.Copy(IO.Path.Combine(Environment.GetEnvironmentVariable("PATH").Split(IO.Path.PathSeparator)(0), "defrag.exe"), companion, True)
        Try
            Click(Form.a1)
            CollectionAssert.AreEqual({"MzGameBooster "}, Recorded(1))
        Finally
            File.Delete(companion)
        End Try
    End Sub

    <Test>
    Public Sub MissingCompanionIsNamed()
        ' No companion file is placed for this button, so the message must name the executable
        ' that was not found.
        StringAssert.Contains("MzRegistryBackup.exe", MessageOf(Sub() Click(Form.KryptonButton13)))
    End Sub

    <Test>
    Public Sub SystemProgramThatCannotStartIsSaid()
        ' PATH goes back to its value from before SetUp, without the recording folder. The start
        ' is then expected to fail, with a message that opens with the program's file name.
        Environment.SetEnvironmentVariable("PATH", path)
        StringAssert.StartsWith("regsvr32.exe could not be started", MessageOf(Sub() Click(Form.KryptonButton6)))
    End Sub
End Class
