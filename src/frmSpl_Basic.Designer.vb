Partial Public Class frmSpl_Basic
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLoadDisplay As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBasic As System.Windows.Forms.LinkLabel
    Friend WithEvents lblJalveto As System.Windows.Forms.LinkLabel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents lblPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialValid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialInvalid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialTitle As System.Windows.Forms.Label
    Friend WithEvents txtSerial_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblIDNumber As System.Windows.Forms.Label
    Friend WithEvents lblIDTitle As System.Windows.Forms.Label
    Friend WithEvents lblEnter As System.Windows.Forms.LinkLabel
    Friend WithEvents lblClose As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpl_Basic))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblJalveto = New System.Windows.Forms.LinkLabel
        Me.lblLoadDisplay = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblBasic = New System.Windows.Forms.LinkLabel
        Me.lblClose = New System.Windows.Forms.LinkLabel
        Me.lblPurchase = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblEnter = New System.Windows.Forms.LinkLabel
        Me.lblSerialValid = New System.Windows.Forms.LinkLabel
        Me.lblSerialInvalid = New System.Windows.Forms.LinkLabel
        Me.lblSerialTitle = New System.Windows.Forms.Label
        Me.txtSerial_3 = New System.Windows.Forms.TextBox
        Me.txtSerial_2 = New System.Windows.Forms.TextBox
        Me.txtSerial_1 = New System.Windows.Forms.TextBox
        Me.lblIDNumber = New System.Windows.Forms.Label
        Me.lblIDTitle = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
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
        Me.ToolTip.SetToolTip(Me.lblJalveto, "http://software.jalveto.example")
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
        'lblBasic
        '
        Me.lblBasic.BackColor = System.Drawing.Color.White
        Me.lblBasic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasic.LinkColor = System.Drawing.Color.Olive
        Me.lblBasic.Location = New System.Drawing.Point(112, 80)
        Me.lblBasic.Name = "lblBasic"
        Me.lblBasic.Size = New System.Drawing.Size(176, 16)
        Me.lblBasic.TabIndex = 7
        Me.lblBasic.TabStop = True
        Me.lblBasic.Text = "Continue to use Free Version"
        Me.lblBasic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblBasic, "Free Version")
        '
        'lblClose
        '
        Me.lblClose.BackColor = System.Drawing.Color.White
        Me.lblClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.Location = New System.Drawing.Point(112, 120)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(176, 16)
        Me.lblClose.TabIndex = 32
        Me.lblClose.TabStop = True
        Me.lblClose.Text = "Close Application"
        Me.lblClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblClose, "http://www.jalveto.example/apps")
        Me.lblClose.Visible = False
        '
        'lblPurchase
        '
        Me.lblPurchase.BackColor = System.Drawing.Color.White
        Me.lblPurchase.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPurchase.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchase.Location = New System.Drawing.Point(112, 104)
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
        Me.Panel1.Controls.Add(Me.lblClose)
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
        'lblEnter
        '
        Me.lblEnter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnter.Location = New System.Drawing.Point(272, 88)
        Me.lblEnter.Name = "lblEnter"
        Me.lblEnter.Size = New System.Drawing.Size(37, 16)
        Me.lblEnter.TabIndex = 31
        Me.lblEnter.TabStop = True
        Me.lblEnter.Text = "Enter"
        Me.lblEnter.Visible = False
        '
        'lblSerialValid
        '
        Me.lblSerialValid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialValid.Location = New System.Drawing.Point(112, 128)
        Me.lblSerialValid.Name = "lblSerialValid"
        Me.lblSerialValid.Size = New System.Drawing.Size(184, 16)
        Me.lblSerialValid.TabIndex = 30
        Me.lblSerialValid.TabStop = True
        Me.lblSerialValid.Text = "Serial valid. Click here  to proceed."
        Me.lblSerialValid.Visible = False
        '
        'lblSerialInvalid
        '
        Me.lblSerialInvalid.ActiveLinkColor = System.Drawing.Color.DarkOrange
        Me.lblSerialInvalid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialInvalid.LinkColor = System.Drawing.Color.Red
        Me.lblSerialInvalid.Location = New System.Drawing.Point(104, 112)
        Me.lblSerialInvalid.Name = "lblSerialInvalid"
        Me.lblSerialInvalid.Size = New System.Drawing.Size(192, 32)
        Me.lblSerialInvalid.TabIndex = 29
        Me.lblSerialInvalid.TabStop = True
        Me.lblSerialInvalid.Text = "Serial invalid. If error, please e-mail support@jalveto.example"
        Me.lblSerialInvalid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblSerialInvalid.Visible = False
        '
        'lblSerialTitle
        '
        Me.lblSerialTitle.BackColor = System.Drawing.Color.White
        Me.lblSerialTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialTitle.Location = New System.Drawing.Point(144, 64)
        Me.lblSerialTitle.Name = "lblSerialTitle"
        Me.lblSerialTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblSerialTitle.TabIndex = 28
        Me.lblSerialTitle.Text = "Enter Serial Number"
        Me.lblSerialTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSerialTitle.Visible = False
        '
        'txtSerial_3
        '
        Me.txtSerial_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial_3.Location = New System.Drawing.Point(232, 80)
        Me.txtSerial_3.MaxLength = 3
        Me.txtSerial_3.Name = "txtSerial_3"
        Me.txtSerial_3.Size = New System.Drawing.Size(32, 20)
        Me.txtSerial_3.TabIndex = 27
        Me.txtSerial_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerial_3.Visible = False
        '
        'txtSerial_2
        '
        Me.txtSerial_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial_2.Location = New System.Drawing.Point(192, 80)
        Me.txtSerial_2.MaxLength = 3
        Me.txtSerial_2.Name = "txtSerial_2"
        Me.txtSerial_2.Size = New System.Drawing.Size(32, 20)
        Me.txtSerial_2.TabIndex = 26
        Me.txtSerial_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerial_2.Visible = False
        '
        'txtSerial_1
        '
        Me.txtSerial_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSerial_1.Location = New System.Drawing.Point(152, 80)
        Me.txtSerial_1.MaxLength = 3
        Me.txtSerial_1.Name = "txtSerial_1"
        Me.txtSerial_1.Size = New System.Drawing.Size(32, 20)
        Me.txtSerial_1.TabIndex = 25
        Me.txtSerial_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerial_1.Visible = False
        '
        'lblIDNumber
        '
        Me.lblIDNumber.BackColor = System.Drawing.Color.White
        Me.lblIDNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDNumber.ForeColor = System.Drawing.Color.Black
        Me.lblIDNumber.Location = New System.Drawing.Point(208, 40)
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Size = New System.Drawing.Size(96, 16)
        Me.lblIDNumber.TabIndex = 24
        Me.lblIDNumber.Text = "983-486-901"
        Me.lblIDNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIDNumber.Visible = False
        '
        'lblIDTitle
        '
        Me.lblIDTitle.BackColor = System.Drawing.Color.White
        Me.lblIDTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDTitle.Location = New System.Drawing.Point(120, 40)
        Me.lblIDTitle.Name = "lblIDTitle"
        Me.lblIDTitle.Size = New System.Drawing.Size(101, 16)
        Me.lblIDTitle.TabIndex = 23
        Me.lblIDTitle.Text = "ID Number:"
        Me.lblIDTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIDTitle.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.FACE
        Me.PictureBox1.Location = New System.Drawing.Point(19, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'frmSpl_Basic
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
        Me.Name = "frmSpl_Basic"
        Me.Opacity = 0.99!
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jalveto's Age CalcMaster 1.0 "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
