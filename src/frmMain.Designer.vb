Partial Class frmMain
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
    Friend WithEvents cboYear_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboDays As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents lblJalveto As System.Windows.Forms.LinkLabel
    Friend WithEvents MSFlexgrid As AxMSFlexGridLib.AxMSFlexGrid
    Friend WithEvents btnProfiles As System.Windows.Forms.Button
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents tmrDate As System.Windows.Forms.Timer
    Friend WithEvents TimedVersion As System.Windows.Forms.Timer
    Friend WithEvents tmrLoad As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboYear_1 = New System.Windows.Forms.ComboBox()
        Me.cboDay_1 = New System.Windows.Forms.ComboBox()
        Me.cbo_AD_1 = New System.Windows.Forms.ComboBox()
        Me.cboMonth_1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cboYear_2 = New System.Windows.Forms.ComboBox()
        Me.cboDay_2 = New System.Windows.Forms.ComboBox()
        Me.cbo_AD_2 = New System.Windows.Forms.ComboBox()
        Me.cboMonth_2 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDisplay = New System.Windows.Forms.TextBox()
        Me.btnCalculator = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MSFlexgrid = New AxMSFlexGridLib.AxMSFlexGrid()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboDays = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblAbout = New System.Windows.Forms.LinkLabel()
        Me.lblJalveto = New System.Windows.Forms.LinkLabel()
        Me.btnProfiles = New System.Windows.Forms.Button()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.tmrDate = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLoad = New System.Windows.Forms.Timer(Me.components)
        Me.TimedVersion = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MSFlexgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboYear_1)
        Me.GroupBox1.Controls.Add(Me.cboDay_1)
        Me.GroupBox1.Controls.Add(Me.cbo_AD_1)
        Me.GroupBox1.Controls.Add(Me.cboMonth_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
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
        Me.GroupBox2.Location = New System.Drawing.Point(16, 64)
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
        Me.Label1.Location = New System.Drawing.Point(62, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Age"
        '
        'txtDisplay
        '
        Me.txtDisplay.BackColor = System.Drawing.Color.White
        Me.txtDisplay.Location = New System.Drawing.Point(98, 160)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(192, 20)
        Me.txtDisplay.TabIndex = 3
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCalculator
        '
        Me.btnCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculator.Location = New System.Drawing.Point(40, 120)
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Size = New System.Drawing.Size(120, 23)
        Me.btnCalculator.TabIndex = 4
        Me.btnCalculator.Text = "Calculate"
        '
        'btnClear
        '
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Location = New System.Drawing.Point(264, 120)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(56, 23)
        Me.btnClear.TabIndex = 5
        Me.btnClear.Text = "Clear"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 152)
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
        'MSFlexgrid
        '
        Me.MSFlexgrid.Location = New System.Drawing.Point(344, 24)
        Me.MSFlexgrid.Name = "MSFlexgrid"
        Me.MSFlexgrid.OcxState = CType(resources.GetObject("MSFlexgrid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSFlexgrid.Size = New System.Drawing.Size(301, 184)
        Me.MSFlexgrid.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(352, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Birthdays"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(397, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "List Birthdays within"
        '
        'cboDays
        '
        Me.cboDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDays.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDays.Location = New System.Drawing.Point(509, 207)
        Me.cboDays.Name = "cboDays"
        Me.cboDays.Size = New System.Drawing.Size(48, 22)
        Me.cboDays.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(557, 211)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "days"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(336, 4)
        Me.GroupBox4.TabIndex = 39
        Me.GroupBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Version 1.0"
        '
        'lblAbout
        '
        Me.lblAbout.Location = New System.Drawing.Point(136, 200)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(48, 16)
        Me.lblAbout.TabIndex = 41
        Me.lblAbout.TabStop = True
        Me.lblAbout.Text = "About"
        '
        'lblJalveto
        '
        Me.lblJalveto.Location = New System.Drawing.Point(200, 200)
        Me.lblJalveto.Name = "lblJalveto"
        Me.lblJalveto.Size = New System.Drawing.Size(128, 16)
        Me.lblJalveto.TabIndex = 42
        Me.lblJalveto.TabStop = True
        Me.lblJalveto.Text = "http://www.jalveto.com"
        '
        'btnProfiles
        '
        Me.btnProfiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProfiles.Location = New System.Drawing.Point(168, 120)
        Me.btnProfiles.Name = "btnProfiles"
        Me.btnProfiles.Size = New System.Drawing.Size(88, 23)
        Me.btnProfiles.TabIndex = 43
        Me.btnProfiles.Text = "Profiles"
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(485, 9)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(160, 16)
        Me.lblDate.TabIndex = 44
        Me.lblDate.Text = "Today is September 20, 2008"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrDate
        '
        Me.tmrDate.Enabled = True
        Me.tmrDate.Interval = 6000
        '
        'tmrLoad
        '
        Me.tmrLoad.Interval = 500
        '
        'TimedVersion
        '
        Me.TimedVersion.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(654, 230)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.btnProfiles)
        Me.Controls.Add(Me.lblJalveto)
        Me.Controls.Add(Me.lblAbout)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboDays)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MSFlexgrid)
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
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Age CalcMaster PRO by Jalveto"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.MSFlexgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
