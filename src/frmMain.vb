Option Explicit On
Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "--- Processing ---"

    ''' <summary>
    ''' Prepares the key-on engine-off test by showing instructions, locking the other test button
    ''' and opening the serial port. Decoding does not start until cmdKOEOstart is pressed. Any
    ''' error in this handler, including a port that cannot be opened, shows a message and ends the
    ''' application.
    ''' </summary>
    Private Sub cmdKOEO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKOEO.Click
        On Error GoTo Error1
        WarningText()
        Me.txtMessage.Text = "На автомобилях с дизельным двигателем держите дроссель нажатым до пола в ходе данного теста." + vbCrLf +
                             "Убедитесь, что двигатель погрет до рабочей температуры. Если вы сомневаетесь в этом, то запустите двигатель на 2000 об/м на 2 минуты" + vbCrLf +
                        ".Выключите зажигание и подождите 10 секунд для выключения системы. Убедитесь, что кондиционер выключен и коробка передач установлена в положение Park (для автомата) или нейтраль (для ручной коробки передач)." + vbCrLf +
                             "Нажмите кноапку Запуск KOEO и включите зажигание." + vbCrLf +
                        "ДВИГАТЕЛЬ НЕ ЗАВОДИТЬ!"
        Me.cmdKOER.Enabled = False
        Me.cmdKOEO.Enabled = False
        Me.cmdCancel.Enabled = True
        Me.lblTimer.Visible = True
        Me.txtTest.Text = "KOEO" + vbCrLf +
                   "тест"
        Me.cmdKOEOstart.Enabled = True
        Me.cmdKOEOstart.Select()
        Me.chkAct.Enabled = True
        Me.lblAct.Enabled = True
        ' DTR is held off while the port opens and raised only afterwards, so DTR goes high after
        ' the port is already open.
        Me.comPort.DTREnable = False
        Me.comPort.PortOpen = True
        Me.comPort.DTREnable = True
        Exit Sub
