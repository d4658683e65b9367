''' <summary>
''' Replaces the wrapper of the MSComm serial-port ActiveX control, which needs COM and Windows,
''' with the members that FordAdapter's forms use. COMn is the path in the environment variable
''' MSCOMM_COM&lt;n&gt; where that is set, else /dev/ttyS&lt;n-1&gt;. A device under /dev is driven
''' through System.IO.Ports.SerialPort. Any other path names a recorded DSR signal that stands in
''' for the car: text, one run a line, "&lt;1|0&gt; &lt;milliseconds&gt;" (1 = DSR on), played
''' from the first DSRHolding read after the port opens; after the last line DSR stays off.
''' </summary>
Public Class AxMSComm
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Private device As System.IO.Ports.SerialPort
    Private runLevels As List(Of Boolean)
    Private runEnds As List(Of Long)
    Private clock As Stopwatch
    Private dtr As Boolean

    Public Property OcxState As System.Windows.Forms.AxHost.State
    Public Shadows Property RightToLeft As Boolean
    Public Property CommPort As Short

    Public Property DTREnable As Boolean
        Get
            Return dtr
        End Get
        Set(ByVal value As Boolean)
            dtr = value
            If device IsNot Nothing Then device.DtrEnable = value
        End Set
    End Property

    Public Property PortOpen As Boolean
        Get
            Return device IsNot Nothing Or runEnds IsNot Nothing
        End Get
        Set(ByVal value As Boolean)
            If Not value Then
                If device IsNot Nothing Then device.Close()
                device = Nothing
                runEnds = Nothing
                Exit Property
            End If
            If PortOpen Then Throw New System.Runtime.InteropServices.COMException("Port already open")
            Dim path As String = Environment.GetEnvironmentVariable("MSCOMM_COM" & CommPort)
            If String.IsNullOrEmpty(path) Then path = "/dev/ttyS" & (CommPort - 1)
            Try
                If path.StartsWith("/dev/") Then
                    Dim port As New System.IO.Ports.SerialPort(path)
                    port.DtrEnable = dtr
                    port.Open()
                    device = port
                Else
                    Dim levels As New List(Of Boolean)
                    Dim ends As New List(Of Long)
                    Dim total As Long = 0
                    For Each line As String In System.IO.File.ReadAllLines(path)
                        Dim parts() As String = line.Split(" "c)
                        total = total + CLng(parts(1))
                        levels.Add(parts(0) = "1")
                        ends.Add(total)
                    Next
                    runLevels = levels
                    runEnds = ends
                    clock = Nothing
                End If
            Catch exc As Exception
                Throw New System.Runtime.InteropServices.COMException(path & ": " & exc.Message)
            End Try
        End Set
    End Property

    Public ReadOnly Property DSRHolding As Boolean
        Get
            If device IsNot Nothing Then Return device.DsrHolding
            If runEnds Is Nothing Then Return False
            If clock Is Nothing Then clock = Stopwatch.StartNew()
            Dim now As Long = clock.ElapsedMilliseconds
            For index As Integer = 0 To runEnds.Count - 1
                If now < runEnds(index) Then Return runLevels(index)
            Next
            Return False
        End Get
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

End Class
