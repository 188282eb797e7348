<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfile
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cboYear_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboDay_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtLast As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDelete As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDeleteAll As System.Windows.Forms.LinkLabel
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optBold As System.Windows.Forms.RadioButton
    Friend WithEvents optBoldHighlight As System.Windows.Forms.RadioButton
    Friend WithEvents optRegular As System.Windows.Forms.RadioButton
    Friend WithEvents btnText As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents gbIndividual As System.Windows.Forms.GroupBox
    Friend WithEvents gbOrganization As System.Windows.Forms.GroupBox
    Friend WithEvents optIndividual As System.Windows.Forms.RadioButton
    Friend WithEvents optOrganization As System.Windows.Forms.RadioButton
    Friend WithEvents txtOrganization As System.Windows.Forms.TextBox
    Friend WithEvents lblAdd As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSave As System.Windows.Forms.LinkLabel
    Friend WithEvents cboAD_1 As System.Windows.Forms.ComboBox
    Friend WithEvents lstBirthday As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProfile))
        Me.lstBirthday = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbIndividual = New System.Windows.Forms.GroupBox
        Me.txtLast = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.gbOrganization = New System.Windows.Forms.GroupBox
        Me.txtOrganization = New System.Windows.Forms.TextBox
        Me.optIndividual = New System.Windows.Forms.RadioButton
        Me.optOrganization = New System.Windows.Forms.RadioButton
        Me.lblDelete = New System.Windows.Forms.LinkLabel
        Me.lblDeleteAll = New System.Windows.Forms.LinkLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPhone_2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtPhone_1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtStreet = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.cboYear_1 = New System.Windows.Forms.ComboBox
        Me.cboDay_1 = New System.Windows.Forms.ComboBox
        Me.cboAD_1 = New System.Windows.Forms.ComboBox
        Me.cboMonth_1 = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.optRegular = New System.Windows.Forms.RadioButton
        Me.optBoldHighlight = New System.Windows.Forms.RadioButton
        Me.optBold = New System.Windows.Forms.RadioButton
        Me.lblAdd = New System.Windows.Forms.LinkLabel
        Me.btnText = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblSave = New System.Windows.Forms.LinkLabel
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.gbIndividual.SuspendLayout()
        Me.gbOrganization.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstBirthday
        '
        Me.lstBirthday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBirthday.Location = New System.Drawing.Point(16, 24)
        Me.lstBirthday.Name = "lstBirthday"
        Me.lstBirthday.Size = New System.Drawing.Size(184, 522)
        Me.lstBirthday.Sorted = True
        Me.lstBirthday.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(64, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Birthdays"
        '
        'gbIndividual
        '
        Me.gbIndividual.Controls.Add(Me.txtLast)
        Me.gbIndividual.Controls.Add(Me.Label2)
        Me.gbIndividual.Controls.Add(Me.txtFirst)
        Me.gbIndividual.Controls.Add(Me.Label4)
        Me.gbIndividual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbIndividual.Location = New System.Drawing.Point(240, 8)
        Me.gbIndividual.Name = "gbIndividual"
        Me.gbIndividual.Size = New System.Drawing.Size(344, 80)
        Me.gbIndividual.TabIndex = 4
        Me.gbIndividual.TabStop = False
        Me.gbIndividual.Text = "Individual"
        '
        'txtLast
        '
        Me.txtLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLast.Location = New System.Drawing.Point(72, 48)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.Size = New System.Drawing.Size(264, 20)
        Me.txtLast.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Last Name"
        '
        'txtFirst
        '
        Me.txtFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirst.Location = New System.Drawing.Point(72, 24)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(264, 20)
        Me.txtFirst.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "First Name"
        '
        'gbOrganization
        '
        Me.gbOrganization.Controls.Add(Me.txtOrganization)
        Me.gbOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOrganization.Location = New System.Drawing.Point(240, 96)
        Me.gbOrganization.Name = "gbOrganization"
        Me.gbOrganization.Size = New System.Drawing.Size(344, 48)
        Me.gbOrganization.TabIndex = 5
        Me.gbOrganization.TabStop = False
        Me.gbOrganization.Text = "Organization / Business"
        '
        'txtOrganization
        '
        Me.txtOrganization.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrganization.Location = New System.Drawing.Point(16, 18)
        Me.txtOrganization.Name = "txtOrganization"
        Me.txtOrganization.Size = New System.Drawing.Size(320, 20)
        Me.txtOrganization.TabIndex = 5
        '
        'optIndividual
        '
        Me.optIndividual.Checked = True
        Me.optIndividual.Location = New System.Drawing.Point(216, 40)
        Me.optIndividual.Name = "optIndividual"
        Me.optIndividual.Size = New System.Drawing.Size(16, 24)
        Me.optIndividual.TabIndex = 1
        Me.optIndividual.TabStop = True
        '
        'optOrganization
        '
        Me.optOrganization.Location = New System.Drawing.Point(216, 112)
        Me.optOrganization.Name = "optOrganization"
        Me.optOrganization.Size = New System.Drawing.Size(16, 24)
        Me.optOrganization.TabIndex = 4
        '
        'lblDelete
        '
        Me.lblDelete.Location = New System.Drawing.Point(16, 552)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(40, 16)
        Me.lblDelete.TabIndex = 23
        Me.lblDelete.TabStop = True
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDeleteAll
        '
        Me.lblDeleteAll.Location = New System.Drawing.Point(64, 552)
        Me.lblDeleteAll.Name = "lblDeleteAll"
        Me.lblDeleteAll.Size = New System.Drawing.Size(56, 16)
        Me.lblDeleteAll.TabIndex = 22
        Me.lblDeleteAll.TabStop = True
        Me.lblDeleteAll.Text = "Delete All"
        Me.lblDeleteAll.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtZip)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtPhone_2)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtPhone_1)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtEmail)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtState)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtCity)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtStreet)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(224, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 152)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contact Information"
        '
        'txtZip
        '
        Me.txtZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZip.Location = New System.Drawing.Point(280, 72)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(72, 20)
        Me.txtZip.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(248, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Zip"
        '
        'txtPhone_2
        '
        Me.txtPhone_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone_2.Location = New System.Drawing.Point(248, 120)
        Me.txtPhone_2.Name = "txtPhone_2"
        Me.txtPhone_2.Size = New System.Drawing.Size(104, 20)
        Me.txtPhone_2.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(184, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Phone #2"
        '
        'txtPhone_1
        '
        Me.txtPhone_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone_1.Location = New System.Drawing.Point(72, 120)
        Me.txtPhone_1.Name = "txtPhone_1"
        Me.txtPhone_1.Size = New System.Drawing.Size(104, 20)
        Me.txtPhone_1.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Phone #1"
        '
        'txtEmail
        '
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(96, 96)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(256, 20)
        Me.txtEmail.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "E-mail Address"
        '
        'txtState
        '
        Me.txtState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Location = New System.Drawing.Point(96, 72)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(144, 20)
        Me.txtState.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "State/Province"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(48, 48)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(304, 20)
        Me.txtCity.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Street Address"
        '
        'txtStreet
        '
        Me.txtStreet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStreet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStreet.Location = New System.Drawing.Point(96, 24)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Size = New System.Drawing.Size(256, 20)
        Me.txtStreet.TabIndex = 13
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtDisplay)
        Me.GroupBox4.Controls.Add(Me.cboYear_1)
        Me.GroupBox4.Controls.Add(Me.cboDay_1)
        Me.GroupBox4.Controls.Add(Me.cboAD_1)
        Me.GroupBox4.Controls.Add(Me.cboMonth_1)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(224, 152)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(360, 72)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Date of Birth"
        '
        'txtDisplay
        '
        Me.txtDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplay.Location = New System.Drawing.Point(24, 43)
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.Size = New System.Drawing.Size(296, 20)
        Me.txtDisplay.TabIndex = 10
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboYear_1
        '
        Me.cboYear_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear_1.Location = New System.Drawing.Point(208, 16)
        Me.cboYear_1.Name = "cboYear_1"
        Me.cboYear_1.Size = New System.Drawing.Size(56, 22)
        Me.cboYear_1.TabIndex = 8
        '
        'cboDay_1
        '
        Me.cboDay_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDay_1.Location = New System.Drawing.Point(168, 16)
        Me.cboDay_1.Name = "cboDay_1"
        Me.cboDay_1.Size = New System.Drawing.Size(40, 22)
        Me.cboDay_1.TabIndex = 7
        '
        'cboAD_1
        '
        Me.cboAD_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAD_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAD_1.Location = New System.Drawing.Point(272, 16)
        Me.cboAD_1.Name = "cboAD_1"
        Me.cboAD_1.Size = New System.Drawing.Size(48, 22)
        Me.cboAD_1.TabIndex = 9
        '
        'cboMonth_1
        '
        Me.cboMonth_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMonth_1.Location = New System.Drawing.Point(24, 16)
        Me.cboMonth_1.Name = "cboMonth_1"
        Me.cboMonth_1.Size = New System.Drawing.Size(144, 22)
        Me.cboMonth_1.TabIndex = 6
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtNotes)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(224, 448)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(360, 120)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(16, 16)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(336, 96)
        Me.txtNotes.TabIndex = 19
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optRegular)
        Me.GroupBox6.Controls.Add(Me.optBoldHighlight)
        Me.GroupBox6.Controls.Add(Me.optBold)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(224, 232)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(360, 48)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Display"
        '
        'optRegular
        '
        Me.optRegular.Checked = True
        Me.optRegular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRegular.Location = New System.Drawing.Point(216, 16)
        Me.optRegular.Name = "optRegular"
        Me.optRegular.Size = New System.Drawing.Size(80, 24)
        Me.optRegular.TabIndex = 12
        Me.optRegular.TabStop = True
        Me.optRegular.Text = "Regular"
        '
        'optBoldHighlight
        '
        Me.optBoldHighlight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBoldHighlight.Location = New System.Drawing.Point(112, 16)
        Me.optBoldHighlight.Name = "optBoldHighlight"
        Me.optBoldHighlight.Size = New System.Drawing.Size(96, 24)
        Me.optBoldHighlight.TabIndex = 11
        Me.optBoldHighlight.Text = "Bold/Highlight"
        '
        'optBold
        '
        Me.optBold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBold.Location = New System.Drawing.Point(56, 16)
        Me.optBold.Name = "optBold"
        Me.optBold.Size = New System.Drawing.Size(56, 24)
        Me.optBold.TabIndex = 10
        Me.optBold.Text = "Bold"
        '
        'lblAdd
        '
        Me.lblAdd.BackColor = System.Drawing.Color.White
        Me.lblAdd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAdd.Location = New System.Drawing.Point(128, 552)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(32, 16)
        Me.lblAdd.TabIndex = 21
        Me.lblAdd.TabStop = True
        Me.lblAdd.Text = "ADD"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnText
        '
        Me.btnText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnText.Image = CType(resources.GetObject("btnText.Image"), System.Drawing.Image)
        Me.btnText.Location = New System.Drawing.Point(208, 8)
        Me.btnText.Name = "btnText"
        Me.btnText.Size = New System.Drawing.Size(24, 23)
        Me.btnText.TabIndex = 20
        Me.ToolTip.SetToolTip(Me.btnText, "Save information to textfile")
        '
        'lblSave
        '
        Me.lblSave.BackColor = System.Drawing.Color.White
        Me.lblSave.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSave.Location = New System.Drawing.Point(168, 552)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(40, 16)
        Me.lblSave.TabIndex = 24
        Me.lblSave.TabStop = True
        Me.lblSave.Text = "SAVE"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.Filter = "Text document files|*.txt"
        '
        'frmProfile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(600, 574)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.btnText)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblDeleteAll)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.optOrganization)
        Me.Controls.Add(Me.optIndividual)
        Me.Controls.Add(Me.gbOrganization)
        Me.Controls.Add(Me.gbIndividual)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstBirthday)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile"
        Me.gbIndividual.ResumeLayout(False)
        Me.gbIndividual.PerformLayout()
        Me.gbOrganization.ResumeLayout(False)
        Me.gbOrganization.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