Error1:
        MsgBox("Неизвестный сбой, возможно проблемы с COM портом!")
        Application.Exit()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Closing the main form ends the whole application, including any other open windows such as
    ''' the faults form.
    ''' </summary>
    Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Application.Exit()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Call Cancel()

    End Sub

    ''' <summary>
    ''' Resets every piece of decoder state the KOEO timer reads before starting it. A leftover
    ''' pulse count, pause length or partial code from an earlier run would otherwise be merged into
    ''' the first code.
    ''' </summary>
    Private Sub cmdKOEOstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKOEOstart.Click
        On Error GoTo Error1
        For Index As Int16 = 0 To 199
            Faults(Index) = ""
        Next
        strKOEOFaults = ""
        Me.txtMessage.Text = "Тест KOEO запущен "
        I = 0
        Separator = 0
        flagSeparator = False
        pulse = 0
        timePause = 0
        timeImpulse = 0
        CodeAll = ""
        Counter = 0
        Me.cmdCancel.Select()
        Me.cmdKOEOstart.Enabled = False
        Me.cmdFaultsRec.Enabled = False
        Me.lblTimer.Text = ""
        ' The timer is enabled last, so its first tick already sees the cleared state.
        Me.KOEOTimer.Enabled = True
        Exit Sub
Error1:
        MsgBox("Неизвестный сбой!")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Runs once per tick while the KOEO test is active and decodes the DSR line by counting ticks.
    ''' Low ticks are handled first: end-of-stream detection and then pulse counting. High ticks
    ''' then classify the pause that just ended. The pulse and pause widths are compared with the
    ''' KorA/KorB, SredA/SredB, DlinA/DlinB and SeparatA/SeparatB ranges.
    ''' </summary>
    Private Sub KOEOTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles KOEOTimer.Elapsed
        Dim time As Integer
        Dim IsDsrLow As Boolean = False
        Dim IsDsrHigh As Boolean = False
        Me.txtPulse.Text = "Pulse: " + Str(pulse)
        Me.txtImpulse.Text = "Impulse: " + Str(timeImpulse)
        Counter = Counter + 1
        ' The elapsed display treats 100 ticks as one second. For example, Counter 250 gives
        ' Int(2.5) = 2 and shows "2 сек".
        time = Int(Counter / 100)
        Me.lblTimer.Text = time & " сек"

        If Me.comPort.DSRHolding Then
            IsDsrHigh = True
            timeImpulse = timeImpulse + 1
            Me.lblInd.Visible = True
        Else
            IsDsrHigh = False

        End If

        If Not Me.comPort.DSRHolding Then
            IsDsrLow = True
            timePause = timePause + 1
            ' End of stream is only detected after the separator has been seen. With a partial
            ' code in CodeAll, the branch below fires at tick 601 of a pause. With CodeAll empty,
            ' only this branch can fire, at tick 1101, and it reports a nonstandard end.
            If timePause > 1100 And flagSeparator = True Then
                CodeAll = CodeAll + CStr(pulse)
                Me.txtMsg.Text = CodeAll
                txtDebugFaults.Text = txtDebugFaults.Text + CodeAll + vbNewLine
                Faults(I) = CodeAll
                CodeAll = ""
                Me.KOEOTimer.Enabled = False
                ' With the actuator box checked, OST runs ReadCodes itself and starts the actuator
                ' timer, so the port stays open and Cancel is not called here.
                If chkAct.Checked = True Then

                    Call OST()
                    Exit Sub

                End If

                MsgBox(" Считывание кодов окончено" + vbNewLine + "Не стандартное завершение считывания. Взможен сбой в блоке управления или автомобиль до 1988г.")
                Me.txtFaults.Text = ""
                Call ReadCodes()
                Call Cancel()

                Exit Sub

            ElseIf timePause > 600 And CodeAll <> "" And flagSeparator = True Then
                CodeAll = CodeAll + CStr(pulse)
                Me.txtMsg.Text = CodeAll
                txtDebugFaults.Text = txtDebugFaults.Text + CodeAll + vbNewLine
                Faults(I) = CodeAll
                CodeAll = ""
                Me.KOEOTimer.Enabled = False
                If chkAct.Checked = True Then

                    Call OST()
                    Exit Sub

                End If

                MsgBox(" Считывание кодов окончено ")
                Me.txtFaults.Text = ""
                Call ReadCodes()
                Call Cancel()


                Exit Sub

            End If
            Me.lblInd.Visible = False
        Else
            IsDsrLow = False
        End If

        ' timeImpulse holds the length of the high run that just ended. Only a width strictly
        ' between KorA and KorB counts as one pulse; a shorter or longer high run is dropped.
        If IsDsrLow Then
            If timeImpulse > KorA And timeImpulse < KorB Then
                pulse = pulse + 1
                timeImpulse = 0
            End If
            ' timeImpulse is cleared on every low tick, so each high run is judged once, on the
            ' first low tick after it.
            timeImpulse = 0
        End If


        ' On a high tick, timePause holds the length of the low run just before it. Its range
        ' decides what that gap meant: noise, a gap between pulses, the end of a digit, the end of
        ' a code, or the separator.
        If IsDsrHigh Then
            ' Cases are tested in order and the first match wins. A pause that lies between two
            ' ranges matches no case and is only cleared by the reset after the Select.
            Select Case timePause
                Case Is < KorA
                    Me.txtNonStPause.Text = "МеньшеМин: " + Str(timePause)
                    timePause = 0
                Case KorA To KorB
                    Me.txtPause.Text = "KorPause: " + Str(timePause)
                    timePause = 0
                ' A medium pause ends a digit. For example, three counted pulses followed by a
                ' pause in SredA..SredB append "3" to CodeAll. A zero count adds nothing.
                Case SredA To SredB
                    Me.txtPause.Text = "SredPause: " + Str(timePause)
                    timePause = 0
                    If pulse <> 0 Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                    End If
                    pulse = 0
                Case DlinA To DlinB
                    Me.txtPause.Text = "DlinPause: " + Str(timePause)
                    timePause = 0
                    If pulse <> 0 Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                    End If
                    txtDebugFaults.Text = txtDebugFaults.Text + CodeAll + vbNewLine
                    Faults(I) = CodeAll
                    CodeAll = ""
                    I = I + 1
                    pulse = 0

                ' The first separator pause that follows a partial code closes that code and marks
                ' flagSeparator. This is the flag the end-of-stream checks above require. A
                ' separator seen while CodeAll is empty stores nothing and leaves the flag False.
                Case SeparatA To SeparatB
                    Me.txtPause.Text = "SeparatPause: " + Str(timePause)

                    If flagSeparator = False And CodeAll <> "" Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                        txtDebugFaults.Text = txtDebugFaults.Text + CodeAll + vbNewLine
                        Faults(I) = CodeAll
                        CodeAll = ""
                        I = I + 1
                        ' "010" is stored as an entry of its own between the codes before and
                        ' after the separator, and ReadCodes looks it up in the file like any
                        ' other code.
                        Faults(I) = "010"
                        I = I + 1
                        flagSeparator = True
                        Me.txtMsg.Text = "Hard codes is finish"
                    End If

                    timePause = 0
                    pulse = 0
                    CodeAll = ""
                ' A pause longer than the separator range discards any pulses counted so far.
                Case Is > SeparatB
                    Me.txtNonStPause.Text = "БольшеМакс " + Str(timePause)
                    timePause = 0
                    pulse = 0

            End Select
            ' This runs after every case, so the status text from the branch above is replaced at
            ' once and timePause is always zero when the next low run starts.
            Me.txtNonStPause.Text = "Середина " + Str(timePause)
            timePause = 0

        End If

    End Sub

    ''' <summary>
    ''' Returns the form to its idle state from any test. It stops all four timers, closes the port
    ''' and re-enables the test buttons and the faults button. It is called both by the Cancel
    ''' button and at the end of every test. An error here shows a message and ends the application.
    ''' </summary>
    Private Sub Cancel()
        On Error GoTo Error1
        Me.KOEOTimer.Enabled = False
        Me.KOERTimer.Enabled = False
        Me.balansTimer.Enabled = False
        Me.ActTimer.Enabled = False
        Me.comPort.PortOpen = False
        Me.cmdKOEOstart.Enabled = False
        Me.cmdKOERStart.Enabled = False
        Me.cmdFaultsRec.Enabled = True
        Me.txtMessage.Text = "Выберете тест"
        Me.cmdKOER.Enabled = True
        Me.cmdKOEO.Enabled = True
        Me.cmdCancel.Enabled = False
        Me.txtTest.Text = ""
        Me.lblTimer.Visible = False
        Me.chkBal.Enabled = False
        Me.chkWoEngID.Enabled = False
        Me.lblBal.Enabled = False
        Me.chkAct.Enabled = False
        Me.lblAct.Enabled = False
        Me.cmdKOEO.Select()
        Exit Sub
