''' <summary>
''' Module-level state shared across forms; the splash form's OK handler fills the port number and
''' eight timing values before showing the main form.
''' </summary>
Module main
    ''' <summary>
    ''' 1 to 4 for COM1 to COM4, 0 for any other text.
    ''' </summary>
    Public PortNumber As Integer
    ''' <summary>
    ''' If a later box fails CShort, earlier values stay updated.
    ''' </summary>
    Public KorA As Short
    Public KorB As Short
    Public SredA As Short
    Public SredB As Short
    Public DlinA As Short
    Public DlinB As Short
    Public SeparatA As Short
    Public SeparatB As Short
    Public Faults(200) As String
    Public KOERFaults(200) As String
    Public Balans(10) As String
    Public CodeAll As String
    Public Counter As Integer = 0
    Public timePause As Long = 0
    Public timeImpulse As Long = 0
    Public I As Short = 0
    Public Separator As Short = 0
    Public flagSeparator As Boolean = False
    Public pulse As Integer = 0
    Public EngineID As Boolean = False
    Public GasPrompted As Boolean = False
    Public flagGasPrompted As Boolean = False
    Public strKOEOFaults As String = ""
    Public strKOERFaults As String = ""
End Module
