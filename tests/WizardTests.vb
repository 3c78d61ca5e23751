' Clicks through the wizard's pages as a user would, through the My.Forms default instances
' that the pages themselves use, with the Desktop and the current folder in a scratch folder.
Public Class WizardTests
    Implements IDisposable

    Private ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Desktop As String = Path.Combine(Scratch, "Desktop")
    Private ReadOnly Installed As String = Path.Combine(Desktop, "Ninja.exe")
    ' The payload's stand-in, built beside the tests under the name that page 3 copies.
    Private ReadOnly Payload As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "3-foot-ninja.exe")
    Private ReadOnly StartFolder As String = Environment.CurrentDirectory

    ' Texts of the message boxes shown so far, each answered with Reply.
    Private ReadOnly Boxes As New List(Of String)
    Private Reply As DialogResult = DialogResult.OK
    Private WithEvents Answering As Timer

    Public Sub New()
        Directory.CreateDirectory(Scratch)
        Environment.CurrentDirectory = Scratch
        ' Mono takes the Desktop from XDG_DESKTOP_DIR before HOME, and reads HOME once a process.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Desktop)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each page In Application.OpenForms.Cast(Of Form)().ToList()
            page.Close()
        Next
        Answering?.Dispose()
        Environment.CurrentDirectory = StartFolder
        Directory.Delete(Scratch, True)
    End Sub

    Private Sub Click(button As Button)
        If Answering Is Nothing Then
            Answering = New Timer With {.Interval = 20}
            Answering.Start()
        End If
        button.PerformClick()
    End Sub

    Private Sub Answering_Tick(sender As Object, e As EventArgs) Handles Answering.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None).ToList()
            Boxes.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            box.DialogResult = Reply
        Next
    End Sub

    ' Runs the message loop until the condition holds; fails after ten seconds.
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        Do Until condition()
            Assert.True(Date.Now < limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Runs the program's own start, and the steps inside its message loop once page 1 is up.
    Private Shared Sub RunProgram(steps As Action)
        Using once As New Timer With {.Interval = 100}
            AddHandler once.Tick, Sub()
                                      once.Stop()
                                      steps()
                                  End Sub
            once.Start()
            My.MyApplication.Main(New String() {})
        End Using
    End Sub

    ' The processes whose command line names the given folder.
    Private Shared Function RunningFrom(folder As String) As List(Of Process)
        Return Process.GetProcesses().Where(
            Function(p) File.Exists("/proc/" & p.Id & "/cmdline") AndAlso File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains(folder)).ToList()
    End Function

    <Fact>
    Public Sub StartShowsPageOneWithBackDisabled()
        Dim shown As Form = Nothing
        Dim backEnabled = True
        RunProgram(Sub()
                       shown = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
                       backEnabled = My.Forms.Form1.Nazad.Enabled
                       My.Forms.Form1.Close()
                   End Sub)
        Assert.IsType(Of Form1)(shown)
        Assert.Equal("Setap", shown.Text)
        Assert.False(backEnabled)
    End Sub

    <Fact>
    Public Sub HelpShowsEachPagesHint()
        My.Forms.Form1.Show()
        Click(My.Forms.Form1.Pomoc)
        My.Forms.Form2.Show()
        Click(My.Forms.Form2.Pomoc)
        My.Forms.Form4.Show()
        Click(My.Forms.Form4.Pomoc)
        Assert.Equal({"Pomozi sebi, klikni 'Dalje'", "Pomozi sebi, klikni 'Dalje'", "Pomozi sebi, klikni 'Zavrsi'"}, Boxes)
    End Sub

    <Fact>
    Public Sub CancelAsksFirstThenClosesEveryPageAndEnds()
        Dim openAfterNo = False
        RunProgram(Sub()
                       Click(My.Forms.Form1.Dalje)
                       Click(My.Forms.Form2.Nazad)
                       Reply = DialogResult.No
                       Click(My.Forms.Form1.Prekini)
                       openAfterNo = My.Forms.Form1.Visible
                       Reply = DialogResult.Yes
                       Click(My.Forms.Form1.Prekini)
                   End Sub)
        Assert.True(openAfterNo)
        Assert.Equal(2, Boxes.Count)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub NextAndBackKeepPageTwosChoice()
        My.Forms.Form1.Show()
        Click(My.Forms.Form1.Dalje)
        Dim page2 = My.Forms.Form2
        Assert.False(My.Forms.Form1.Visible)
        Assert.True(page2.Visible)
        Click(page2.Nazad)
        Assert.False(page2.Visible)
        Assert.True(My.Forms.Form1.Visible)
        Click(My.Forms.Form1.Dalje)
        Assert.Same(page2, My.Forms.Form2)
        Assert.True(page2.RadioButton1.Checked)
        ' Closing page 2 by its close box also closes the hidden page 1, which ends the program.
        page2.Close()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub AlreadyInstalledWarnsAndEndsBeforePageThree()
        Directory.CreateDirectory(Desktop)
        File.WriteAllText(Installed, "")
        My.Forms.Form1.Show()
        Click(My.Forms.Form1.Dalje)
        Click(My.Forms.Form2.Dalje)
        WaitFor(Function() Application.OpenForms.Count = 0)
        Assert.Equal({"Vec je setapiran"}, Boxes)
    End Sub

    <Fact>
    Public Sub InstallCopiesThePayloadToTheDesktopThenShowsPageFour()
        File.Copy(Payload, "3-foot-ninja.exe")
        My.Forms.Form2.Show()
        Click(My.Forms.Form2.Dalje)
        Dim page3 = My.Forms.Form3
        WaitFor(Function() My.Forms.Form4.Visible)
        Assert.False(page3.Visible)
        Assert.Equal(page3.ProgressBar1.Maximum, page3.ProgressBar1.Value)
        Assert.Equal(File.ReadAllBytes(Payload), File.ReadAllBytes(Installed))
        Assert.Empty(Boxes)
        ' Page 4, once closed by its close box, stays closed.
        My.Forms.Form4.Close()
        Dim later = Date.Now.AddMilliseconds(500)
        WaitFor(Function() Date.Now > later)
        Assert.Empty(Application.OpenForms.OfType(Of Form4)())
    End Sub

    <Fact>
    Public Sub MissingPayloadShowsTheErrorOnceAndEnds()
        Dim page3 As Form3 = Nothing
        RunProgram(Sub()
                       Click(My.Forms.Form1.Dalje)
                       Click(My.Forms.Form2.Dalje)
                       page3 = My.Forms.Form3
                   End Sub)
        ' The program ends here; page 3 restarts its timer after closing, which would go on ticking
        ' in this test process.
        page3.Timer1.Stop()
        Assert.Equal({"Nisi dobro raspakovo fajl"}, Boxes)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub FinishStartsTheInstalledCopyOnlyWhenChecked()
        Directory.CreateDirectory(Desktop)
        File.Copy(Payload, Installed)
        My.Forms.Form4.Show()
        My.Forms.Form4.CheckBox1.Checked = True
        Click(My.Forms.Form4.Zavrsi)
        Dim started = RunningFrom(Desktop)
        For Each program In started
            program.Kill()
            program.WaitForExit()
        Next
        Assert.Single(started)
        Assert.Empty(Application.OpenForms)

        My.Forms.Form4.Show()
        Click(My.Forms.Form4.Zavrsi)
        Assert.Empty(RunningFrom(Desktop))
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