Error1:
        MsgBox("Неизвестный сбой, возможно проблемы с COM портом!")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Turns the KOEO codes in Faults(0..I) into text. For each entry it reopens EECIV_faults.txt,
    ''' scans it from the top and appends the first line whose first three characters equal the
    ''' code. An entry with no match adds nothing to txtFaults. On Resume Next, errors inside the
    ''' loop are skipped, apart from the open check below.
    ''' </summary>
    Private Sub ReadCodes()
        On Error Resume Next
        Dim Found As Boolean = False
        Me.txtMassiv.Text = ""
        Dim Index As Int16
        Dim FaultCode As String
        Dim FaultLine As String
        For Index = 0 To I
            ' Two-digit codes are left-padded to three, so "12" becomes "012" and matches a
            ' three-character key. One-character and empty entries are not padded.
            If Len(Faults(Index)) = 2 Then
                Faults(Index) = Faults(Index).PadLeft(3, "0"c)
            End If
            Found = False
            Me.txtMassiv.Text = Me.txtMassiv.Text & Faults(Index) & ","
            Err.Clear()
            ' The file is reopened for every code so each search starts at the first line. This
            ' costs one full open and scan per entry.
            FileOpen(1, System.IO.Directory.GetCurrentDirectory() & "\EECIV_faults.txt", OpenMode.Input)
            ' Under Resume Next a failed open would send every EOF test into the loop body.
            If Err.Number <> 0 Then
                MsgBox("Файл EECIV_faults.txt не найден!")
                Exit For
            End If
            Do While Not EOF(1)
                FaultLine = LineInput(1)
                ' Only the first three characters of a line are compared, and the whole line,
                ' description included, is what gets shown.
                FaultCode = FaultLine.Substring(0, 3)
                If Faults(Index) = FaultCode Then
                    Me.txtFaults.Text = Me.txtFaults.Text & FaultLine & vbCrLf
                    FileClose(1)
                    Found = True
                    Exit Do
                End If
            Loop
            FileClose(1)
        Next
        ' Builds the saved KOEO result from a header, the current time and the text now in
        ' txtFaults.
        strKOEOFaults = "Результаты теста KOEO  " & Now & vbCrLf & vbCrLf & Me.txtFaults.Text
    End Sub

    ''' <summary>
    ''' Same lookup as ReadCodes, but for KOERFaults. It uses file number 2 and writes its result to
    ''' strKOERFaults.
    ''' </summary>
    Private Sub ReadCodesKOER()
        On Error Resume Next
        Dim Found As Boolean = False
        Me.txtMassiv.Text = ""
        Dim Index As Int16
        Dim FaultCode As String
        Dim FaultLine As String
        For Index = 0 To I
            If Len(KOERFaults(Index)) = 2 Then
                KOERFaults(Index) = KOERFaults(Index).PadLeft(3, "0"c)
            End If
            Found = False
            Me.txtMassiv.Text = Me.txtMassiv.Text & KOERFaults(Index) & ","
            Err.Clear()
            FileOpen(2, System.IO.Directory.GetCurrentDirectory() & "\EECIV_faults.txt", OpenMode.Input)
            If Err.Number <> 0 Then
                MsgBox("Файл EECIV_faults.txt не найден!")
                Exit For
            End If
            Do While Not EOF(2)
                FaultLine = LineInput(2)
                FaultCode = FaultLine.Substring(0, 3)
                If KOERFaults(Index) = FaultCode Then
                    Me.txtFaults.Text = Me.txtFaults.Text & FaultLine & vbCrLf
                    FileClose(2)
                    Found = True
                    Exit Do
                End If
            Loop
            FileClose(2)
        Next
        strKOERFaults = "Результаты теста KOER  " & Now & vbCrLf & vbCrLf & Me.txtFaults.Text
    End Sub

    ''' <summary>
    ''' Looks up the cylinder balance results in the same file. Unlike the other lookups, it adds a
    ''' heading to txtFaults instead of starting from an empty box, so the KOER codes shown before
    ''' it remain above.
    ''' </summary>
    Private Sub ReadCodesBalans()
        On Error Resume Next
        Dim Found As Boolean = False
        Me.txtMassiv.Text = ""
        Me.txtFaults.Text = Me.txtFaults.Text & vbCrLf & "Тест баланса цилиндров" & vbCrLf
        Dim Index As Int16
        Dim FaultCode As String
        Dim FaultLine As String
        For Index = 0 To I
            ' Balance entries are right-padded, so "2" becomes "200" and an empty entry becomes
            ' "000".
            If Len(Balans(Index)) < 3 Then
                Balans(Index) = Balans(Index).PadRight(3, "0"c)
            End If
            Found = False
            Me.txtMassiv.Text = Me.txtMassiv.Text & Balans(Index) & ","
            Err.Clear()
            FileOpen(3, System.IO.Directory.GetCurrentDirectory() & "\EECIV_faults.txt", OpenMode.Input)
            If Err.Number <> 0 Then
                MsgBox("Файл EECIV_faults.txt не найден!")
                Exit For
            End If
            Do While Not EOF(3)
                FaultLine = LineInput(3)
                FaultCode = FaultLine.Substring(0, 3)
                If Balans(Index) = FaultCode Then
                    Me.txtFaults.Text = Me.txtFaults.Text & FaultLine & vbCrLf
                    FileClose(3)
                    Found = True
                    Exit Do
                End If
            Loop
            FileClose(3)
        Next
        ' This replaces the strKOERFaults string written by ReadCodesKOER. Because txtFaults still
        ' holds the KOER lines, the new string covers both the KOER and the balance results.
        strKOERFaults = "Результаты теста KOER  " & Now & vbCrLf & vbCrLf & Me.txtFaults.Text
    End Sub

    ''' <summary>
    ''' Prepares the key-on engine-running test. It enables the balance and "without engine type"
    ''' options, which only this test reads, and opens the port the same way as the KOEO handler.
    ''' </summary>
    Private Sub cmdKOER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKOER.Click
        On Error GoTo Error1
        WarningText()
        Me.txtMessage.Text = "Убедитесь, что двигатель погрет до рабочей температуры. Если вы сомневаетесь в этом, то запустите двигатель на 2000 об/м на 2 минуты." + vbCrLf +
                             "Выключите зажигание и подождите 10 секунд для выключения системы. Убедитесь, что кондиционер выключен и коробка передач установлена в положение Park (для автомата) или нейтраль (для ручной коробки передач)." + vbCrLf +
                             "Нажмите кноапку Запуск KOER и немедленно заведите двигатель." + vbCrLf
        Me.cmdKOER.Enabled = False
        Me.cmdKOEO.Enabled = False
        Me.cmdCancel.Enabled = True
        Me.txtTest.Text = "KOER" + vbCrLf +
                                      "тест"
        Me.cmdKOERStart.Enabled = True
        Me.cmdKOEOstart.Enabled = False
        Me.cmdKOERStart.Select()
        Me.lblTimer.Visible = True
        Me.chkBal.Enabled = True
        Me.chkWoEngID.Enabled = True
        Me.lblBal.Enabled = True
        Me.comPort.DTREnable = False
        Me.comPort.PortOpen = True
        Me.comPort.DTREnable = True
        Exit Sub
Error1:
        MsgBox("Неизвестный сбой, возможно проблемы с COM портом!")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Decodes the KOER stream tick by tick, like the KOEO timer. It first reads the engine-type
    ''' pulse group and raises the throttle prompt; it has no separator handling. The test ends on
    ''' the first pause longer than 600 ticks after a digit.
    ''' </summary>
    Private Sub KOERTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles KOERTimer.Elapsed
        Dim time As Integer
        Dim IsDsrLow As Boolean = False
        Dim Index As Int16
        Dim IsDsrHigh As Boolean = False
        Counter = Counter + 1
        time = Int(Counter / 100)
        Me.lblTimer.Text = time & " сек"
        Me.txtPulse.Text = "Pulse: " + Str(pulse)
        Me.txtImpulse.Text = "Impulse: " + Str(timeImpulse)


        If Me.comPort.DSRHolding Then
            IsDsrHigh = True
            timeImpulse = timeImpulse + 1
            Me.lblInd.Visible = True
        Else
            IsDsrHigh = False
        End If

        If Not Me.comPort.DSRHolding Then
            IsDsrLow = True
            timePause = timePause + 1
            ' After a run of pulses and more than 150 low ticks, the pulse count is read as the
            ' engine type. For example, 3 pulses shows six cylinders. A single pulse is not taken
            ' as an engine type. With the "without engine type" box checked, EngineID stays False,
            ' so the throttle prompt below is skipped too.
            If EngineID = False And pulse > 1 And timePause > 150 And chkWoEngID.Checked = False Then
                Select Case pulse
                    Case 2
                        Me.txtFaults.Text = "Двигатель 4 цилиндра" + vbNewLine
                    Case 3
                        Me.txtFaults.Text = "Двигатель 6 цилиндров" + vbNewLine
                    Case 4
                        Me.txtFaults.Text = "Двигатель 8 цилиндров" + vbNewLine
                    Case 5
                        Me.txtFaults.Text = "Дизельный двигатель" + vbNewLine
                    Case Is > 5
                        Me.txtFaults.Text = "Двигатель не определен" + vbNewLine
                End Select

                Me.txtMessage.Text = "Нажмите на педаль тормоза и поверните руль на 1/4 оборота." + vbNewLine +
                                      " Если автомобиль имеет AКПП нажмие кнопку O/D-off(Transmission Control Switch (TCS))." + vbNewLine + vbNewLine +
                                     "Если тип двигателя определен не правильно, выключите зажигание, отмените тест. Затем запустите его еще раз включив режим 'Без типа двигателя'"

                EngineID = True
                pulse = 0
            End If
            ' A single pulse after more than 225 ticks (about 2.25 s) of low, before any digit has
            ' been read, triggers the throttle prompt. GasPrompted stops it from repeating.
            If GasPrompted = False And pulse = 1 And EngineID = True And timePause > 225 And CodeAll = "" Then
                Me.txtMessage.Text = "Нажмите на газ до половины и отпустите педаль!!"
                GasPrompted = True
                pulse = 0

            End If

            ' Any partial code followed by more than 600 low ticks ends the KOER read. The current
            ' pulse count becomes the last digit and is stored at KOERFaults(I) without advancing
            ' I.
            If timePause > 600 And Len(CodeAll) >= 1 Then
                CodeAll = CodeAll + CStr(pulse)
                Me.txtMsg.Text = CodeAll
                KOERFaults(I) = CodeAll
                CodeAll = ""
                Me.KOERTimer.Enabled = False
                pulse = 0

                ' In the balance path txtFaults is not cleared before the lookup, so the
                ' engine-type line written above stays at the top of the results.
                If chkBal.Checked = True Then

                    Call ReadCodesKOER()
                    Me.txtMessage.Text = "Начался тест баланса цилиндров" + vbNewLine +
                                         "Нажмите несильно на газ и отпустите педаль"
                    CodeAll = ""
                    I = 0
                    For Index = 0 To 10
                        Balans(Index) = ""
                    Next
                    Me.txtTest.Text = "Баланс  тест  "
                    Me.balansTimer.Enabled = True
                    Exit Sub
                End If

                MsgBox(" Считывание кодов окончено ")
                Me.txtFaults.Text = ""
                Call ReadCodesKOER()
                Call Cancel()
                Exit Sub

            End If
            Me.lblInd.Visible = False
        Else
            IsDsrLow = False
        End If

        If IsDsrLow Then
            If timeImpulse > KorA And timeImpulse < KorB Then
                pulse = pulse + 1
                timeImpulse = 0
            End If
            timeImpulse = 0
        End If


        ' Same pause classification as in KOEO, but without the separator cases. Pauses longer
        ' than DlinB only fall through to the reset below.
        If IsDsrHigh Then
            Select Case timePause
                Case Is < KorA
                    Me.txtNonStPause.Text = "МеньшеМин: " + Str(timePause)
                    timePause = 0
                Case KorA To KorB
                    Me.txtPause.Text = "KorPause: " + Str(timePause)
                    timePause = 0
                Case SredA To SredB
                    Me.txtPause.Text = "SredPause: " + Str(timePause)
                    timePause = 0
                    If pulse <> 0 Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                    End If
                    pulse = 0
                Case DlinA To DlinB
                    Me.txtPause.Text = "DlinPause: " + Str(timePause)
                    timePause = 0
                    If pulse <> 0 Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                    End If
                    txtDebugFaults.Text = txtDebugFaults.Text + CodeAll + vbNewLine
                    KOERFaults(I) = CodeAll
                    CodeAll = ""
                    I = I + 1
                    pulse = 0
            End Select
            Me.txtNonStPause.Text = "Середина " + Str(timePause)
            timePause = 0

        End If

    End Sub

    ''' <summary>
    ''' Clears the KOER decoder state, including the EngineID and GasPrompted flags, so a second run
    ''' identifies the engine and prompts for throttle again.
    ''' </summary>
    Private Sub cmdKOERStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKOERStart.Click
        Dim Index As Int16
        For Index = 0 To 199
            KOERFaults(Index) = ""
        Next
        strKOERFaults = ""
        I = 0
        Separator = 0
        pulse = 0
        timePause = 0
        timeImpulse = 0
        CodeAll = ""
        EngineID = False
        GasPrompted = False
        flagGasPrompted = False
        Me.lblTimer.Text = ""
        Me.txtMessage.Text = ""
        Me.cmdCancel.Select()
        Me.cmdKOERStart.Enabled = False
        Me.cmdFaultsRec.Enabled = False
        Me.KOERTimer.Enabled = True
        ' Counter is reset after the timer is enabled, so a tick that lands in between may show
        ' one stray count before this line takes effect.
        Counter = 0
    End Sub

    ''' <summary>
    ''' Opens a new, non-modal FormFaults window on every click.
    ''' </summary>
    Private Sub cmdFaultsRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFaultsRec.Click
        Dim fmFaults As New FormFaults
        On Error Resume Next
        fmFaults.Show()

    End Sub

    ''' <summary>
    ''' Replaces whatever txtFaults held with the warning, so results from an earlier test disappear
    ''' when a new test is chosen.
    ''' </summary>
    Private Sub WarningText()
        Me.txtFaults.Text = "          Внимание!!!" + vbCrLf + vbCrLf +
            "Нажатие кнопки 'отменить' во время теста, приводит к стиранию кодов ошибок (DTC), если Вы хотите прервать тест не стирая кодов, то выключите зажигание, а потом нажимайте 'отменить'"

    End Sub
    ''' <summary>
    ''' Decodes the cylinder balance result after KOER, with the same pulse and pause counting. It
    ''' ends on a pause longer than 700 ticks once at least one pulse or digit has been read. The
    ''' results are stored in Balans and then looked up by ReadCodesBalans.
    ''' </summary>
    Private Sub balansTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles balansTimer.Elapsed
        Dim time As Integer
        Dim IsDsrLow As Boolean = False
        Dim IsDsrHigh As Boolean = False
        Counter = Counter + 1
        time = Int(Counter / 100)
        Me.lblTimer.Text = time & " сек"
        If Me.comPort.DSRHolding Then
            IsDsrHigh = True
            timeImpulse = timeImpulse + 1
            Me.lblInd.Visible = True
        Else
            IsDsrHigh = False
            Me.lblInd.Visible = False
        End If

        If Not Me.comPort.DSRHolding Then
            IsDsrLow = True
            timePause = timePause + 1
            ' The end needs either a counted pulse or a partial code. Silence alone with both
            ' empty keeps the timer running until the user cancels.
            If timePause > 700 And (pulse > 0 Or Len(CodeAll) >= 1) Then

                CodeAll = CodeAll + CStr(pulse)
                Me.txtMsg.Text = CodeAll
                Balans(I) = CodeAll
                CodeAll = ""
                Me.balansTimer.Enabled = False
                pulse = 0
                MsgBox(" Тест баланса цилиндров окончен ")
                Call ReadCodesBalans()
                Call Cancel()
                Exit Sub

            End If
        End If

        If IsDsrLow Then
            If timeImpulse > KorA And timeImpulse < KorB Then
                pulse = pulse + 1
                timeImpulse = 0
            End If
            timeImpulse = 0
        End If


        If IsDsrHigh Then
            Select Case timePause
                Case Is < KorA
                    Me.txtNonStPause.Text = "МеньшеМин: " + Str(timePause)
                    timePause = 0
                Case KorA To KorB
                    Me.txtPause.Text = "KorPause: " + Str(timePause)
                    timePause = 0
                Case SredA To SredB
                    Me.txtPause.Text = "SredPause: " + Str(timePause)
                    timePause = 0
                    If pulse <> 0 Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                    End If
                    pulse = 0
                ' Here the long-pause range ends at a fixed 680 ticks instead of DlinB. A longer
                ' pause ends no code and is only cleared by the reset below.
                Case DlinA To 680
                    Me.txtPause.Text = "DlinPause: " + Str(timePause)
                    timePause = 0
                    If pulse <> 0 Then
                        CodeAll = CodeAll + CStr(pulse)
                        Me.txtMsg.Text = CodeAll
                    End If
                    txtDebugFaults.Text = txtDebugFaults.Text + CodeAll + vbNewLine
                    Balans(I) = CodeAll
                    CodeAll = ""
                    I = I + 1
                    pulse = 0
            End Select
            Me.txtNonStPause.Text = "Середина " + Str(timePause)
            timePause = 0

        End If


    End Sub
    ''' <summary>
    ''' Starts the output state test after KOEO. It restarts the elapsed counter, shows the KOEO
    ''' codes through ReadCodes and enables ActTimer, which leaves the port open until it finishes.
    ''' </summary>
    Private Sub OST()
        Me.txtMessage.Text = "Начался OUTPUT STATE TEST" + vbNewLine +
                             "Несколько раз нажмите на педаль акселератора на 3/4 ее хода и отпустите"
        Counter = 0
        Me.txtFaults.Text = ""
        Call ReadCodes()
        Me.txtTest.Text = "Актуатор тест"
        Me.ActTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Only shows the DSR state and the elapsed time; no codes are decoded here.
    ''' </summary>
    Private Sub ActTimer_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles ActTimer.Elapsed
        Dim time As Integer
        Dim IsDsrHigh As Boolean = False
        Dim IsDsrLow As Boolean = False
        Counter = Counter + 1
        time = Int(Counter / 100)
        Me.lblTimer.Text = time & " сек"
        If Me.comPort.DSRHolding Then
            IsDsrHigh = True
            timeImpulse = timeImpulse + 1
            Me.lblInd.Visible = True
        Else
            IsDsrHigh = False
            Me.lblInd.Visible = False
        End If

        ' The test ends after 24000 ticks, which is 240 seconds at the display's 100 ticks per
        ' second. It then returns the form to idle through Cancel.
        If Counter > 24000 Then

            Me.ActTimer.Enabled = False
            MsgBox("OUTPUT STATE TEST закончен")
            Call Cancel()
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Shows the decoder's debug fields (raw codes, pulse and pause counts, the entry list) on the
    ''' main form.
    ''' </summary>
    Private Sub lblInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInv.Click
        Me.txtDebugFaults.Visible = True
        Me.txtMsg.Visible = True
        Me.txtPulse.Visible = True
        Me.txtPause.Visible = True
        Me.txtImpulse.Visible = True
        Me.txtNonStPause.Visible = True
        Me.txtMassiv.Visible = True
    End Sub

#End Region

End Class
