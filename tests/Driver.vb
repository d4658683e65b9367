' The program's windows and its module state are one for the process: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: its windows run on a thread of their own, COM1 names a
''' recorded DSR signal that the test writes, and each message box is read and answered as it
''' opens.
''' </summary>
Module Driver
    ' Run lengths in milliseconds that ShortTiming accepts: a tick is 10 ms.
    Public Const Pulse As Integer = 100
    Public Const DigitPause As Integer = 300
    Public Const CodePause As Integer = 600
    Public Const SeparatorPause As Integer = 900
    ' Low before the first pulse of a recording.
    Public Const Lead As String = "0 300" & vbLf
    ' KorA, KorB, SredA, SredB, DlinA, DlinB, SeparatA, SeparatB, in ticks.
    Public ReadOnly ShortTiming() As String = {"4", "16", "22", "38", "50", "70", "80", "100"}

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly recording As String = IO.Path.Combine(IO.Path.GetTempPath(), "FordAdapter.Tests.dsr")

    ''' <summary>
    ''' Runs a test on a thread of its own, as the program's UI thread, and closes what it opened.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim watcher As New Timer With {.Interval = 50}
                AddHandler watcher.Tick, AddressOf AnswerMessageBoxes
                watcher.Start()
                Try
                    body()
                Catch exc As Exception
                    failure = exc
                Finally
                    watcher.Stop()
                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        Messages.Clear()
        IO.Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the test did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                Messages.Add(CStr(Field(box, "msgbox_text")).Trim())
                box.Controls.OfType(Of Button)().First().PerformClick()
            End If
        Next
    End Sub

    Function Field(ByVal owner As Object, ByVal name As String) As Object
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim type As Type = owner.GetType()
        Do While type.GetField(name, flags) Is Nothing
            type = type.BaseType
        Loop
        Return type.GetField(name, flags).GetValue(owner)
    End Function

    ''' <summary>
    ''' The lines of a recording that sends a code: each digit as that many pulses, Pulse ms on
    ''' and Pulse ms off, digitPause ms between digits and endPause ms after the last one.
    ''' </summary>
    Function Code(ByVal digits As String, ByVal endPause As Integer, Optional ByVal digitPause As Integer = DigitPause) As String
        Dim lines As New Text.StringBuilder
        For d As Integer = 0 To digits.Length - 1
            Dim count As Integer = CInt(digits.Substring(d, 1))
            For p As Integer = 1 To count
                lines.AppendLine("1 " & Pulse)
                lines.AppendLine("0 " & If(p < count, Pulse, If(d < digits.Length - 1, digitPause, endPause)))
            Next
        Next
        Return lines.ToString()
    End Function

    Sub Record(ByVal signal As String)
        IO.File.WriteAllText(recording, signal)
        Environment.SetEnvironmentVariable("MSCOMM_COM1", recording)
    End Sub

    ''' <summary>
    ''' Starts the program on COM1 playing signal, with the timing boxes set to timing, and
    ''' returns the main window that OK opens.
    ''' </summary>
    Function Start(ByVal signal As String, Optional ByVal timing() As String = Nothing) As frmMain
        Record(signal)
        Dim splash As New frmSplash
        splash.Show()
        Click(splash.Label2)
        Dim boxes() As TextBox = TimingBoxes(splash)
        For index As Integer = 0 To 7
            boxes(index).Text = If(timing, ShortTiming)(index)
        Next
        Click(splash.cmdOK)
        Return Application.OpenForms.OfType(Of frmMain)().Single(Function(form) form.Visible)
    End Function

    ''' <summary>
    ''' Makes an empty folder the current one, where the program finds no EECIV_faults.txt.
    ''' </summary>
    Sub LeaveTableFolder()
        IO.Directory.SetCurrentDirectory(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "FordAdapter.Tests.empty")).FullName)
    End Sub

    Function TimingBoxes(ByVal splash As frmSplash) As TextBox()
        Return {splash.txtKorA, splash.txtKorB, splash.txtSredA, splash.txtSredB,
                splash.txtDlinA, splash.txtDlinB, splash.txtSeparatA, splash.txtSeparatB}
    End Function

    Sub Click(ByVal control As Control)
        Assert.True(control.Enabled And control.Visible, control.Name & " can't be clicked")
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onClick.Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Lets the program run until condition holds, for at most seconds.
    ''' </summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal what As String, Optional ByVal seconds As Integer = 30)
        Dim clock = Stopwatch.StartNew()
        Do Until condition()
            If clock.Elapsed.TotalSeconds > seconds Then Throw New TimeoutException("waited for " & what)
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    ''' <summary>
    ''' The first three characters, the code, of each line of box that is described in the table.
    ''' </summary>
    Function Codes(ByVal box As TextBox) As String()
        Dim table = IO.File.ReadAllLines("EECIV_faults.txt")
        Return box.Lines.Where(Function(line) table.Contains(line)).Select(Function(line) line.Substring(0, 3)).ToArray()
    End Function

    Sub AssertIdle(ByVal window As frmMain)
        Assert.Equal("Выберете тест", window.txtMessage.Text)
        Assert.True(window.cmdKOEO.Enabled And window.cmdKOER.Enabled And window.cmdFaultsRec.Enabled)
        Assert.False(window.cmdCancel.Enabled Or window.cmdKOEOstart.Enabled Or window.cmdKOERStart.Enabled)
        Assert.False(window.KOEOTimer.Enabled Or window.KOERTimer.Enabled Or window.balansTimer.Enabled Or window.ActTimer.Enabled)
        Assert.False(window.comPort.PortOpen)
    End Sub
End Module
