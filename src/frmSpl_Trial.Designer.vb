<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpl_Trial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLoadDisplay As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBasic As System.Windows.Forms.LinkLabel
    Friend WithEvents lblJalveto As System.Windows.Forms.LinkLabel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents lblPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTry As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIDTitle As System.Windows.Forms.Label
    Friend WithEvents lblIDNumber As System.Windows.Forms.Label
    Friend WithEvents txtSerial_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblSerialValid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialInvalid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialTitle As System.Windows.Forms.Label
    Friend WithEvents lblEnter As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpl_Trial))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblJalveto = New System.Windows.Forms.LinkLabel()
        Me.lblLoadDisplay = New System.Windows.Forms.Label()
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblBasic = New System.Windows.Forms.LinkLabel()
        Me.lblTry = New System.Windows.Forms.LinkLabel()
        Me.lblPurchase = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblEnter = New System.Windows.Forms.LinkLabel()
        Me.lblSerialValid = New System.Windows.Forms.LinkLabel()
        Me.lblSerialInvalid = New System.Windows.Forms.LinkLabel()
        Me.lblSerialTitle = New System.Windows.Forms.Label()
        Me.txtSerial_3 = New System.Windows.Forms.TextBox()
        Me.txtSerial_2 = New System.Windows.Forms.TextBox()
        Me.txtSerial_1 = New System.Windows.Forms.TextBox()
        Me.lblIDNumber = New System.Windows.Forms.Label()
        Me.lblIDTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " Jalveto's Age CalcMaster"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Copyright 2008"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJalveto
        '
        Me.lblJalveto.BackColor = System.Drawing.Color.White
        Me.lblJalveto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJalveto.Location = New System.Drawing.Point(144, 40)
        Me.lblJalveto.Name = "lblJalveto"
        Me.lblJalveto.Size = New System.Drawing.Size(56, 16)
        Me.lblJalveto.TabIndex = 4
        Me.lblJalveto.TabStop = True
        Me.lblJalveto.Text = "Jalveto"
        Me.lblJalveto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblJalveto, "http://software.vendor.example")
        '
        'lblLoadDisplay
        '
        Me.lblLoadDisplay.BackColor = System.Drawing.Color.White
        Me.lblLoadDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLoadDisplay.Location = New System.Drawing.Point(248, 40)
        Me.lblLoadDisplay.Name = "lblLoadDisplay"
        Me.lblLoadDisplay.Size = New System.Drawing.Size(64, 16)
        Me.lblLoadDisplay.TabIndex = 6
        Me.lblLoadDisplay.Text = "Version 1.0"
        Me.lblLoadDisplay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NotifyIcon
        '
        Me.NotifyIcon.Text = "Zalravia"
        '
        'lblBasic
        '
        Me.lblBasic.BackColor = System.Drawing.Color.White
        Me.lblBasic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasic.LinkColor = System.Drawing.Color.Olive
        Me.lblBasic.Location = New System.Drawing.Point(120, 104)
        Me.lblBasic.Name = "lblBasic"
        Me.lblBasic.Size = New System.Drawing.Size(176, 16)
        Me.lblBasic.TabIndex = 7
        Me.lblBasic.TabStop = True
        Me.lblBasic.Text = "Use Basic Version"
        Me.lblBasic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblBasic, "Free Version")
        '
        'lblTry
        '
        Me.lblTry.BackColor = System.Drawing.Color.White
        Me.lblTry.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTry.Location = New System.Drawing.Point(96, 64)
        Me.lblTry.Name = "lblTry"
        Me.lblTry.Size = New System.Drawing.Size(216, 32)
        Me.lblTry.TabIndex = 8
        Me.lblTry.TabStop = True
        Me.lblTry.Text = "Continue to Try PRO Version For Free"
        Me.lblTry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPurchase
        '
        Me.lblPurchase.BackColor = System.Drawing.Color.White
        Me.lblPurchase.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchase.Location = New System.Drawing.Point(120, 128)
        Me.lblPurchase.Name = "lblPurchase"
        Me.lblPurchase.Size = New System.Drawing.Size(176, 16)
        Me.lblPurchase.TabIndex = 9
        Me.lblPurchase.TabStop = True
        Me.lblPurchase.Text = "PURCHASE PRO Version"
        Me.lblPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.lblEnter)
        Me.Panel1.Controls.Add(Me.lblSerialValid)
        Me.Panel1.Controls.Add(Me.lblSerialInvalid)
        Me.Panel1.Controls.Add(Me.lblSerialTitle)
        Me.Panel1.Controls.Add(Me.txtSerial_3)
        Me.Panel1.Controls.Add(Me.txtSerial_2)
        Me.Panel1.Controls.Add(Me.txtSerial_1)
        Me.Panel1.Controls.Add(Me.lblIDNumber)
        Me.Panel1.Controls.Add(Me.lblIDTitle)
        Me.Panel1.Controls.Add(Me.lblPurchase)
        Me.Panel1.Controls.Add(Me.lblTry)
        Me.Panel1.Controls.Add(Me.lblBasic)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblLoadDisplay)
        Me.Panel1.Controls.Add(Me.lblJalveto)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(320, 152)
        Me.Panel1.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 112)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        '
        'lblEnter
        '
        Me.lblEnter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnter.Location = New System.Drawing.Point(280, 88)
        Me.lblEnter.Name = "lblEnter"
        Me.lblEnter.Size = New System.Drawing.Size(37, 16)
        Me.lblEnter.TabIndex = 23
        Me.lblEnter.TabStop = True
        Me.lblEnter.Text = "Enter"
        Me.lblEnter.Visible = False
        '
        'lblSerialValid
        '
        Me.lblSerialValid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialValid.Location = New System.Drawing.Point(120, 128)
        Me.lblSerialValid.Name = "lblSerialValid"
        Me.lblSerialValid.Size = New System.Drawing.Size(184, 16)
        Me.lblSerialValid.TabIndex = 22
        Me.lblSerialValid.TabStop = True
        Me.lblSerialValid.Text = "Serial valid. Click here  to proceed."
        Me.lblSerialValid.Visible = False
        '
        'lblSerialInvalid
        '
        Me.lblSerialInvalid.ActiveLinkColor = System.Drawing.Color.DarkOrange
        Me.lblSerialInvalid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialInvalid.LinkColor = System.Drawing.Color.Red
        Me.lblSerialInvalid.Location = New System.Drawing.Point(112, 112)
        Me.lblSerialInvalid.Name = "lblSerialInvalid"
        Me.lblSerialInvalid.Size = New System.Drawing.Size(192, 32)
        Me.lblSerialInvalid.TabIndex = 21
        Me.lblSerialInvalid.TabStop = True
        Me.lblSerialInvalid.Text = "Serial invalid. If error, please e-mail support@vendor.example"
        Me.lblSerialInvalid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblSerialInvalid.Visible = False
        '
        'lblSerialTitle
        '
        Me.lblSerialTitle.BackColor = System.Drawing.Color.White
        Me.lblSerialTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialTitle.Location = New System.Drawing.Point(152, 64)
        Me.lblSerialTitle.Name = "lblSerialTitle"
        Me.lblSerialTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblSerialTitle.TabIndex = 15
        Me.lblSerialTitle.Text = "Enter Serial Number"
        Me.lblSerialTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSerialTitle.Visible = False
        '
        'txtSerial_3
        '
        Me.txtSerial_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial_3.Location = New System.Drawing.Point(240, 80)
        Me.txtSerial_3.MaxLength = 3
        Me.txtSerial_3.Name = "txtSerial_3"
        Me.txtSerial_3.Size = New System.Drawing.Size(32, 20)
        Me.txtSerial_3.TabIndex = 14
        Me.txtSerial_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerial_3.Visible = False
        '
        'txtSerial_2
        '
        Me.txtSerial_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial_2.Location = New System.Drawing.Point(200, 80)
        Me.txtSerial_2.MaxLength = 3
        Me.txtSerial_2.Name = "txtSerial_2"
        Me.txtSerial_2.Size = New System.Drawing.Size(32, 20)
        Me.txtSerial_2.TabIndex = 13
        Me.txtSerial_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerial_2.Visible = False
        '
        'txtSerial_1
        '
        Me.txtSerial_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial_1.Location = New System.Drawing.Point(160, 80)
        Me.txtSerial_1.MaxLength = 3
        Me.txtSerial_1.Name = "txtSerial_1"
        Me.txtSerial_1.Size = New System.Drawing.Size(32, 20)
        Me.txtSerial_1.TabIndex = 12
        Me.txtSerial_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerial_1.Visible = False
        '
        'lblIDNumber
        '
        Me.lblIDNumber.BackColor = System.Drawing.Color.White
        Me.lblIDNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDNumber.ForeColor = System.Drawing.Color.Black
        Me.lblIDNumber.Location = New System.Drawing.Point(216, 40)
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Size = New System.Drawing.Size(96, 16)
        Me.lblIDNumber.TabIndex = 11
        Me.lblIDNumber.Text = "983-486-901"
        Me.lblIDNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIDNumber.Visible = False
        '
        'lblIDTitle
        '
        Me.lblIDTitle.BackColor = System.Drawing.Color.White
        Me.lblIDTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDTitle.Location = New System.Drawing.Point(128, 40)
        Me.lblIDTitle.Name = "lblIDTitle"
        Me.lblIDTitle.Size = New System.Drawing.Size(101, 16)
        Me.lblIDTitle.TabIndex = 10
        Me.lblIDTitle.Text = "ID Number:"
        Me.lblIDTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIDTitle.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.Age_CalcMaster.My.Resources.Resources.FACE
        Me.PictureBox1.Location = New System.Drawing.Point(16, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'frmSpl_Trial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(324, 156)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSpl_Trial"
        Me.Opacity = 0.99
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jalveto's Age CalcMaster 1.0"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
