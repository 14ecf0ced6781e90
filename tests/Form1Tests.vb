''' <summary>
''' One test a job of the launcher window, through the real Form1 and the Form2 default instance
''' that its Load fills. Every path is built with the program's own expressions.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts with no ini beside the program, because both the constructor and Dispose
    ''' delete this file.
    ''' </summary>
    Private ReadOnly Ini As String = Application.StartupPath & "\X1217_1010p.ini"
    ''' <summary>
    ''' This is the backup name the launcher writes when it finds an older Version line, as
    ''' OlderVersionIsKeptAsBackupAndRewritten checks.
    ''' </summary>
    Private ReadOnly Backup As String = Application.StartupPath & "\X1217_1010p_Ver20xxxxxx.ini"
    Private ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' This is the caption of a fresh Form1, read once in the constructor. Tests write it as the
    ''' Version value to make an ini count as current.
    ''' </summary>
    Private ReadOnly Title As String
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Answerer_Tick gives this result to every message box it finds. Tests change it before a
    ''' click to pick No or Yes.
    ''' </summary>
    Private Answer As DialogResult = DialogResult.OK
    ''' <summary>
    ''' The timer is created on the first Start and ticks every 100 ms. Its ticks still run while a
    ''' modal box is open, so boxes get answered without a user.
    ''' </summary>
    Private WithEvents Answerer As Timer
    Private Launcher As Form1

    Public Sub New()
        Using designed As New Form1()
            Title = designed.Text
        End Using
        ' On Mono, LocalApplicationData follows XDG_DATA_HOME, so the old ini location falls
        ' inside Temp and is removed with it.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Temp & "/share")
        Directory.CreateDirectory(Temp)
        File.Delete(Ini)
        File.Delete(Backup)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Launcher IsNot Nothing Then Launcher.Dispose()
        If Answerer IsNot Nothing Then Answerer.Dispose()
        File.Delete(Ini)
        File.Delete(Backup)
        ' The recursive delete also removes anything the tests created under the redirected data
        ' folder.
        Directory.Delete(Temp, True)
    End Sub

    ' Message boxes are modal: this answers each one that Mono lists, and keeps its text.
    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        ' This loops over a snapshot, because setting DialogResult closes a box and changes
        ' OpenForms during the loop.
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
            ' Only Mono's message box form has the private msgbox_text field, so other forms get
            ' Nothing and are skipped.
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' A box already given a result is not recorded again if it is still listed on the next
            ' tick.
            If text IsNot Nothing AndAlso box.DialogResult = DialogResult.None Then
                Messages.Add(CStr(text.GetValue(box)))
                box.DialogResult = Answer
            End If
        Next
    End Sub

    ' Writes the ini, if lines are given, then shows a new Form1 so that its Load runs.
    Private Function Start(ParamArray lines() As String) As Form1
        ' With no lines, no ini is written, which lets the missing-ini and old-location paths run.
        If lines.Length > 0 Then File.WriteAllLines(Ini, lines)
        If Answerer Is Nothing Then Answerer = New Timer With {.Interval = 100, .Enabled = True}
        ' The last form is kept so that Dispose can release it. A second Start replaces it, which
        ' is why that test disposes the first form itself.
        Launcher = New Form1()
        Launcher.Show()
        Return Launcher
    End Function

    Private Shared Sub Click(button As Button)
        ' OnMouseClick is protected, so it is invoked through reflection with one left click at
        ' 0,0.
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(button, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    <Fact>
    Public Sub CurrentIniLoadsIntoTheHiddenBoxesAndForm2()
        ' The empty CALL1 value is expected to show as CALL_1, and keys placed after [EOF] still
        ' load.
        Dim form = Start("[Version]", "Version=" & Title, "[EOF]", "Form2_ALLJA_Tim1=42",
                         "Form2_FreePic_URL1=http://example.com/?a=1&b=2", "Form2_FreePic_CALL1=", "Form2_FreePic_CALL2=JA1ABC")
        Assert.Equal("http://example.com/?a=1&b=2", form.Ftext_URL1.Text)
        Assert.Equal("CALL_1", form.Ftext_CALL1.Text)
        Assert.Equal("JA1ABC", form.Ftext_CALL2.Text)
        Dim form2 = Global.X1217_1010p.My.MyProject.Forms.Form2
        For i = 1 To 15
            Assert.Equal("OFF_AIR", form2.Controls("Text_ONAIR_" & i).Text)
        Next
        Assert.Equal(42D, form2.NumericUpDown21.Value)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub MissingIniIsReportedAndWritten()
        Start()
        ' A missing ini gives exactly one message, and the file is then written with the current
        ' version.
        Assert.Single(Messages)
        Assert.Contains("Version=" & Title, File.ReadAllLines(Ini))
    End Sub

    <Fact>
    Public Sub OlderVersionIsKeptAsBackupAndRewritten()
        ' The old version line is copied to the backup, and the rewritten ini keeps the other
        ' keys.
        Start("Version=X1217_1010p     Ver2020.01.01", "Form2_FreePic_CALL2=JA1ABC")
        Assert.Single(Messages)
        Assert.Contains("Version=X1217_1010p     Ver2020.01.01", File.ReadAllLines(Backup))
        Dim saved = File.ReadAllLines(Ini)
        Assert.Contains("Version=" & Title, saved)
        Assert.Contains("Form2_FreePic_CALL2=JA1ABC", saved)
    End Sub

    <Fact>
    Public Sub IniAtTheOldLocationMovesBesideTheProgram()
        Dim old = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\HAMDEV\X1217_1010p\"
        Directory.CreateDirectory(old)
        File.WriteAllLines(old & "X1217_1010p.ini", {"Version=" & Title, "Form2_FreePic_CALL2=JA1OLD"})
        Dim form = Start()
        Assert.Equal("JA1OLD", form.Ftext_CALL2.Text)
        Assert.True(File.Exists(Ini))
        ' After the move, the whole old folder is gone, not only the file.
        Assert.False(Directory.Exists(old))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheIniAndEndsTheProgram()
        ' Closing ends with End, so the built program runs as its own process and a window
        ' manager closes its window, as a user does.
        Dim program = New Uri(GetType(Form1).Assembly.CodeBase).LocalPath
        ' This ini sits beside the built program, which runs in its own folder.
        Dim programIni = Path.GetDirectoryName(program) & "\X1217_1010p.ini"
        File.WriteAllLines(programIni, {"Version=" & Title, "Form2_FreePic_CALL1="})
        Dim run = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False})
        Try
            ' Each of up to 60 rounds asks wmctrl to close the window by title, then waits 500 ms,
            ' about 30 seconds in all.
            For tries = 1 To 60
                Process.Start(New ProcessStartInfo("wmctrl", "-c X1217_1010p") With {.UseShellExecute = False}).WaitForExit()
                If run.WaitForExit(500) Then Exit For
            Next
            Assert.True(run.HasExited)
            ' An empty CALL1 is saved back as CALL_1 when the program closes.
            Assert.Contains("Form2_FreePic_CALL1=CALL_1", File.ReadAllLines(programIni))
        Finally
            ' A run that never exited is killed, so it does not outlive the test.
            If Not run.HasExited Then run.Kill()
            File.Delete(programIni)
        End Try
    End Sub

    <Fact>
    Public Sub AllJaPicOpensForm2()
        Click(Start("Version=" & Title).Button8)
        Dim form2 = Global.X1217_1010p.My.MyProject.Forms.Form2
        Assert.True(form2.Visible)
        ' The default Form2 instance is shared, so it is closed here to leave later tests
        ' unaffected.
        form2.Close()
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndOnlyYesDeletes()
        Const folder As String = "C:\HAMDEV\1217-1010p"
        Dim form = Start("Version=" & Title)
        Directory.CreateDirectory(folder)
        Try
            ' Answering No must keep the folder, and Yes deletes it. Two messages in all means one
            ' question for each click.
            Answer = DialogResult.No
            Click(form.Button3)
            Assert.True(Directory.Exists(folder))
            Answer = DialogResult.Yes
            Click(form.Button3)
            Assert.False(Directory.Exists(folder))
            Assert.Equal(2, Messages.Count)
        Finally
            ' The folder is removed even if the Yes path failed.
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub BrokenLinesAreSkippedOrStopTheStart()
        ' Lines without "=" and non-numeric positions are skipped: the keys after them still load.
        Dim form = Start("Version=" & Title, "no equals sign", "", "Form1_Left=abc", "Form1_Top=abc", "Form2_FreePic_CALL3=JA1XYZ")
        Assert.Equal("JA1XYZ", form.Ftext_CALL3.Text)
        Assert.Empty(Messages)
        Launcher.Dispose()
        ' A non-numeric timer shows the start-up error once the OFF_AIR texts are set.
        Start("Version=" & Title, "Form2_ALLJA_Tim1=abc")
        Assert.StartsWith("初期起動のエラーです。", Assert.Single(Messages))
        ' Text_ONAIR_15 still reads OFF_AIR, so the texts were set before the timer value failed.
        Assert.Equal("OFF_AIR", Global.X1217_1010p.My.MyProject.Forms.Form2.Text_ONAIR_15.Text)
    End Sub
End Class
