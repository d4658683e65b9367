''' <summary>
''' The rules of the decoders and their error paths that the job tests don't take.
''' </summary>
Public Class DecoderRuleTests

    <Fact>
    Public Sub Koeo_DropsShortPulsesAndKeepsCountOverPausesOutsideRanges()
        Run(Sub()
                ' A pulse before a pause longer than SeparatB, then digit 2 with a 20 ms pulse inside
                ' it, then one pulse and two more across a 440 ms pause, which no range holds.
                Dim window = Start(Lead & "1 100" & vbLf & "0 1500" & vbLf &
                                   "1 100" & vbLf & "0 50" & vbLf & "1 20" & vbLf & "0 50" & vbLf & "1 100" & vbLf & "0 300" & vbLf &
                                   "1 100" & vbLf & "0 440" & vbLf & Code("2", SeparatorPause) &
                                   Code("1", SeparatorPause) & Code("41", 0))
                Click(window.cmdKOEO)
                Click(window.cmdKOEOstart)
                WaitFor(Function() Messages.Any(), "the end of the KOEO test")
                Assert.Equal({"023", "010", "041"}, Codes(window.txtFaults))
            End Sub)
    End Sub

    <Fact>
    Public Sub Koeo_EndsNonStandardAfter1100TicksWithNothingPending()
        Run(Sub()
                Dim window = Start(Lead & Code("23", SeparatorPause) & Code("1", 0))
                Click(window.cmdKOEO)
                Click(window.cmdKOEOstart)
                WaitFor(Function() Messages.Any(), "the end of the KOEO test")
                Assert.StartsWith("Считывание кодов окончено" & vbNewLine & "Не стандартное завершение", Messages.Single())
                Assert.Equal({"023", "010"}, Codes(window.txtFaults))
                AssertIdle(window)
            End Sub)
    End Sub

    <Fact>
    Public Sub Koer_WithoutEngineIdentificationKeepsFirstDigit()
        Run(Sub()
                ' Digits 2 s apart, as the default SredA/SredB expect: longer than the 1.5 s that
                ' ends the engine identification.
                Dim window = Start(Lead & Code("23", 0, 2000), {"4", "16", "150", "250", "350", "450", "550", "650"})
                Click(window.cmdKOER)
                window.chkWoEngID.Checked = True
                Click(window.cmdKOERStart)
                WaitFor(Function() Messages.Any(), "the end of the KOER test")
                Assert.Equal({"023"}, Codes(window.txtFaults))
                Assert.DoesNotContain("Двигатель", window.txtFaults.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Koeo_PortThatCannotBeOpenedEndsProgram()
        Run(Sub()
                Dim window = Start(Lead)
                Environment.SetEnvironmentVariable("MSCOMM_COM1", "/nonexistent/COM1")
                Click(window.cmdKOEO)
                Assert.Equal({"Неизвестный сбой, возможно проблемы с COM портом!"}, Messages)
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub
End Class
