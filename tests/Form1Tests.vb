' One test a job: each makes Form1 as the program does, clicks a button and reads what the helper
' stand-in logged in tally.log beside the program's copy in the test output.
Public Class Form1Tests
    Private Const Off As String = "0000000000000000"
    Private ReadOnly folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly logPath As String = Path.Combine(folder, "tally.log")
    Private boxesClosed As Integer

    Public Sub New()
        File.Delete(logPath)
    End Sub

    ' Makes Form1 as the program does, started from a folder other than its own, and clicks the
    ' named button. A modal box that comes up is counted and closed by a timer ticking in its loop,
    ' so a run never hangs.
    Private Function ClickButton(ByVal buttonName As String) As Form
        Environment.CurrentDirectory = Path.GetTempPath()
        Dim form As New USB_TallyController_Test.Form1()
        form.Show()
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If Not TypeOf box Is USB_TallyController_Test.Form1 Then
                                            boxesClosed += 1
                                            box.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        CType(form.Controls.Find(buttonName, True)(0), Button).PerformClick()
        closer.Stop()
        Return form
    End Function

    ' The helper runs in a process of its own: wait, within a bound, until it has logged the
    ' given number of whole lines, and return the code at the start of each.
    Private Function LoggedCodes(ByVal count As Integer) As String()
        Dim codes As New List(Of String)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(60)
        Do
            codes.Clear()
            If File.Exists(logPath) Then
                Dim lines() As String = File.ReadAllText(logPath).Split(ControlChars.Lf)
                For i As Integer = 0 To lines.Length - 2
                    codes.Add(lines(i).Split(" "c)(0))
                Next
            End If
            If codes.Count >= count OrElse DateTime.Now > deadline Then Return codes.ToArray()
            Threading.Thread.Sleep(100)
        Loop
    End Function

    <Fact>
    Public Sub ProgramButtonSendsItsLampWithDigit1()
        ClickButton("btnPgm3")
        Assert.Equal({"0010000000000000"}, LoggedCodes(1))
    End Sub

    <Fact>
    Public Sub PreviewButtonSendsItsLampWithDigit2()
        ClickButton("btnPREV16")
        Assert.Equal({"0000000000000002"}, LoggedCodes(1))
    End Sub

    <Fact>
    Public Sub TurnAllLightsOffSendsTheOffCode()
        ClickButton("btnOFf")
        Assert.Equal({Off}, LoggedCodes(1))
    End Sub

    <Fact>
    Public Sub TestAllSendsTheWholeSequenceEndingDark()
        ClickButton("btnTestAll")
        Dim codes() As String = LoggedCodes(35)
        Assert.Equal(35, codes.Length)
        Assert.Equal("1000000000000000", codes(0))
        Assert.Equal("1111111111111111", codes(16))
        Assert.Equal("2222222222222222", codes(33))
        Assert.Equal(Off, codes(34))
    End Sub

    <Fact>
    Public Sub ExitSendsTheOffCodeAndClosesTheWindow()
        Dim form As Form = ClickButton("btnExit")
        Assert.Equal({Off}, LoggedCodes(1))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub MissingHelperShowsTheErrorBoxAndRunsNothing()
        Dim helper As String = Path.Combine(folder, "USB_TallyController_Debug.exe")
        File.Move(helper, helper & ".away")
        Try
            ClickButton("btnOFf")
        Finally
            File.Move(helper & ".away", helper)
        End Try
        Assert.Equal(1, boxesClosed)
        Assert.False(File.Exists(logPath))
    End Sub
End Class
