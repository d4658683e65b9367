Partial Class frmMain
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents KOERTimer As System.Timers.Timer
    Friend WithEvents KOEOTimer As System.Timers.Timer
    Friend WithEvents comPort As AxMSCommLib.AxMSComm
    Friend WithEvents cmdKOER As System.Windows.Forms.Button
    Friend WithEvents cmdKOEO As System.Windows.Forms.Button
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdKOEOstart As System.Windows.Forms.Button
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents lblInd As System.Windows.Forms.Label
    Friend WithEvents txtFaults As System.Windows.Forms.TextBox
    Friend WithEvents txtPulse As System.Windows.Forms.TextBox
    Friend WithEvents txtPause As System.Windows.Forms.TextBox
    Friend WithEvents txtImpulse As System.Windows.Forms.TextBox
    Friend WithEvents txtDebugFaults As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTest As System.Windows.Forms.TextBox
    Friend WithEvents txtNonStPause As System.Windows.Forms.TextBox
    Friend WithEvents cmdKOERStart As System.Windows.Forms.Button
    Friend WithEvents cmdFaultsRec As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkBal As System.Windows.Forms.CheckBox
    Friend WithEvents lblBal As System.Windows.Forms.Label
    Friend WithEvents balansTimer As System.Timers.Timer
    Friend WithEvents chkAct As System.Windows.Forms.CheckBox
    Friend WithEvents lblAct As System.Windows.Forms.Label
    Friend WithEvents ActTimer As System.Timers.Timer
    Friend WithEvents txtMassiv As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblInv As System.Windows.Forms.Label
    Friend WithEvents chkWoEngID As System.Windows.Forms.CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.KOERTimer = New System.Timers.Timer
        Me.KOEOTimer = New System.Timers.Timer
        Me.comPort = New AxMSCommLib.AxMSComm
        Me.cmdKOER = New System.Windows.Forms.Button
        Me.cmdKOEO = New System.Windows.Forms.Button
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdKOEOstart = New System.Windows.Forms.Button
        Me.lblTimer = New System.Windows.Forms.Label
        Me.txtMsg = New System.Windows.Forms.TextBox
        Me.lblInd = New System.Windows.Forms.Label
        Me.txtFaults = New System.Windows.Forms.TextBox
        Me.txtPulse = New System.Windows.Forms.TextBox
        Me.txtPause = New System.Windows.Forms.TextBox
        Me.txtImpulse = New System.Windows.Forms.TextBox
        Me.txtDebugFaults = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtTest = New System.Windows.Forms.TextBox
        Me.txtNonStPause = New System.Windows.Forms.TextBox
        Me.cmdKOERStart = New System.Windows.Forms.Button
        Me.cmdFaultsRec = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkBal = New System.Windows.Forms.CheckBox
        Me.lblBal = New System.Windows.Forms.Label
        Me.balansTimer = New System.Timers.Timer
        Me.lblAct = New System.Windows.Forms.Label
        Me.chkAct = New System.Windows.Forms.CheckBox
        Me.ActTimer = New System.Timers.Timer
        Me.txtMassiv = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblInv = New System.Windows.Forms.Label
        Me.chkWoEngID = New System.Windows.Forms.CheckBox
        CType(Me.KOERTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KOEOTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.balansTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KOERTimer
        '
        Me.KOERTimer.Interval = 10
        Me.KOERTimer.SynchronizingObject = Me
        '
        'KOEOTimer
        '
        Me.KOEOTimer.Interval = 10
        Me.KOEOTimer.SynchronizingObject = Me
        '
        'comPort
        '
        Me.comPort.AccessibleDescription = resources.GetString("comPort.AccessibleDescription")
        Me.comPort.AccessibleName = resources.GetString("comPort.AccessibleName")
        Me.comPort.Anchor = CType(resources.GetObject("comPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.comPort.BackgroundImage = CType(resources.GetObject("comPort.BackgroundImage"), System.Drawing.Image)
        Me.comPort.Dock = CType(resources.GetObject("comPort.Dock"), System.Windows.Forms.DockStyle)
        Me.comPort.Enabled = CType(resources.GetObject("comPort.Enabled"), Boolean)
        Me.comPort.Font = CType(resources.GetObject("comPort.Font"), System.Drawing.Font)
        Me.comPort.ImeMode = CType(resources.GetObject("comPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.comPort.Location = CType(resources.GetObject("comPort.Location"), System.Drawing.Point)
        Me.comPort.Name = "comPort"
        Me.comPort.OcxState = CType(resources.GetObject("comPort.OcxState"), System.Windows.Forms.AxHost.State)
        Me.comPort.RightToLeft = CType(resources.GetObject("comPort.RightToLeft"), Boolean)
        Me.comPort.Size = CType(resources.GetObject("comPort.Size"), System.Drawing.Size)
        Me.comPort.TabIndex = CType(resources.GetObject("comPort.TabIndex"), Integer)
        Me.comPort.Text = resources.GetString("comPort.Text")
        Me.comPort.Visible = CType(resources.GetObject("comPort.Visible"), Boolean)
        '
        'cmdKOER
        '
        Me.cmdKOER.AccessibleDescription = resources.GetString("cmdKOER.AccessibleDescription")
        Me.cmdKOER.AccessibleName = resources.GetString("cmdKOER.AccessibleName")
        Me.cmdKOER.Anchor = CType(resources.GetObject("cmdKOER.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdKOER.BackColor = System.Drawing.Color.IndianRed
        Me.cmdKOER.BackgroundImage = CType(resources.GetObject("cmdKOER.BackgroundImage"), System.Drawing.Image)
        Me.cmdKOER.Dock = CType(resources.GetObject("cmdKOER.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdKOER.Enabled = CType(resources.GetObject("cmdKOER.Enabled"), Boolean)
        Me.cmdKOER.FlatStyle = CType(resources.GetObject("cmdKOER.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdKOER.Font = CType(resources.GetObject("cmdKOER.Font"), System.Drawing.Font)
        Me.cmdKOER.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdKOER.Image = CType(resources.GetObject("cmdKOER.Image"), System.Drawing.Image)
        Me.cmdKOER.ImageAlign = CType(resources.GetObject("cmdKOER.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOER.ImageIndex = CType(resources.GetObject("cmdKOER.ImageIndex"), Integer)
        Me.cmdKOER.ImeMode = CType(resources.GetObject("cmdKOER.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdKOER.Location = CType(resources.GetObject("cmdKOER.Location"), System.Drawing.Point)
        Me.cmdKOER.Name = "cmdKOER"
        Me.cmdKOER.RightToLeft = CType(resources.GetObject("cmdKOER.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdKOER.Size = CType(resources.GetObject("cmdKOER.Size"), System.Drawing.Size)
        Me.cmdKOER.TabIndex = CType(resources.GetObject("cmdKOER.TabIndex"), Integer)
        Me.cmdKOER.Text = resources.GetString("cmdKOER.Text")
        Me.cmdKOER.TextAlign = CType(resources.GetObject("cmdKOER.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOER.Visible = CType(resources.GetObject("cmdKOER.Visible"), Boolean)
        '
        'cmdKOEO
        '
        Me.cmdKOEO.AccessibleDescription = resources.GetString("cmdKOEO.AccessibleDescription")
        Me.cmdKOEO.AccessibleName = resources.GetString("cmdKOEO.AccessibleName")
        Me.cmdKOEO.Anchor = CType(resources.GetObject("cmdKOEO.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdKOEO.BackColor = System.Drawing.Color.IndianRed
        Me.cmdKOEO.BackgroundImage = CType(resources.GetObject("cmdKOEO.BackgroundImage"), System.Drawing.Image)
        Me.cmdKOEO.Dock = CType(resources.GetObject("cmdKOEO.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdKOEO.Enabled = CType(resources.GetObject("cmdKOEO.Enabled"), Boolean)
        Me.cmdKOEO.FlatStyle = CType(resources.GetObject("cmdKOEO.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdKOEO.Font = CType(resources.GetObject("cmdKOEO.Font"), System.Drawing.Font)
        Me.cmdKOEO.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdKOEO.Image = CType(resources.GetObject("cmdKOEO.Image"), System.Drawing.Image)
        Me.cmdKOEO.ImageAlign = CType(resources.GetObject("cmdKOEO.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOEO.ImageIndex = CType(resources.GetObject("cmdKOEO.ImageIndex"), Integer)
        Me.cmdKOEO.ImeMode = CType(resources.GetObject("cmdKOEO.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdKOEO.Location = CType(resources.GetObject("cmdKOEO.Location"), System.Drawing.Point)
        Me.cmdKOEO.Name = "cmdKOEO"
        Me.cmdKOEO.RightToLeft = CType(resources.GetObject("cmdKOEO.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdKOEO.Size = CType(resources.GetObject("cmdKOEO.Size"), System.Drawing.Size)
        Me.cmdKOEO.TabIndex = CType(resources.GetObject("cmdKOEO.TabIndex"), Integer)
        Me.cmdKOEO.Text = resources.GetString("cmdKOEO.Text")
        Me.cmdKOEO.TextAlign = CType(resources.GetObject("cmdKOEO.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOEO.Visible = CType(resources.GetObject("cmdKOEO.Visible"), Boolean)
        '
        'txtMessage
        '
        Me.txtMessage.AccessibleDescription = resources.GetString("txtMessage.AccessibleDescription")
        Me.txtMessage.AccessibleName = resources.GetString("txtMessage.AccessibleName")
        Me.txtMessage.Anchor = CType(resources.GetObject("txtMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.AutoSize = CType(resources.GetObject("txtMessage.AutoSize"), Boolean)
        Me.txtMessage.BackColor = System.Drawing.SystemColors.MenuText
        Me.txtMessage.BackgroundImage = CType(resources.GetObject("txtMessage.BackgroundImage"), System.Drawing.Image)
        Me.txtMessage.Dock = CType(resources.GetObject("txtMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMessage.Enabled = CType(resources.GetObject("txtMessage.Enabled"), Boolean)
        Me.txtMessage.Font = CType(resources.GetObject("txtMessage.Font"), System.Drawing.Font)
        Me.txtMessage.ForeColor = System.Drawing.Color.Gold
        Me.txtMessage.ImeMode = CType(resources.GetObject("txtMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMessage.Location = CType(resources.GetObject("txtMessage.Location"), System.Drawing.Point)
        Me.txtMessage.MaxLength = CType(resources.GetObject("txtMessage.MaxLength"), Integer)
        Me.txtMessage.Multiline = CType(resources.GetObject("txtMessage.Multiline"), Boolean)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.PasswordChar = CType(resources.GetObject("txtMessage.PasswordChar"), Char)
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.RightToLeft = CType(resources.GetObject("txtMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMessage.ScrollBars = CType(resources.GetObject("txtMessage.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMessage.Size = CType(resources.GetObject("txtMessage.Size"), System.Drawing.Size)
        Me.txtMessage.TabIndex = CType(resources.GetObject("txtMessage.TabIndex"), Integer)
        Me.txtMessage.Text = resources.GetString("txtMessage.Text")
        Me.txtMessage.TextAlign = CType(resources.GetObject("txtMessage.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtMessage.Visible = CType(resources.GetObject("txtMessage.Visible"), Boolean)
        Me.txtMessage.WordWrap = CType(resources.GetObject("txtMessage.WordWrap"), Boolean)
        '
        'cmdExit
        '
        Me.cmdExit.AccessibleDescription = resources.GetString("cmdExit.AccessibleDescription")
        Me.cmdExit.AccessibleName = resources.GetString("cmdExit.AccessibleName")
        Me.cmdExit.Anchor = CType(resources.GetObject("cmdExit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.BackColor = System.Drawing.Color.IndianRed
        Me.cmdExit.BackgroundImage = CType(resources.GetObject("cmdExit.BackgroundImage"), System.Drawing.Image)
        Me.cmdExit.Dock = CType(resources.GetObject("cmdExit.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdExit.Enabled = CType(resources.GetObject("cmdExit.Enabled"), Boolean)
        Me.cmdExit.FlatStyle = CType(resources.GetObject("cmdExit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdExit.Font = CType(resources.GetObject("cmdExit.Font"), System.Drawing.Font)
        Me.cmdExit.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = CType(resources.GetObject("cmdExit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdExit.ImageIndex = CType(resources.GetObject("cmdExit.ImageIndex"), Integer)
        Me.cmdExit.ImeMode = CType(resources.GetObject("cmdExit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdExit.Location = CType(resources.GetObject("cmdExit.Location"), System.Drawing.Point)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = CType(resources.GetObject("cmdExit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdExit.Size = CType(resources.GetObject("cmdExit.Size"), System.Drawing.Size)
        Me.cmdExit.TabIndex = CType(resources.GetObject("cmdExit.TabIndex"), Integer)
        Me.cmdExit.Text = resources.GetString("cmdExit.Text")
        Me.cmdExit.TextAlign = CType(resources.GetObject("cmdExit.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdExit.Visible = CType(resources.GetObject("cmdExit.Visible"), Boolean)
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleDescription = resources.GetString("cmdCancel.AccessibleDescription")
        Me.cmdCancel.AccessibleName = resources.GetString("cmdCancel.AccessibleName")
        Me.cmdCancel.Anchor = CType(resources.GetObject("cmdCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.IndianRed
        Me.cmdCancel.BackgroundImage = CType(resources.GetObject("cmdCancel.BackgroundImage"), System.Drawing.Image)
        Me.cmdCancel.Dock = CType(resources.GetObject("cmdCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdCancel.Enabled = CType(resources.GetObject("cmdCancel.Enabled"), Boolean)
        Me.cmdCancel.FlatStyle = CType(resources.GetObject("cmdCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdCancel.Font = CType(resources.GetObject("cmdCancel.Font"), System.Drawing.Font)
        Me.cmdCancel.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = CType(resources.GetObject("cmdCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdCancel.ImageIndex = CType(resources.GetObject("cmdCancel.ImageIndex"), Integer)
        Me.cmdCancel.ImeMode = CType(resources.GetObject("cmdCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdCancel.Location = CType(resources.GetObject("cmdCancel.Location"), System.Drawing.Point)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = CType(resources.GetObject("cmdCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdCancel.Size = CType(resources.GetObject("cmdCancel.Size"), System.Drawing.Size)
        Me.cmdCancel.TabIndex = CType(resources.GetObject("cmdCancel.TabIndex"), Integer)
        Me.cmdCancel.Text = resources.GetString("cmdCancel.Text")
        Me.cmdCancel.TextAlign = CType(resources.GetObject("cmdCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdCancel.Visible = CType(resources.GetObject("cmdCancel.Visible"), Boolean)
        '
        'cmdKOEOstart
        '
        Me.cmdKOEOstart.AccessibleDescription = resources.GetString("cmdKOEOstart.AccessibleDescription")
        Me.cmdKOEOstart.AccessibleName = resources.GetString("cmdKOEOstart.AccessibleName")
        Me.cmdKOEOstart.Anchor = CType(resources.GetObject("cmdKOEOstart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdKOEOstart.BackColor = System.Drawing.Color.IndianRed
        Me.cmdKOEOstart.BackgroundImage = CType(resources.GetObject("cmdKOEOstart.BackgroundImage"), System.Drawing.Image)
        Me.cmdKOEOstart.Dock = CType(resources.GetObject("cmdKOEOstart.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdKOEOstart.Enabled = CType(resources.GetObject("cmdKOEOstart.Enabled"), Boolean)
        Me.cmdKOEOstart.FlatStyle = CType(resources.GetObject("cmdKOEOstart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdKOEOstart.Font = CType(resources.GetObject("cmdKOEOstart.Font"), System.Drawing.Font)
        Me.cmdKOEOstart.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdKOEOstart.Image = CType(resources.GetObject("cmdKOEOstart.Image"), System.Drawing.Image)
        Me.cmdKOEOstart.ImageAlign = CType(resources.GetObject("cmdKOEOstart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOEOstart.ImageIndex = CType(resources.GetObject("cmdKOEOstart.ImageIndex"), Integer)
        Me.cmdKOEOstart.ImeMode = CType(resources.GetObject("cmdKOEOstart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdKOEOstart.Location = CType(resources.GetObject("cmdKOEOstart.Location"), System.Drawing.Point)
        Me.cmdKOEOstart.Name = "cmdKOEOstart"
        Me.cmdKOEOstart.RightToLeft = CType(resources.GetObject("cmdKOEOstart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdKOEOstart.Size = CType(resources.GetObject("cmdKOEOstart.Size"), System.Drawing.Size)
        Me.cmdKOEOstart.TabIndex = CType(resources.GetObject("cmdKOEOstart.TabIndex"), Integer)
        Me.cmdKOEOstart.Text = resources.GetString("cmdKOEOstart.Text")
        Me.cmdKOEOstart.TextAlign = CType(resources.GetObject("cmdKOEOstart.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOEOstart.Visible = CType(resources.GetObject("cmdKOEOstart.Visible"), Boolean)
        '
        'lblTimer
        '
        Me.lblTimer.AccessibleDescription = resources.GetString("lblTimer.AccessibleDescription")
        Me.lblTimer.AccessibleName = resources.GetString("lblTimer.AccessibleName")
        Me.lblTimer.Anchor = CType(resources.GetObject("lblTimer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTimer.AutoSize = CType(resources.GetObject("lblTimer.AutoSize"), Boolean)
        Me.lblTimer.BackColor = System.Drawing.SystemColors.ControlText
        Me.lblTimer.Dock = CType(resources.GetObject("lblTimer.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTimer.Enabled = CType(resources.GetObject("lblTimer.Enabled"), Boolean)
        Me.lblTimer.Font = CType(resources.GetObject("lblTimer.Font"), System.Drawing.Font)
        Me.lblTimer.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblTimer.Image = CType(resources.GetObject("lblTimer.Image"), System.Drawing.Image)
        Me.lblTimer.ImageAlign = CType(resources.GetObject("lblTimer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTimer.ImageIndex = CType(resources.GetObject("lblTimer.ImageIndex"), Integer)
        Me.lblTimer.ImeMode = CType(resources.GetObject("lblTimer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTimer.Location = CType(resources.GetObject("lblTimer.Location"), System.Drawing.Point)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.RightToLeft = CType(resources.GetObject("lblTimer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTimer.Size = CType(resources.GetObject("lblTimer.Size"), System.Drawing.Size)
        Me.lblTimer.TabIndex = CType(resources.GetObject("lblTimer.TabIndex"), Integer)
        Me.lblTimer.Text = resources.GetString("lblTimer.Text")
        Me.lblTimer.TextAlign = CType(resources.GetObject("lblTimer.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblTimer.Visible = CType(resources.GetObject("lblTimer.Visible"), Boolean)
        '
        'txtMsg
        '
        Me.txtMsg.AccessibleDescription = resources.GetString("txtMsg.AccessibleDescription")
        Me.txtMsg.AccessibleName = resources.GetString("txtMsg.AccessibleName")
        Me.txtMsg.Anchor = CType(resources.GetObject("txtMsg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMsg.AutoSize = CType(resources.GetObject("txtMsg.AutoSize"), Boolean)
        Me.txtMsg.BackgroundImage = CType(resources.GetObject("txtMsg.BackgroundImage"), System.Drawing.Image)
        Me.txtMsg.Dock = CType(resources.GetObject("txtMsg.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMsg.Enabled = CType(resources.GetObject("txtMsg.Enabled"), Boolean)
        Me.txtMsg.Font = CType(resources.GetObject("txtMsg.Font"), System.Drawing.Font)
        Me.txtMsg.ImeMode = CType(resources.GetObject("txtMsg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMsg.Location = CType(resources.GetObject("txtMsg.Location"), System.Drawing.Point)
        Me.txtMsg.MaxLength = CType(resources.GetObject("txtMsg.MaxLength"), Integer)
        Me.txtMsg.Multiline = CType(resources.GetObject("txtMsg.Multiline"), Boolean)
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.PasswordChar = CType(resources.GetObject("txtMsg.PasswordChar"), Char)
        Me.txtMsg.ReadOnly = True
        Me.txtMsg.RightToLeft = CType(resources.GetObject("txtMsg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMsg.ScrollBars = CType(resources.GetObject("txtMsg.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMsg.Size = CType(resources.GetObject("txtMsg.Size"), System.Drawing.Size)
        Me.txtMsg.TabIndex = CType(resources.GetObject("txtMsg.TabIndex"), Integer)
        Me.txtMsg.Text = resources.GetString("txtMsg.Text")
        Me.txtMsg.TextAlign = CType(resources.GetObject("txtMsg.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtMsg.Visible = CType(resources.GetObject("txtMsg.Visible"), Boolean)
        Me.txtMsg.WordWrap = CType(resources.GetObject("txtMsg.WordWrap"), Boolean)
        '
        'lblInd
        '
        Me.lblInd.AccessibleDescription = resources.GetString("lblInd.AccessibleDescription")
        Me.lblInd.AccessibleName = resources.GetString("lblInd.AccessibleName")
        Me.lblInd.Anchor = CType(resources.GetObject("lblInd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblInd.AutoSize = CType(resources.GetObject("lblInd.AutoSize"), Boolean)
        Me.lblInd.BackColor = System.Drawing.SystemColors.ControlText
        Me.lblInd.Dock = CType(resources.GetObject("lblInd.Dock"), System.Windows.Forms.DockStyle)
        Me.lblInd.Enabled = CType(resources.GetObject("lblInd.Enabled"), Boolean)
        Me.lblInd.Font = CType(resources.GetObject("lblInd.Font"), System.Drawing.Font)
        Me.lblInd.ForeColor = System.Drawing.Color.Gold
        Me.lblInd.Image = CType(resources.GetObject("lblInd.Image"), System.Drawing.Image)
        Me.lblInd.ImageAlign = CType(resources.GetObject("lblInd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblInd.ImageIndex = CType(resources.GetObject("lblInd.ImageIndex"), Integer)
        Me.lblInd.ImeMode = CType(resources.GetObject("lblInd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblInd.Location = CType(resources.GetObject("lblInd.Location"), System.Drawing.Point)
        Me.lblInd.Name = "lblInd"
        Me.lblInd.RightToLeft = CType(resources.GetObject("lblInd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblInd.Size = CType(resources.GetObject("lblInd.Size"), System.Drawing.Size)
        Me.lblInd.TabIndex = CType(resources.GetObject("lblInd.TabIndex"), Integer)
        Me.lblInd.Text = resources.GetString("lblInd.Text")
        Me.lblInd.TextAlign = CType(resources.GetObject("lblInd.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblInd.Visible = CType(resources.GetObject("lblInd.Visible"), Boolean)
        '
        'txtFaults
        '
        Me.txtFaults.AccessibleDescription = resources.GetString("txtFaults.AccessibleDescription")
        Me.txtFaults.AccessibleName = resources.GetString("txtFaults.AccessibleName")
        Me.txtFaults.Anchor = CType(resources.GetObject("txtFaults.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFaults.AutoSize = CType(resources.GetObject("txtFaults.AutoSize"), Boolean)
        Me.txtFaults.BackColor = System.Drawing.SystemColors.MenuText
        Me.txtFaults.BackgroundImage = CType(resources.GetObject("txtFaults.BackgroundImage"), System.Drawing.Image)
        Me.txtFaults.Dock = CType(resources.GetObject("txtFaults.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFaults.Enabled = CType(resources.GetObject("txtFaults.Enabled"), Boolean)
        Me.txtFaults.Font = CType(resources.GetObject("txtFaults.Font"), System.Drawing.Font)
        Me.txtFaults.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.txtFaults.ImeMode = CType(resources.GetObject("txtFaults.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFaults.Location = CType(resources.GetObject("txtFaults.Location"), System.Drawing.Point)
        Me.txtFaults.MaxLength = CType(resources.GetObject("txtFaults.MaxLength"), Integer)
        Me.txtFaults.Multiline = CType(resources.GetObject("txtFaults.Multiline"), Boolean)
        Me.txtFaults.Name = "txtFaults"
        Me.txtFaults.PasswordChar = CType(resources.GetObject("txtFaults.PasswordChar"), Char)
        Me.txtFaults.ReadOnly = True
        Me.txtFaults.RightToLeft = CType(resources.GetObject("txtFaults.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFaults.ScrollBars = CType(resources.GetObject("txtFaults.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFaults.Size = CType(resources.GetObject("txtFaults.Size"), System.Drawing.Size)
        Me.txtFaults.TabIndex = CType(resources.GetObject("txtFaults.TabIndex"), Integer)
        Me.txtFaults.Text = resources.GetString("txtFaults.Text")
        Me.txtFaults.TextAlign = CType(resources.GetObject("txtFaults.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFaults.Visible = CType(resources.GetObject("txtFaults.Visible"), Boolean)
        Me.txtFaults.WordWrap = CType(resources.GetObject("txtFaults.WordWrap"), Boolean)
        '
        'txtPulse
        '
        Me.txtPulse.AccessibleDescription = resources.GetString("txtPulse.AccessibleDescription")
        Me.txtPulse.AccessibleName = resources.GetString("txtPulse.AccessibleName")
        Me.txtPulse.Anchor = CType(resources.GetObject("txtPulse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPulse.AutoSize = CType(resources.GetObject("txtPulse.AutoSize"), Boolean)
        Me.txtPulse.BackgroundImage = CType(resources.GetObject("txtPulse.BackgroundImage"), System.Drawing.Image)
        Me.txtPulse.Dock = CType(resources.GetObject("txtPulse.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPulse.Enabled = CType(resources.GetObject("txtPulse.Enabled"), Boolean)
        Me.txtPulse.Font = CType(resources.GetObject("txtPulse.Font"), System.Drawing.Font)
        Me.txtPulse.ImeMode = CType(resources.GetObject("txtPulse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPulse.Location = CType(resources.GetObject("txtPulse.Location"), System.Drawing.Point)
        Me.txtPulse.MaxLength = CType(resources.GetObject("txtPulse.MaxLength"), Integer)
        Me.txtPulse.Multiline = CType(resources.GetObject("txtPulse.Multiline"), Boolean)
        Me.txtPulse.Name = "txtPulse"
        Me.txtPulse.PasswordChar = CType(resources.GetObject("txtPulse.PasswordChar"), Char)
        Me.txtPulse.ReadOnly = True
        Me.txtPulse.RightToLeft = CType(resources.GetObject("txtPulse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPulse.ScrollBars = CType(resources.GetObject("txtPulse.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPulse.Size = CType(resources.GetObject("txtPulse.Size"), System.Drawing.Size)
        Me.txtPulse.TabIndex = CType(resources.GetObject("txtPulse.TabIndex"), Integer)
        Me.txtPulse.Text = resources.GetString("txtPulse.Text")
        Me.txtPulse.TextAlign = CType(resources.GetObject("txtPulse.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPulse.Visible = CType(resources.GetObject("txtPulse.Visible"), Boolean)
        Me.txtPulse.WordWrap = CType(resources.GetObject("txtPulse.WordWrap"), Boolean)
        '
        'txtPause
        '
        Me.txtPause.AccessibleDescription = resources.GetString("txtPause.AccessibleDescription")
        Me.txtPause.AccessibleName = resources.GetString("txtPause.AccessibleName")
        Me.txtPause.Anchor = CType(resources.GetObject("txtPause.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPause.AutoSize = CType(resources.GetObject("txtPause.AutoSize"), Boolean)
        Me.txtPause.BackgroundImage = CType(resources.GetObject("txtPause.BackgroundImage"), System.Drawing.Image)
        Me.txtPause.Dock = CType(resources.GetObject("txtPause.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPause.Enabled = CType(resources.GetObject("txtPause.Enabled"), Boolean)
        Me.txtPause.Font = CType(resources.GetObject("txtPause.Font"), System.Drawing.Font)
        Me.txtPause.ImeMode = CType(resources.GetObject("txtPause.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPause.Location = CType(resources.GetObject("txtPause.Location"), System.Drawing.Point)
        Me.txtPause.MaxLength = CType(resources.GetObject("txtPause.MaxLength"), Integer)
        Me.txtPause.Multiline = CType(resources.GetObject("txtPause.Multiline"), Boolean)
        Me.txtPause.Name = "txtPause"
        Me.txtPause.PasswordChar = CType(resources.GetObject("txtPause.PasswordChar"), Char)
        Me.txtPause.ReadOnly = True
        Me.txtPause.RightToLeft = CType(resources.GetObject("txtPause.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPause.ScrollBars = CType(resources.GetObject("txtPause.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPause.Size = CType(resources.GetObject("txtPause.Size"), System.Drawing.Size)
        Me.txtPause.TabIndex = CType(resources.GetObject("txtPause.TabIndex"), Integer)
        Me.txtPause.Text = resources.GetString("txtPause.Text")
        Me.txtPause.TextAlign = CType(resources.GetObject("txtPause.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPause.Visible = CType(resources.GetObject("txtPause.Visible"), Boolean)
        Me.txtPause.WordWrap = CType(resources.GetObject("txtPause.WordWrap"), Boolean)
        '
        'txtImpulse
        '
        Me.txtImpulse.AccessibleDescription = resources.GetString("txtImpulse.AccessibleDescription")
        Me.txtImpulse.AccessibleName = resources.GetString("txtImpulse.AccessibleName")
        Me.txtImpulse.Anchor = CType(resources.GetObject("txtImpulse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtImpulse.AutoSize = CType(resources.GetObject("txtImpulse.AutoSize"), Boolean)
        Me.txtImpulse.BackgroundImage = CType(resources.GetObject("txtImpulse.BackgroundImage"), System.Drawing.Image)
        Me.txtImpulse.Dock = CType(resources.GetObject("txtImpulse.Dock"), System.Windows.Forms.DockStyle)
        Me.txtImpulse.Enabled = CType(resources.GetObject("txtImpulse.Enabled"), Boolean)
        Me.txtImpulse.Font = CType(resources.GetObject("txtImpulse.Font"), System.Drawing.Font)
        Me.txtImpulse.ImeMode = CType(resources.GetObject("txtImpulse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtImpulse.Location = CType(resources.GetObject("txtImpulse.Location"), System.Drawing.Point)
        Me.txtImpulse.MaxLength = CType(resources.GetObject("txtImpulse.MaxLength"), Integer)
        Me.txtImpulse.Multiline = CType(resources.GetObject("txtImpulse.Multiline"), Boolean)
        Me.txtImpulse.Name = "txtImpulse"
        Me.txtImpulse.PasswordChar = CType(resources.GetObject("txtImpulse.PasswordChar"), Char)
        Me.txtImpulse.ReadOnly = True
        Me.txtImpulse.RightToLeft = CType(resources.GetObject("txtImpulse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtImpulse.ScrollBars = CType(resources.GetObject("txtImpulse.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtImpulse.Size = CType(resources.GetObject("txtImpulse.Size"), System.Drawing.Size)
        Me.txtImpulse.TabIndex = CType(resources.GetObject("txtImpulse.TabIndex"), Integer)
        Me.txtImpulse.Text = resources.GetString("txtImpulse.Text")
        Me.txtImpulse.TextAlign = CType(resources.GetObject("txtImpulse.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtImpulse.Visible = CType(resources.GetObject("txtImpulse.Visible"), Boolean)
        Me.txtImpulse.WordWrap = CType(resources.GetObject("txtImpulse.WordWrap"), Boolean)
        '
        'txtDebugFaults
        '
        Me.txtDebugFaults.AccessibleDescription = resources.GetString("txtDebugFaults.AccessibleDescription")
        Me.txtDebugFaults.AccessibleName = resources.GetString("txtDebugFaults.AccessibleName")
        Me.txtDebugFaults.Anchor = CType(resources.GetObject("txtDebugFaults.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDebugFaults.AutoSize = CType(resources.GetObject("txtDebugFaults.AutoSize"), Boolean)
        Me.txtDebugFaults.BackgroundImage = CType(resources.GetObject("txtDebugFaults.BackgroundImage"), System.Drawing.Image)
        Me.txtDebugFaults.Dock = CType(resources.GetObject("txtDebugFaults.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDebugFaults.Enabled = CType(resources.GetObject("txtDebugFaults.Enabled"), Boolean)
        Me.txtDebugFaults.Font = CType(resources.GetObject("txtDebugFaults.Font"), System.Drawing.Font)
        Me.txtDebugFaults.ImeMode = CType(resources.GetObject("txtDebugFaults.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDebugFaults.Location = CType(resources.GetObject("txtDebugFaults.Location"), System.Drawing.Point)
        Me.txtDebugFaults.MaxLength = CType(resources.GetObject("txtDebugFaults.MaxLength"), Integer)
        Me.txtDebugFaults.Multiline = CType(resources.GetObject("txtDebugFaults.Multiline"), Boolean)
        Me.txtDebugFaults.Name = "txtDebugFaults"
        Me.txtDebugFaults.PasswordChar = CType(resources.GetObject("txtDebugFaults.PasswordChar"), Char)
        Me.txtDebugFaults.ReadOnly = True
        Me.txtDebugFaults.RightToLeft = CType(resources.GetObject("txtDebugFaults.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDebugFaults.ScrollBars = CType(resources.GetObject("txtDebugFaults.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDebugFaults.Size = CType(resources.GetObject("txtDebugFaults.Size"), System.Drawing.Size)
        Me.txtDebugFaults.TabIndex = CType(resources.GetObject("txtDebugFaults.TabIndex"), Integer)
        Me.txtDebugFaults.Text = resources.GetString("txtDebugFaults.Text")
        Me.txtDebugFaults.TextAlign = CType(resources.GetObject("txtDebugFaults.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDebugFaults.Visible = CType(resources.GetObject("txtDebugFaults.Visible"), Boolean)
        Me.txtDebugFaults.WordWrap = CType(resources.GetObject("txtDebugFaults.WordWrap"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'txtTest
        '
        Me.txtTest.AccessibleDescription = resources.GetString("txtTest.AccessibleDescription")
        Me.txtTest.AccessibleName = resources.GetString("txtTest.AccessibleName")
        Me.txtTest.Anchor = CType(resources.GetObject("txtTest.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTest.AutoSize = CType(resources.GetObject("txtTest.AutoSize"), Boolean)
        Me.txtTest.BackColor = System.Drawing.SystemColors.MenuText
        Me.txtTest.BackgroundImage = CType(resources.GetObject("txtTest.BackgroundImage"), System.Drawing.Image)
        Me.txtTest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTest.Dock = CType(resources.GetObject("txtTest.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTest.Enabled = CType(resources.GetObject("txtTest.Enabled"), Boolean)
        Me.txtTest.Font = CType(resources.GetObject("txtTest.Font"), System.Drawing.Font)
        Me.txtTest.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.txtTest.ImeMode = CType(resources.GetObject("txtTest.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTest.Location = CType(resources.GetObject("txtTest.Location"), System.Drawing.Point)
        Me.txtTest.MaxLength = CType(resources.GetObject("txtTest.MaxLength"), Integer)
        Me.txtTest.Multiline = CType(resources.GetObject("txtTest.Multiline"), Boolean)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.PasswordChar = CType(resources.GetObject("txtTest.PasswordChar"), Char)
        Me.txtTest.ReadOnly = True
        Me.txtTest.RightToLeft = CType(resources.GetObject("txtTest.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTest.ScrollBars = CType(resources.GetObject("txtTest.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTest.Size = CType(resources.GetObject("txtTest.Size"), System.Drawing.Size)
        Me.txtTest.TabIndex = CType(resources.GetObject("txtTest.TabIndex"), Integer)
        Me.txtTest.Text = resources.GetString("txtTest.Text")
        Me.txtTest.TextAlign = CType(resources.GetObject("txtTest.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtTest.Visible = CType(resources.GetObject("txtTest.Visible"), Boolean)
        Me.txtTest.WordWrap = CType(resources.GetObject("txtTest.WordWrap"), Boolean)
        '
        'txtNonStPause
        '
        Me.txtNonStPause.AccessibleDescription = resources.GetString("txtNonStPause.AccessibleDescription")
        Me.txtNonStPause.AccessibleName = resources.GetString("txtNonStPause.AccessibleName")
        Me.txtNonStPause.Anchor = CType(resources.GetObject("txtNonStPause.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNonStPause.AutoSize = CType(resources.GetObject("txtNonStPause.AutoSize"), Boolean)
        Me.txtNonStPause.BackgroundImage = CType(resources.GetObject("txtNonStPause.BackgroundImage"), System.Drawing.Image)
        Me.txtNonStPause.Dock = CType(resources.GetObject("txtNonStPause.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNonStPause.Enabled = CType(resources.GetObject("txtNonStPause.Enabled"), Boolean)
        Me.txtNonStPause.Font = CType(resources.GetObject("txtNonStPause.Font"), System.Drawing.Font)
        Me.txtNonStPause.ImeMode = CType(resources.GetObject("txtNonStPause.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNonStPause.Location = CType(resources.GetObject("txtNonStPause.Location"), System.Drawing.Point)
        Me.txtNonStPause.MaxLength = CType(resources.GetObject("txtNonStPause.MaxLength"), Integer)
        Me.txtNonStPause.Multiline = CType(resources.GetObject("txtNonStPause.Multiline"), Boolean)
        Me.txtNonStPause.Name = "txtNonStPause"
        Me.txtNonStPause.PasswordChar = CType(resources.GetObject("txtNonStPause.PasswordChar"), Char)
        Me.txtNonStPause.ReadOnly = True
        Me.txtNonStPause.RightToLeft = CType(resources.GetObject("txtNonStPause.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNonStPause.ScrollBars = CType(resources.GetObject("txtNonStPause.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNonStPause.Size = CType(resources.GetObject("txtNonStPause.Size"), System.Drawing.Size)
        Me.txtNonStPause.TabIndex = CType(resources.GetObject("txtNonStPause.TabIndex"), Integer)
        Me.txtNonStPause.Text = resources.GetString("txtNonStPause.Text")
        Me.txtNonStPause.TextAlign = CType(resources.GetObject("txtNonStPause.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtNonStPause.Visible = CType(resources.GetObject("txtNonStPause.Visible"), Boolean)
        Me.txtNonStPause.WordWrap = CType(resources.GetObject("txtNonStPause.WordWrap"), Boolean)
        '
        'cmdKOERStart
        '
        Me.cmdKOERStart.AccessibleDescription = resources.GetString("cmdKOERStart.AccessibleDescription")
        Me.cmdKOERStart.AccessibleName = resources.GetString("cmdKOERStart.AccessibleName")
        Me.cmdKOERStart.Anchor = CType(resources.GetObject("cmdKOERStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdKOERStart.BackColor = System.Drawing.Color.IndianRed
        Me.cmdKOERStart.BackgroundImage = CType(resources.GetObject("cmdKOERStart.BackgroundImage"), System.Drawing.Image)
        Me.cmdKOERStart.Dock = CType(resources.GetObject("cmdKOERStart.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdKOERStart.Enabled = CType(resources.GetObject("cmdKOERStart.Enabled"), Boolean)
        Me.cmdKOERStart.FlatStyle = CType(resources.GetObject("cmdKOERStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdKOERStart.Font = CType(resources.GetObject("cmdKOERStart.Font"), System.Drawing.Font)
        Me.cmdKOERStart.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdKOERStart.Image = CType(resources.GetObject("cmdKOERStart.Image"), System.Drawing.Image)
        Me.cmdKOERStart.ImageAlign = CType(resources.GetObject("cmdKOERStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOERStart.ImageIndex = CType(resources.GetObject("cmdKOERStart.ImageIndex"), Integer)
        Me.cmdKOERStart.ImeMode = CType(resources.GetObject("cmdKOERStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdKOERStart.Location = CType(resources.GetObject("cmdKOERStart.Location"), System.Drawing.Point)
        Me.cmdKOERStart.Name = "cmdKOERStart"
        Me.cmdKOERStart.RightToLeft = CType(resources.GetObject("cmdKOERStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdKOERStart.Size = CType(resources.GetObject("cmdKOERStart.Size"), System.Drawing.Size)
        Me.cmdKOERStart.TabIndex = CType(resources.GetObject("cmdKOERStart.TabIndex"), Integer)
        Me.cmdKOERStart.Text = resources.GetString("cmdKOERStart.Text")
        Me.cmdKOERStart.TextAlign = CType(resources.GetObject("cmdKOERStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdKOERStart.Visible = CType(resources.GetObject("cmdKOERStart.Visible"), Boolean)
        '
        'cmdFaultsRec
        '
        Me.cmdFaultsRec.AccessibleDescription = resources.GetString("cmdFaultsRec.AccessibleDescription")
        Me.cmdFaultsRec.AccessibleName = resources.GetString("cmdFaultsRec.AccessibleName")
        Me.cmdFaultsRec.Anchor = CType(resources.GetObject("cmdFaultsRec.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdFaultsRec.BackColor = System.Drawing.Color.IndianRed
        Me.cmdFaultsRec.BackgroundImage = CType(resources.GetObject("cmdFaultsRec.BackgroundImage"), System.Drawing.Image)
        Me.cmdFaultsRec.Dock = CType(resources.GetObject("cmdFaultsRec.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdFaultsRec.Enabled = CType(resources.GetObject("cmdFaultsRec.Enabled"), Boolean)
        Me.cmdFaultsRec.FlatStyle = CType(resources.GetObject("cmdFaultsRec.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdFaultsRec.Font = CType(resources.GetObject("cmdFaultsRec.Font"), System.Drawing.Font)
        Me.cmdFaultsRec.ForeColor = System.Drawing.Color.AliceBlue
        Me.cmdFaultsRec.Image = CType(resources.GetObject("cmdFaultsRec.Image"), System.Drawing.Image)
        Me.cmdFaultsRec.ImageAlign = CType(resources.GetObject("cmdFaultsRec.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdFaultsRec.ImageIndex = CType(resources.GetObject("cmdFaultsRec.ImageIndex"), Integer)
        Me.cmdFaultsRec.ImeMode = CType(resources.GetObject("cmdFaultsRec.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdFaultsRec.Location = CType(resources.GetObject("cmdFaultsRec.Location"), System.Drawing.Point)
        Me.cmdFaultsRec.Name = "cmdFaultsRec"
        Me.cmdFaultsRec.RightToLeft = CType(resources.GetObject("cmdFaultsRec.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdFaultsRec.Size = CType(resources.GetObject("cmdFaultsRec.Size"), System.Drawing.Size)
        Me.cmdFaultsRec.TabIndex = CType(resources.GetObject("cmdFaultsRec.TabIndex"), Integer)
        Me.cmdFaultsRec.Text = resources.GetString("cmdFaultsRec.Text")
        Me.cmdFaultsRec.TextAlign = CType(resources.GetObject("cmdFaultsRec.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdFaultsRec.Visible = CType(resources.GetObject("cmdFaultsRec.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'chkBal
        '
        Me.chkBal.AccessibleDescription = resources.GetString("chkBal.AccessibleDescription")
        Me.chkBal.AccessibleName = resources.GetString("chkBal.AccessibleName")
        Me.chkBal.Anchor = CType(resources.GetObject("chkBal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkBal.Appearance = CType(resources.GetObject("chkBal.Appearance"), System.Windows.Forms.Appearance)
        Me.chkBal.BackgroundImage = CType(resources.GetObject("chkBal.BackgroundImage"), System.Drawing.Image)
        Me.chkBal.CheckAlign = CType(resources.GetObject("chkBal.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkBal.Dock = CType(resources.GetObject("chkBal.Dock"), System.Windows.Forms.DockStyle)
        Me.chkBal.Enabled = CType(resources.GetObject("chkBal.Enabled"), Boolean)
        Me.chkBal.FlatStyle = CType(resources.GetObject("chkBal.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkBal.Font = CType(resources.GetObject("chkBal.Font"), System.Drawing.Font)
        Me.chkBal.Image = CType(resources.GetObject("chkBal.Image"), System.Drawing.Image)
        Me.chkBal.ImageAlign = CType(resources.GetObject("chkBal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkBal.ImageIndex = CType(resources.GetObject("chkBal.ImageIndex"), Integer)
        Me.chkBal.ImeMode = CType(resources.GetObject("chkBal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkBal.Location = CType(resources.GetObject("chkBal.Location"), System.Drawing.Point)
        Me.chkBal.Name = "chkBal"
        Me.chkBal.RightToLeft = CType(resources.GetObject("chkBal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkBal.Size = CType(resources.GetObject("chkBal.Size"), System.Drawing.Size)
        Me.chkBal.TabIndex = CType(resources.GetObject("chkBal.TabIndex"), Integer)
        Me.chkBal.Text = resources.GetString("chkBal.Text")
        Me.chkBal.TextAlign = CType(resources.GetObject("chkBal.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkBal.Visible = CType(resources.GetObject("chkBal.Visible"), Boolean)
        '
        'lblBal
        '
        Me.lblBal.AccessibleDescription = resources.GetString("lblBal.AccessibleDescription")
        Me.lblBal.AccessibleName = resources.GetString("lblBal.AccessibleName")
        Me.lblBal.Anchor = CType(resources.GetObject("lblBal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblBal.AutoSize = CType(resources.GetObject("lblBal.AutoSize"), Boolean)
        Me.lblBal.Dock = CType(resources.GetObject("lblBal.Dock"), System.Windows.Forms.DockStyle)
        Me.lblBal.Enabled = CType(resources.GetObject("lblBal.Enabled"), Boolean)
        Me.lblBal.Font = CType(resources.GetObject("lblBal.Font"), System.Drawing.Font)
        Me.lblBal.Image = CType(resources.GetObject("lblBal.Image"), System.Drawing.Image)
        Me.lblBal.ImageAlign = CType(resources.GetObject("lblBal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblBal.ImageIndex = CType(resources.GetObject("lblBal.ImageIndex"), Integer)
        Me.lblBal.ImeMode = CType(resources.GetObject("lblBal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblBal.Location = CType(resources.GetObject("lblBal.Location"), System.Drawing.Point)
        Me.lblBal.Name = "lblBal"
        Me.lblBal.RightToLeft = CType(resources.GetObject("lblBal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblBal.Size = CType(resources.GetObject("lblBal.Size"), System.Drawing.Size)
        Me.lblBal.TabIndex = CType(resources.GetObject("lblBal.TabIndex"), Integer)
        Me.lblBal.Text = resources.GetString("lblBal.Text")
        Me.lblBal.TextAlign = CType(resources.GetObject("lblBal.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblBal.Visible = CType(resources.GetObject("lblBal.Visible"), Boolean)
        '
        'balansTimer
        '
        Me.balansTimer.Interval = 10
        Me.balansTimer.SynchronizingObject = Me
        '
        'lblAct
        '
        Me.lblAct.AccessibleDescription = resources.GetString("lblAct.AccessibleDescription")
        Me.lblAct.AccessibleName = resources.GetString("lblAct.AccessibleName")
        Me.lblAct.Anchor = CType(resources.GetObject("lblAct.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblAct.AutoSize = CType(resources.GetObject("lblAct.AutoSize"), Boolean)
        Me.lblAct.Dock = CType(resources.GetObject("lblAct.Dock"), System.Windows.Forms.DockStyle)
        Me.lblAct.Enabled = CType(resources.GetObject("lblAct.Enabled"), Boolean)
        Me.lblAct.Font = CType(resources.GetObject("lblAct.Font"), System.Drawing.Font)
        Me.lblAct.Image = CType(resources.GetObject("lblAct.Image"), System.Drawing.Image)
        Me.lblAct.ImageAlign = CType(resources.GetObject("lblAct.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblAct.ImageIndex = CType(resources.GetObject("lblAct.ImageIndex"), Integer)
        Me.lblAct.ImeMode = CType(resources.GetObject("lblAct.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblAct.Location = CType(resources.GetObject("lblAct.Location"), System.Drawing.Point)
        Me.lblAct.Name = "lblAct"
        Me.lblAct.RightToLeft = CType(resources.GetObject("lblAct.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblAct.Size = CType(resources.GetObject("lblAct.Size"), System.Drawing.Size)
        Me.lblAct.TabIndex = CType(resources.GetObject("lblAct.TabIndex"), Integer)
        Me.lblAct.Text = resources.GetString("lblAct.Text")
        Me.lblAct.TextAlign = CType(resources.GetObject("lblAct.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblAct.Visible = CType(resources.GetObject("lblAct.Visible"), Boolean)
        '
        'chkAct
        '
        Me.chkAct.AccessibleDescription = resources.GetString("chkAct.AccessibleDescription")
        Me.chkAct.AccessibleName = resources.GetString("chkAct.AccessibleName")
        Me.chkAct.Anchor = CType(resources.GetObject("chkAct.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkAct.Appearance = CType(resources.GetObject("chkAct.Appearance"), System.Windows.Forms.Appearance)
        Me.chkAct.BackgroundImage = CType(resources.GetObject("chkAct.BackgroundImage"), System.Drawing.Image)
        Me.chkAct.CheckAlign = CType(resources.GetObject("chkAct.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkAct.Dock = CType(resources.GetObject("chkAct.Dock"), System.Windows.Forms.DockStyle)
        Me.chkAct.Enabled = CType(resources.GetObject("chkAct.Enabled"), Boolean)
        Me.chkAct.FlatStyle = CType(resources.GetObject("chkAct.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkAct.Font = CType(resources.GetObject("chkAct.Font"), System.Drawing.Font)
        Me.chkAct.Image = CType(resources.GetObject("chkAct.Image"), System.Drawing.Image)
        Me.chkAct.ImageAlign = CType(resources.GetObject("chkAct.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkAct.ImageIndex = CType(resources.GetObject("chkAct.ImageIndex"), Integer)
        Me.chkAct.ImeMode = CType(resources.GetObject("chkAct.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkAct.Location = CType(resources.GetObject("chkAct.Location"), System.Drawing.Point)
        Me.chkAct.Name = "chkAct"
        Me.chkAct.RightToLeft = CType(resources.GetObject("chkAct.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkAct.Size = CType(resources.GetObject("chkAct.Size"), System.Drawing.Size)
        Me.chkAct.TabIndex = CType(resources.GetObject("chkAct.TabIndex"), Integer)
        Me.chkAct.Text = resources.GetString("chkAct.Text")
        Me.chkAct.TextAlign = CType(resources.GetObject("chkAct.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkAct.Visible = CType(resources.GetObject("chkAct.Visible"), Boolean)
        '
        'ActTimer
        '
        Me.ActTimer.Interval = 10
        Me.ActTimer.SynchronizingObject = Me
        '
        'txtMassiv
        '
        Me.txtMassiv.AccessibleDescription = resources.GetString("txtMassiv.AccessibleDescription")
        Me.txtMassiv.AccessibleName = resources.GetString("txtMassiv.AccessibleName")
        Me.txtMassiv.Anchor = CType(resources.GetObject("txtMassiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMassiv.AutoSize = CType(resources.GetObject("txtMassiv.AutoSize"), Boolean)
        Me.txtMassiv.BackgroundImage = CType(resources.GetObject("txtMassiv.BackgroundImage"), System.Drawing.Image)
        Me.txtMassiv.Dock = CType(resources.GetObject("txtMassiv.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMassiv.Enabled = CType(resources.GetObject("txtMassiv.Enabled"), Boolean)
        Me.txtMassiv.Font = CType(resources.GetObject("txtMassiv.Font"), System.Drawing.Font)
        Me.txtMassiv.ImeMode = CType(resources.GetObject("txtMassiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMassiv.Location = CType(resources.GetObject("txtMassiv.Location"), System.Drawing.Point)
        Me.txtMassiv.MaxLength = CType(resources.GetObject("txtMassiv.MaxLength"), Integer)
        Me.txtMassiv.Multiline = CType(resources.GetObject("txtMassiv.Multiline"), Boolean)
        Me.txtMassiv.Name = "txtMassiv"
        Me.txtMassiv.PasswordChar = CType(resources.GetObject("txtMassiv.PasswordChar"), Char)
        Me.txtMassiv.ReadOnly = True
        Me.txtMassiv.RightToLeft = CType(resources.GetObject("txtMassiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMassiv.ScrollBars = CType(resources.GetObject("txtMassiv.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMassiv.Size = CType(resources.GetObject("txtMassiv.Size"), System.Drawing.Size)
        Me.txtMassiv.TabIndex = CType(resources.GetObject("txtMassiv.TabIndex"), Integer)
        Me.txtMassiv.Text = resources.GetString("txtMassiv.Text")
        Me.txtMassiv.TextAlign = CType(resources.GetObject("txtMassiv.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtMassiv.Visible = CType(resources.GetObject("txtMassiv.Visible"), Boolean)
        Me.txtMassiv.WordWrap = CType(resources.GetObject("txtMassiv.WordWrap"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'lblInv
        '
        Me.lblInv.AccessibleDescription = resources.GetString("lblInv.AccessibleDescription")
        Me.lblInv.AccessibleName = resources.GetString("lblInv.AccessibleName")
        Me.lblInv.Anchor = CType(resources.GetObject("lblInv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblInv.AutoSize = CType(resources.GetObject("lblInv.AutoSize"), Boolean)
        Me.lblInv.Dock = CType(resources.GetObject("lblInv.Dock"), System.Windows.Forms.DockStyle)
        Me.lblInv.Enabled = CType(resources.GetObject("lblInv.Enabled"), Boolean)
        Me.lblInv.Font = CType(resources.GetObject("lblInv.Font"), System.Drawing.Font)
        Me.lblInv.Image = CType(resources.GetObject("lblInv.Image"), System.Drawing.Image)
        Me.lblInv.ImageAlign = CType(resources.GetObject("lblInv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblInv.ImageIndex = CType(resources.GetObject("lblInv.ImageIndex"), Integer)
        Me.lblInv.ImeMode = CType(resources.GetObject("lblInv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblInv.Location = CType(resources.GetObject("lblInv.Location"), System.Drawing.Point)
        Me.lblInv.Name = "lblInv"
        Me.lblInv.RightToLeft = CType(resources.GetObject("lblInv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblInv.Size = CType(resources.GetObject("lblInv.Size"), System.Drawing.Size)
        Me.lblInv.TabIndex = CType(resources.GetObject("lblInv.TabIndex"), Integer)
        Me.lblInv.Text = resources.GetString("lblInv.Text")
        Me.lblInv.TextAlign = CType(resources.GetObject("lblInv.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblInv.Visible = CType(resources.GetObject("lblInv.Visible"), Boolean)
        '
        'chkWoEngID
        '
        Me.chkWoEngID.AccessibleDescription = resources.GetString("chkWoEngID.AccessibleDescription")
        Me.chkWoEngID.AccessibleName = resources.GetString("chkWoEngID.AccessibleName")
        Me.chkWoEngID.Anchor = CType(resources.GetObject("chkWoEngID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkWoEngID.Appearance = CType(resources.GetObject("chkWoEngID.Appearance"), System.Windows.Forms.Appearance)
        Me.chkWoEngID.BackgroundImage = CType(resources.GetObject("chkWoEngID.BackgroundImage"), System.Drawing.Image)
        Me.chkWoEngID.CheckAlign = CType(resources.GetObject("chkWoEngID.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkWoEngID.Dock = CType(resources.GetObject("chkWoEngID.Dock"), System.Windows.Forms.DockStyle)
        Me.chkWoEngID.Enabled = CType(resources.GetObject("chkWoEngID.Enabled"), Boolean)
        Me.chkWoEngID.FlatStyle = CType(resources.GetObject("chkWoEngID.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkWoEngID.Font = CType(resources.GetObject("chkWoEngID.Font"), System.Drawing.Font)
        Me.chkWoEngID.Image = CType(resources.GetObject("chkWoEngID.Image"), System.Drawing.Image)
        Me.chkWoEngID.ImageAlign = CType(resources.GetObject("chkWoEngID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkWoEngID.ImageIndex = CType(resources.GetObject("chkWoEngID.ImageIndex"), Integer)
        Me.chkWoEngID.ImeMode = CType(resources.GetObject("chkWoEngID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkWoEngID.Location = CType(resources.GetObject("chkWoEngID.Location"), System.Drawing.Point)
        Me.chkWoEngID.Name = "chkWoEngID"
        Me.chkWoEngID.RightToLeft = CType(resources.GetObject("chkWoEngID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkWoEngID.Size = CType(resources.GetObject("chkWoEngID.Size"), System.Drawing.Size)
        Me.chkWoEngID.TabIndex = CType(resources.GetObject("chkWoEngID.TabIndex"), Integer)
        Me.chkWoEngID.Text = resources.GetString("chkWoEngID.Text")
        Me.chkWoEngID.TextAlign = CType(resources.GetObject("chkWoEngID.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkWoEngID.Visible = CType(resources.GetObject("chkWoEngID.Visible"), Boolean)
        '
        'frmMain
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.chkWoEngID)
        Me.Controls.Add(Me.lblInv)
        Me.Controls.Add(Me.txtMassiv)
        Me.Controls.Add(Me.lblAct)
        Me.Controls.Add(Me.chkAct)
        Me.Controls.Add(Me.lblBal)
        Me.Controls.Add(Me.chkBal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdFaultsRec)
        Me.Controls.Add(Me.cmdKOERStart)
        Me.Controls.Add(Me.txtNonStPause)
        Me.Controls.Add(Me.txtTest)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtDebugFaults)
        Me.Controls.Add(Me.txtImpulse)
        Me.Controls.Add(Me.txtPause)
        Me.Controls.Add(Me.txtPulse)
        Me.Controls.Add(Me.txtFaults)
        Me.Controls.Add(Me.lblInd)
        Me.Controls.Add(Me.txtMsg)
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.cmdKOEOstart)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.cmdKOEO)
        Me.Controls.Add(Me.cmdKOER)
        Me.Controls.Add(Me.comPort)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.KOERTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KOEOTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.balansTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
