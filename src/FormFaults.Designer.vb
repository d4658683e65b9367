<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFaults
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtKOEOfaults As System.Windows.Forms.TextBox
    Friend WithEvents txtKOERfaults As System.Windows.Forms.TextBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtKOEOfaults = New System.Windows.Forms.TextBox()
        Me.txtKOERfaults = New System.Windows.Forms.TextBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'txtKOEOfaults
        '
        Me.txtKOEOfaults.Location = New System.Drawing.Point(12, 12)
        Me.txtKOEOfaults.Multiline = True
        Me.txtKOEOfaults.Name = "txtKOEOfaults"
        Me.txtKOEOfaults.ReadOnly = True
        Me.txtKOEOfaults.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtKOEOfaults.Size = New System.Drawing.Size(520, 170)
        '
        'txtKOERfaults
        '
        Me.txtKOERfaults.Location = New System.Drawing.Point(12, 190)
        Me.txtKOERfaults.Multiline = True
        Me.txtKOERfaults.Name = "txtKOERfaults"
        Me.txtKOERfaults.ReadOnly = True
        Me.txtKOERfaults.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtKOERfaults.Size = New System.Drawing.Size(520, 170)
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(344, 372)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(92, 26)
        Me.cmdSave.Text = "Сохранить"
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(440, 372)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(92, 26)
        Me.cmdExit.Text = "Выход"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "Текстовые файлы (*.txt)|*.txt"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 368)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabStop = False
        '
        'FormFaults
        '
        Me.ClientSize = New System.Drawing.Size(544, 410)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtKOERfaults)
        Me.Controls.Add(Me.txtKOEOfaults)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormFaults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Результаты тестов"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
