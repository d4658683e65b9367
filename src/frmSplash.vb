Partial Public Class frmSplash

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim fmMain As New frmMain

        Select Case spsPort.Text
            Case "COM1"
                PortNumber = 1
            Case "COM2"
                PortNumber = 2
            Case "COM3"
                PortNumber = 3
            Case "COM4"
                PortNumber = 4
            Case Else
                PortNumber = 0
        End Select

        ' Each box must hold a whole number from -32768 to 32767, or CShort throws and the values
        ' are refused before the port is checked. The values are read even when the boxes are
        ' hidden.
        Try
            KorA = CShort(Me.txtKorA.Text)
            KorB = CShort(Me.txtKorB.Text)
            SredA = CShort(Me.txtSredA.Text)
            SredB = CShort(Me.txtSredB.Text)
            DlinA = CShort(Me.txtDlinA.Text)
            DlinB = CShort(Me.txtDlinB.Text)
            SeparatA = CShort(Me.txtSeparatA.Text)
            SeparatB = CShort(Me.txtSeparatB.Text)
        Catch exc As SystemException
            MsgBox(" Неправильное значение тайминга!")
            fmMain.Dispose()
            Exit Sub
        End Try

        ' Only COM1 to COM4 set PortNumber; any other text sets it to 0.
        If Not (PortNumber = 1 Or PortNumber = 2 Or PortNumber = 3 Or PortNumber = 4) Then
            MsgBox(" Неправильный номер COM-порта!")
            fmMain.Dispose()
            Exit Sub
        End If

        fmMain.comPort.CommPort = CShort(PortNumber)

        ' The port is opened only as a test and closed again so the main window can open it
        ' itself.
        Try
            fmMain.comPort.PortOpen = True
        Catch exc As System.Runtime.InteropServices.COMException
            MsgBox(" Неправильный номер COM-порта!")
            fmMain.Dispose()
            Exit Sub
        End Try

        fmMain.comPort.PortOpen = False

        fmMain.Show()
        Me.Hide()

    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim path As String = System.IO.Directory.GetCurrentDirectory + "\EECIV_faults.txt"
        If System.IO.File.Exists(path) = False Then
            MsgBox("Файл EECIV_faults.txt не найден!")
            Application.Exit()
        End If

        cmdOK.Select()
        lblVer.Text = "Версия 1.0.1"
    End Sub

    ''' <summary>
    ''' Clicking this label shows the timing boxes.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        txtDlinA.Visible = True
        txtDlinB.Visible = True
        txtKorA.Visible = True
        txtKorB.Visible = True
        txtSeparatA.Visible = True
        txtSeparatB.Visible = True
        txtSredA.Visible = True
        txtSredB.Visible = True
    End Sub

End Class
