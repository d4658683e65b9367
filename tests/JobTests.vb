''' <summary>
''' One test for each job that the program offers, from the start window on.
''' </summary>
Public Class JobTests
    ' Hard codes 23 and 31, the separator, memory code 41.
    Private ReadOnly koeoSignal As String = Lead & Code("23", CodePause) & Code("31", SeparatorPause) &
                                            Code("1", SeparatorPause) & Code("41", 0)
    ' Hard code 23, the separator, memory code 41.
    Private ReadOnly shortKoeoSignal As String = Lead & Code("23", SeparatorPause) & Code("1", SeparatorPause) & Code("41", 0)
    ' Engine identification (3 pulses), the single pulse for the throttle, then the codes.
    Private ReadOnly koerStart As String = Lead & Code("3", 2000) & Code("1", 2500)

    ''' <summary>
    ''' Recording a readable signal lets OK open COM1, since the next test shows OK refusing a COM1
    ''' path that can't be opened. PortOpen being False afterwards shows the main window's own port
    ''' is left closed.
    ''' </summary>
    <Fact>
    Public Sub Start_OpensMainWindowOnChosenPort()
        Run(Sub()
                Record(koeoSignal)
                Dim splash As New frmSplash
                splash.Show()
                Dim port = CType(splash.Controls("spsPort"), ComboBox)
                Assert.Equal({"COM1", "COM2", "COM3", "COM4"}, port.Items.Cast(Of String)())
                Assert.Equal("COM1", port.Text)
                Assert.Equal("Версия 1.0.1", splash.lblVer.Text)
                Click(splash.cmdOK)
                Dim window = Application.OpenForms.OfType(Of frmMain)().Single()
                Assert.True(window.Visible)
                Assert.False(splash.Visible)
                Assert.False(window.comPort.PortOpen)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_RefusesUnlistedPortAndPortThatCannotBeOpened()
        Run(Sub()
                ' PortNumber is program module state, which lasts between tests in the one
                ' process, so it is reset before the port checks run.
                PortNumber = 0
                Record(koeoSignal)
                Dim splash As New frmSplash
                splash.Show()
                ' COM9 is not among the four listed items, so OK must refuse it.
                CType(splash.Controls("spsPort"), ComboBox).Text = "COM9"
                Click(splash.cmdOK)
                ' AxMSComm reads MSCOMM_COM1 each time the port opens, so changing it now affects
                ' the second OK. The path is neither under /dev nor a readable file, so opening
                ' throws a COMException, and it gets the same message as the unlisted port.
                Environment.SetEnvironmentVariable("MSCOMM_COM1", "/nonexistent/COM1")
                CType(splash.Controls("spsPort"), ComboBox).Text = "COM1"
                Click(splash.cmdOK)
                Assert.Equal({"Неправильный номер COM-порта!", "Неправильный номер COM-порта!"}, Messages)
                Assert.True(splash.Visible)
                Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(form) TypeOf form Is frmMain)
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_EndsWithoutFaultTable()
        Run(Sub()
                ' Run in Driver sets the base directory as current before each test, so this empty
                ' folder doesn't carry over to the other tests.
                LeaveTableFolder()
                ' As the program starts: Run returns once the program ends.
                Application.Run(New frmSplash)
                Assert.Equal({"Файл EECIV_faults.txt не найден!"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Timing_BoxesShownByLabel2AreStoredOnOk()
        Run(Sub()
                Record(koeoSignal)
                Dim splash As New frmSplash
                splash.Show()
                Dim boxes() As TextBox = TimingBoxes(splash)
                ' Before Label2 is clicked, the eight boxes are hidden and hold the defaults in
                ' ticks.
                Assert.DoesNotContain(boxes, Function(box) box.Visible)
                Assert.Equal({"30", "70", "150", "250", "350", "450", "550", "650"}, boxes.Select(Function(box) box.Text))
                Click(splash.Label2)
                Assert.All(boxes, Sub(box) Assert.True(box.Visible))
                ' An empty box is rejected, and the splash stays open with the other values
                ' untouched.
                boxes(2).Text = ""
                Click(splash.cmdOK)
                Assert.Equal({"Неправильное значение тайминга!"}, Messages)
                Assert.True(splash.Visible)
                For index As Integer = 0 To 7
                    boxes(index).Text = ShortTiming(index)
                Next
                Click(splash.cmdOK)
                ' KorA to SeparatB are the program's stored values and are not strings, so CStr
                ' turns them back to text to compare with ShortTiming.
                Assert.Equal(ShortTiming, {KorA, KorB, SredA, SredB, DlinA, DlinB, SeparatA, SeparatB}.Select(Function(value) CStr(value)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Koeo_DescribesHardCodesSeparatorAndMemoryCodes()
        Run(Sub()
                ' The recording gives 23 and then 31 with a 600 ms code pause between them, a 900
                ' ms separator pause, a single pulse and then 41. Code("23", 600) plays 100 ms on
                ' and 100 ms off, a 300 ms pause after the second pulse, then three pulses and 600
                ' ms off.
                Dim window = Start(koeoSignal)
                Click(window.cmdKOEO)
                Assert.Contains("Нажмите кноапку Запуск KOEO", window.txtMessage.Text)
                Click(window.cmdKOEOstart)
                WaitFor(Function() Messages.Any(), "the end of the KOEO test")
                Assert.Equal({"Считывание кодов окончено"}, Messages)
                ' The single pulse shows in the table as 010. Codes keeps only lines that match a
                ' table line exactly, so the order here is the order the codes were described.
                Assert.Equal({"023", "031", "010", "041"}, Codes(window.txtFaults))
                Assert.StartsWith("023 Датчик положения дроссельной заслонки", window.txtFaults.Text)
                AssertIdle(window)

                ' The table gone after the start: the read still ends.
                LeaveTableFolder()
                Click(window.cmdKOEO)
                Click(window.cmdKOEOstart)
                WaitFor(Function() Messages.Count = 3, "the end of the second KOEO test")
                ' Messages still holds the first run's message, so the second run adds two: the
                ' end of the read, then the missing table. Codes is not called after this, since
                ' it needs the table.
                Assert.Equal({"Считывание кодов окончено", "Файл EECIV_faults.txt не найден!"}, Messages.Skip(1))
                AssertIdle(window)
            End Sub)
    End Sub

    <Fact>
    Public Sub OutputStateTest_FollowsKoeoCodesForItsTicks()
        Run(Sub()
                Dim window = Start(shortKoeoSignal)
                Click(window.cmdKOEO)
                window.chkAct.Checked = True
                Click(window.cmdKOEOstart)
                WaitFor(Function() window.txtMessage.Text.StartsWith("Начался OUTPUT STATE TEST"), "the output state test")
                Assert.Equal({"023", "010", "041"}, Codes(window.txtFaults))
                Assert.True(window.ActTimer.Enabled And window.cmdCancel.Enabled)
                Assert.Empty(Messages)
                ' Counter is program module state. It is set directly while ActTimer runs, and the
                ' test then only waits for the end message.
                Counter = 23990
                WaitFor(Function() Messages.Any(), "the end of the output state test")
                Assert.Equal({"OUTPUT STATE TEST закончен"}, Messages)
                AssertIdle(window)
            End Sub)
    End Sub

    <Fact>
    Public Sub Koer_GivesEngineTypeThrottlePromptAndCodes()
        Run(Sub()
                ' Start applies ShortTiming, so 2000 ms is 200 ticks, past SeparatB's 100. The
                ' three pulses identify the engine, and the single pulse after them brings the
                ' throttle prompt before codes 112 and 23.
                Dim window = Start(koerStart & Code("112", CodePause) & Code("23", 0))
                Click(window.cmdKOER)
                Assert.Contains("Нажмите кноапку Запуск KOER", window.txtMessage.Text)
                Click(window.cmdKOERStart)
                WaitFor(Function() window.txtFaults.Text = "Двигатель 6 цилиндров" & vbNewLine, "the engine type")
                WaitFor(Function() window.txtMessage.Text = "Нажмите на газ до половины и отпустите педаль!!", "the throttle prompt")
                WaitFor(Function() Messages.Any(), "the end of the KOER test")
                Assert.Equal({"Считывание кодов окончено"}, Messages)
                Assert.Equal({"112", "023"}, Codes(window.txtFaults))
                AssertIdle(window)
            End Sub)
    End Sub

    <Fact>
    Public Sub Balance_FollowsKoerCodesAndDescribesResult()
        Run(Sub()
                ' After 23 the signal stays off for 7500 ms, and the single code after that is
                ' expected back as 200, under the balance heading.
                Dim window = Start(koerStart & Code("23", 7500) & Code("2", 0))
                Click(window.cmdKOER)
                window.chkBal.Checked = True
                Click(window.cmdKOERStart)
                WaitFor(Function() window.txtMessage.Text.StartsWith("Начался тест баланса цилиндров"), "the balance test")
                Assert.True(window.balansTimer.Enabled)
                WaitFor(Function() Messages.Any(), "the end of the balance test")
                Assert.Equal({"Тест баланса цилиндров окончен"}, Messages)
                Dim lines = window.txtFaults.Lines
                Assert.Equal({"023", "200"}, Codes(window.txtFaults))
                ' The heading line stands just before the line that starts with 200.
                Assert.Equal("Тест баланса цилиндров", lines(Array.FindIndex(lines, Function(line) line.StartsWith("200")) - 1))
                AssertIdle(window)

                ' The table gone after the start: both reads still end.
                LeaveTableFolder()
                Click(window.cmdKOER)
                Click(window.cmdKOERStart)
                ' The recording alone plays 300+2500+2600+8600+300 = 14300 ms, and this run holds
                ' two reads, so the wait is raised from 30 to 60 seconds.
                WaitFor(Function() Messages.Count = 4, "the end of the second balance test", 60)
                Assert.Equal({"Файл EECIV_faults.txt не найден!", "Тест баланса цилиндров окончен", "Файл EECIV_faults.txt не найден!"}, Messages.Skip(1))
                AssertIdle(window)
            End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_StopsRunningTestAndClosesPort()
        Run(Sub()
                Dim window = Start(koeoSignal)
                Click(window.cmdKOEO)
                Click(window.cmdKOEOstart)
                ' txtPulse showing a 1 means the first pulse was seen, so Cancel comes while the
                ' test is running.
                WaitFor(Function() window.txtPulse.Text.Contains("1"), "the first pulse")
                Click(window.cmdCancel)
                AssertIdle(window)
            End Sub)
    End Sub

    <Fact>
    Public Sub Results_ShowsLastKoeoAndKoerAndSavesThemInLowerCase()
        Run(Sub()
                Dim window = Start(shortKoeoSignal)
                Click(window.cmdKOEO)
                Click(window.cmdKOEOstart)
                WaitFor(Function() Messages.Count = 1, "the end of the KOEO test")
                ' The file is rewritten between tests. The KOER start reopens the port, so it
                ' plays this new recording, and chkWoEngID lets it start straight with the code.
                Record(Lead & Code("12", 0))
                Click(window.cmdKOER)
                window.chkWoEngID.Checked = True
                Click(window.cmdKOERStart)
                WaitFor(Function() Messages.Count = 2, "the end of the KOER test")

                Click(window.cmdFaultsRec)
                Dim results = Application.OpenForms.OfType(Of FormFaults)().Single()
                Assert.StartsWith("Результаты теста KOEO", results.txtKOEOfaults.Text)
                Assert.Equal({"023", "010", "041"}, Codes(results.txtKOEOfaults))
                Assert.StartsWith("Результаты теста KOER", results.txtKOERfaults.Text)
                Assert.Equal({"012"}, Codes(results.txtKOERfaults))

                Dim saved = IO.Path.Combine(IO.Path.GetTempPath(), "FordAdapter.Tests.results.txt")
                IO.File.Delete(saved)
                ' The save dialog is modal, so Click doesn't return until the dialog closes. This
                ' timer ticks inside the dialog's loop; it stops first so it acts only once, then
                ' fills in the file name and presses Save through the dialog's private fields,
                ' which Field finds by walking up the base types.
                Dim answer As New Timer With {.Interval = 200}
                AddHandler answer.Tick, Sub()
                                            answer.Stop()
                                            CType(Field(results.SaveFileDialog1, "fileNameComboBox"), ComboBox).Text = saved
                                            CType(Field(results.SaveFileDialog1, "openSaveButton"), Button).PerformClick()
                                        End Sub
                answer.Start()
                Click(results.cmdSave)
                ' The saved file holds each box lower-cased, each followed by a line feed.
                Assert.Equal(results.txtKOEOfaults.Text.ToLower() & vbLf & results.txtKOERfaults.Text.ToLower() & vbLf,
                             IO.File.ReadAllText(saved))
                Click(results.cmdExit)
                Assert.False(results.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Debug_LblInvShowsBoxesThatTimerFills()
        Run(Sub()
                Dim window = Start(Lead & Code("23", CodePause) & Code("1", 0))
                Dim boxes() As TextBox = {window.txtDebugFaults, window.txtMsg, window.txtPulse, window.txtPause,
                                          window.txtImpulse, window.txtNonStPause, window.txtMassiv}
                Assert.DoesNotContain(boxes, Function(box) box.Visible)
                Click(window.lblInv)
                Assert.All(boxes, Sub(box) Assert.True(box.Visible))
                Click(window.cmdKOEO)
                Click(window.cmdKOEOstart)
                ' The debug boxes show the raw digits as read, without the zero the table codes
                ' carry.
                WaitFor(Function() window.txtDebugFaults.Text = "23" & vbNewLine, "the raw code")
                Assert.Equal("23", window.txtMsg.Text)
                Assert.StartsWith("DlinPause:", window.txtPause.Text)
                Assert.StartsWith("Impulse:", window.txtImpulse.Text)
                ' Cancel stops the test once the raw code is checked, so the rest of the recording
                ' is not waited out.
                Click(window.cmdCancel)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_ButtonOrClosingMainWindowEndsProgram()
        Run(Sub()
                Dim window = Start(koeoSignal)
                Click(window.cmdExit)
                Assert.Empty(Application.OpenForms)
                ' Start opens a new splash, so the program starts again after the exit button has
                ' ended it.
                window = Start(koeoSignal)
                window.Close()
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub
End Class
