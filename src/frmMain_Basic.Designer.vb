Partial Class frmMain_Basic
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboMonth_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_AD_1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_AD_2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCalculator As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents cboDay_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboYear_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboDay_2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPRO As System.Windows.Forms.LinkLabel
    Friend WithEvents cboYear_2 As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain_Basic))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboYear_1 = New System.Windows.Forms.ComboBox
        Me.cboDay_1 = New System.Windows.Forms.ComboBox
        Me.cbo_AD_1 = New System.Windows.Forms.ComboBox
        Me.cboMonth_1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboYear_2 = New System.Windows.Forms.ComboBox
        Me.cboDay_2 = New System.Windows.Forms.ComboBox
        Me.cbo_AD_2 = New System.Windows.Forms.ComboBox
        Me.cboMonth_2 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.btnCalculator = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblAbout = New System.Windows.Forms.LinkLabel
        Me.lblPRO = New System.Windows.Forms.LinkLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboYear_1)
        Me.GroupBox1.Controls.Add(Me.cboDay_1)
        Me.GroupBox1.Controls.Add(Me.cbo_AD_1)
        Me.GroupBox1.Controls.Add(Me.cboMonth_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date of Birth"
        '
        'cboYear_1
        '
        Me.cboYear_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear_1.Location = New System.Drawing.Point(200, 16)
        Me.cboYear_1.Name = "cboYear_1"
        Me.cboYear_1.Size = New System.Drawing.Size(56, 22)
        Me.cboYear_1.TabIndex = 38
        '
        'cboDay_1
        '
        Me.cboDay_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDay_1.Location = New System.Drawing.Point(160, 16)
        Me.cboDay_1.Name = "cboDay_1"
        Me.cboDay_1.Size = New System.Drawing.Size(40, 22)
        Me.cboDay_1.TabIndex = 36
        '
        'cbo_AD_1
        '
        Me.cbo_AD_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_AD_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_AD_1.Location = New System.Drawing.Point(264, 16)
        Me.cbo_AD_1.Name = "cbo_AD_1"
        Me.cbo_AD_1.Size = New System.Drawing.Size(48, 22)
        Me.cbo_AD_1.TabIndex = 8
        '
        'cboMonth_1
        '
        Me.cboMonth_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMonth_1.Location = New System.Drawing.Point(16, 16)
        Me.cboMonth_1.Name = "cboMonth_1"
        Me.cboMonth_1.Size = New System.Drawing.Size(144, 22)
        Me.cboMonth_1.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboYear_2)
        Me.GroupBox2.Controls.Add(Me.cboDay_2)
        Me.GroupBox2.Controls.Add(Me.cbo_AD_2)
        Me.GroupBox2.Controls.Add(Me.cboMonth_2)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 48)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Today's Date | Other Date"
        '
        'cboYear_2
        '
        Me.cboYear_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear_2.Location = New System.Drawing.Point(200, 16)
        Me.cboYear_2.Name = "cboYear_2"
        Me.cboYear_2.Size = New System.Drawing.Size(56, 22)
        Me.cboYear_2.TabIndex = 39
        '
        'cboDay_2
        '
        Me.cboDay_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDay_2.Location = New System.Drawing.Point(160, 16)
        Me.cboDay_2.Name = "cboDay_2"
        Me.cboDay_2.Size = New System.Drawing.Size(40, 22)
        Me.cboDay_2.TabIndex = 37
        '
        'cbo_AD_2
        '
        Me.cbo_AD_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_AD_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_AD_2.Location = New System.Drawing.Point(264, 16)
        Me.cbo_AD_2.Name = "cbo_AD_2"
        Me.cbo_AD_2.Size = New System.Drawing.Size(48, 22)
        Me.cbo_AD_2.TabIndex = 8
        '
        'cboMonth_2
        '
        Me.cboMonth_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMonth_2.Location = New System.Drawing.Point(16, 16)
        Me.cboMonth_2.Name = "cboMonth_2"
        Me.cboMonth_2.Size = New System.Drawing.Size(144, 22)
        Me.cboMonth_2.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Age"
        '
        'txtDisplay
        '
        Me.txtDisplay.Location = New System.Drawing.Point(98, 168)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(192, 20)
        Me.txtDisplay.TabIndex = 3
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCalculator
        '
        Me.btnCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculator.Location = New System.Drawing.Point(80, 128)
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Size = New System.Drawing.Size(120, 23)
        Me.btnCalculator.TabIndex = 4
        Me.btnCalculator.Text = "Calculate"
        '
        'btnClear
        '
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Location = New System.Drawing.Point(216, 128)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(56, 23)
        Me.btnClear.TabIndex = 5
        Me.btnClear.Text = "Clear"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 154)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 4)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        '
        'lblAbout
        '
        Me.lblAbout.Location = New System.Drawing.Point(296, 173)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(48, 16)
        Me.lblAbout.TabIndex = 42
        Me.lblAbout.TabStop = True
        Me.lblAbout.Text = "About"
        Me.lblAbout.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPRO
        '
        Me.lblPRO.Location = New System.Drawing.Point(242, 5)
        Me.lblPRO.Name = "lblPRO"
        Me.lblPRO.Size = New System.Drawing.Size(102, 16)
        Me.lblPRO.TabIndex = 43
        Me.lblPRO.TabStop = True
        Me.lblPRO.Text = "Buy PRO for $1.99"
        Me.lblPRO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmMain_Basic
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 198)
        Me.Controls.Add(Me.lblPRO)
        Me.Controls.Add(Me.lblAbout)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalculator)
        Me.Controls.Add(Me.txtDisplay)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain_Basic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Age CalcMaster by Jalveto"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
