Partial Public Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtKorA As System.Windows.Forms.TextBox
    Friend WithEvents txtKorB As System.Windows.Forms.TextBox
    Friend WithEvents txtSredA As System.Windows.Forms.TextBox
    Friend WithEvents txtDlinA As System.Windows.Forms.TextBox
    Friend WithEvents txtDlinB As System.Windows.Forms.TextBox
    Friend WithEvents txtSeparatA As System.Windows.Forms.TextBox
    Friend WithEvents txtSeparatB As System.Windows.Forms.TextBox
    Friend WithEvents lblVer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents spsPort As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSredB As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtKorA = New System.Windows.Forms.TextBox
        Me.txtKorB = New System.Windows.Forms.TextBox
        Me.txtSredA = New System.Windows.Forms.TextBox
        Me.txtSredB = New System.Windows.Forms.TextBox
        Me.txtDlinA = New System.Windows.Forms.TextBox
        Me.txtDlinB = New System.Windows.Forms.TextBox
        Me.txtSeparatA = New System.Windows.Forms.TextBox
        Me.txtSeparatB = New System.Windows.Forms.TextBox
        Me.lblVer = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.spsPort = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.Text = "COM-порт:"
        '
        'spsPort
        '
        Me.spsPort.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4"})
        Me.spsPort.Location = New System.Drawing.Point(108, 17)
        Me.spsPort.Name = "spsPort"
        Me.spsPort.Size = New System.Drawing.Size(100, 21)
        Me.spsPort.SelectedIndex = 0
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(108, 52)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(100, 25)
        Me.cmdOK.Text = "OK"
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(12, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 18)
        Me.Label2.Text = "Настройка таймингов"
        '
        'txtKorA
        '
        Me.txtKorA.Location = New System.Drawing.Point(12, 170)
        Me.txtKorA.Name = "txtKorA"
        Me.txtKorA.Size = New System.Drawing.Size(44, 20)
        Me.txtKorA.Text = "30"
        Me.txtKorA.Visible = False
        '
        'txtKorB
        '
        Me.txtKorB.Location = New System.Drawing.Point(12, 196)
        Me.txtKorB.Name = "txtKorB"
        Me.txtKorB.Size = New System.Drawing.Size(44, 20)
        Me.txtKorB.Text = "70"
        Me.txtKorB.Visible = False
        '
        'txtSredA
        '
        Me.txtSredA.Location = New System.Drawing.Point(62, 170)
        Me.txtSredA.Name = "txtSredA"
        Me.txtSredA.Size = New System.Drawing.Size(44, 20)
        Me.txtSredA.Text = "150"
        Me.txtSredA.Visible = False
        '
        'txtSredB
        '
        Me.txtSredB.Location = New System.Drawing.Point(62, 196)
        Me.txtSredB.Name = "txtSredB"
        Me.txtSredB.Size = New System.Drawing.Size(44, 20)
        Me.txtSredB.Text = "250"
        Me.txtSredB.Visible = False
        '
        'txtDlinA
        '
        Me.txtDlinA.Location = New System.Drawing.Point(112, 170)
        Me.txtDlinA.Name = "txtDlinA"
        Me.txtDlinA.Size = New System.Drawing.Size(44, 20)
        Me.txtDlinA.Text = "350"
        Me.txtDlinA.Visible = False
        '
        'txtDlinB
        '
        Me.txtDlinB.Location = New System.Drawing.Point(112, 196)
        Me.txtDlinB.Name = "txtDlinB"
        Me.txtDlinB.Size = New System.Drawing.Size(44, 20)
        Me.txtDlinB.Text = "450"
        Me.txtDlinB.Visible = False
        '
        'txtSeparatA
        '
        Me.txtSeparatA.Location = New System.Drawing.Point(162, 170)
        Me.txtSeparatA.Name = "txtSeparatA"
        Me.txtSeparatA.Size = New System.Drawing.Size(44, 20)
        Me.txtSeparatA.Text = "550"
        Me.txtSeparatA.Visible = False
        '
        'txtSeparatB
        '
        Me.txtSeparatB.Location = New System.Drawing.Point(162, 196)
        Me.txtSeparatB.Name = "txtSeparatB"
        Me.txtSeparatB.Size = New System.Drawing.Size(44, 20)
        Me.txtSeparatB.Text = "650"
        Me.txtSeparatB.Visible = False
        '
        'lblVer
        '
        Me.lblVer.Location = New System.Drawing.Point(12, 225)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(150, 18)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(220, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.TabStop = False
        '
        'frmSplash
        '
        Me.AcceptButton = Me.cmdOK
        Me.ClientSize = New System.Drawing.Size(296, 252)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.spsPort)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtKorA)
        Me.Controls.Add(Me.txtKorB)
        Me.Controls.Add(Me.txtSredA)
        Me.Controls.Add(Me.txtSredB)
        Me.Controls.Add(Me.txtDlinA)
        Me.Controls.Add(Me.txtDlinB)
        Me.Controls.Add(Me.txtSeparatA)
        Me.Controls.Add(Me.txtSeparatB)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ford EEC-IV"
        Me.ResumeLayout(False)
    End Sub

End Class
