<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.BtnGetFile = New System.Windows.Forms.Button()
        Me.CB12 = New System.Windows.Forms.ComboBox()
        Me.CB34 = New System.Windows.Forms.ComboBox()
        Me.CB56 = New System.Windows.Forms.ComboBox()
        Me.CB78 = New System.Windows.Forms.ComboBox()
        Me.CB910 = New System.Windows.Forms.ComboBox()
        Me.CB1112 = New System.Windows.Forms.ComboBox()
        Me.CBIA = New System.Windows.Forms.ComboBox()
        Me.CBIB = New System.Windows.Forms.ComboBox()
        Me.LInputA = New System.Windows.Forms.Label()
        Me.LInputB = New System.Windows.Forms.Label()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.PClockConfig = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.InstructionLabel = New System.Windows.Forms.Label()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.BtnMono = New System.Windows.Forms.Button()
        Me.BtnStereo = New System.Windows.Forms.Button()
        Me.LSetAll = New System.Windows.Forms.Label()
        Me.PReset = New System.Windows.Forms.Panel()
        Me.LReset = New System.Windows.Forms.Label()
        Me.BtnChDefault = New System.Windows.Forms.Button()
        Me.TBCN1 = New System.Windows.Forms.TextBox()
        Me.TBCN2 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TBCN4 = New System.Windows.Forms.TextBox()
        Me.TBCN3 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TBCN6 = New System.Windows.Forms.TextBox()
        Me.TBCN5 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TBCN8 = New System.Windows.Forms.TextBox()
        Me.TBCN7 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TBCN10 = New System.Windows.Forms.TextBox()
        Me.TBCN9 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TBCN12 = New System.Windows.Forms.TextBox()
        Me.TBCN11 = New System.Windows.Forms.TextBox()
        Me.CB3132 = New System.Windows.Forms.ComboBox()
        Me.CB2930 = New System.Windows.Forms.ComboBox()
        Me.CB2728 = New System.Windows.Forms.ComboBox()
        Me.CB2526 = New System.Windows.Forms.ComboBox()
        Me.CB2324 = New System.Windows.Forms.ComboBox()
        Me.CB2122 = New System.Windows.Forms.ComboBox()
        Me.CB1920 = New System.Windows.Forms.ComboBox()
        Me.CB1718 = New System.Windows.Forms.ComboBox()
        Me.CB1516 = New System.Windows.Forms.ComboBox()
        Me.CB1314 = New System.Windows.Forms.ComboBox()
        Me.PChannels = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TBCN32 = New System.Windows.Forms.TextBox()
        Me.TBCN31 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TBCN16 = New System.Windows.Forms.TextBox()
        Me.TBCN15 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.TBCN18 = New System.Windows.Forms.TextBox()
        Me.TBCN17 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TBCN30 = New System.Windows.Forms.TextBox()
        Me.TBCN29 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TBCN14 = New System.Windows.Forms.TextBox()
        Me.TBCN13 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.TBCN20 = New System.Windows.Forms.TextBox()
        Me.TBCN19 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TBCN28 = New System.Windows.Forms.TextBox()
        Me.TBCN27 = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.TBCN22 = New System.Windows.Forms.TextBox()
        Me.TBCN21 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TBCN26 = New System.Windows.Forms.TextBox()
        Me.TBCN25 = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.TBCN24 = New System.Windows.Forms.TextBox()
        Me.TBCN23 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PImportFile = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PChNaming = New System.Windows.Forms.Panel()
        Me.PStereoChLink = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtnSaveAs = New System.Windows.Forms.Button()
        Me.PClockConfig.SuspendLayout()
        Me.PReset.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PChannels.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.PImportFile.SuspendLayout()
        Me.PChNaming.SuspendLayout()
        Me.PStereoChLink.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnClose.Location = New System.Drawing.Point(221, 542)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(81, 23)
        Me.BtnClose.TabIndex = 56
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "HBPRO Config Editor"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'BtnGetFile
        '
        Me.BtnGetFile.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnGetFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnGetFile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnGetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetFile.Location = New System.Drawing.Point(9, 68)
        Me.BtnGetFile.Name = "BtnGetFile"
        Me.BtnGetFile.Size = New System.Drawing.Size(75, 23)
        Me.BtnGetFile.TabIndex = 1
        Me.BtnGetFile.Text = "Get File"
        Me.BtnGetFile.UseVisualStyleBackColor = False
        '
        'CB12
        '
        Me.CB12.BackColor = System.Drawing.SystemColors.Window
        Me.CB12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB12.DropDownWidth = 70
        Me.CB12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB12.FormattingEnabled = True
        Me.CB12.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB12.Location = New System.Drawing.Point(105, 14)
        Me.CB12.MaxDropDownItems = 2
        Me.CB12.MaxLength = 6
        Me.CB12.Name = "CB12"
        Me.CB12.Size = New System.Drawing.Size(68, 21)
        Me.CB12.Sorted = True
        Me.CB12.TabIndex = 6
        '
        'CB34
        '
        Me.CB34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB34.DropDownWidth = 70
        Me.CB34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB34.FormattingEnabled = True
        Me.CB34.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB34.Location = New System.Drawing.Point(105, 14)
        Me.CB34.MaxDropDownItems = 2
        Me.CB34.MaxLength = 6
        Me.CB34.Name = "CB34"
        Me.CB34.Size = New System.Drawing.Size(68, 21)
        Me.CB34.Sorted = True
        Me.CB34.TabIndex = 9
        '
        'CB56
        '
        Me.CB56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB56.DropDownWidth = 70
        Me.CB56.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB56.FormattingEnabled = True
        Me.CB56.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB56.Location = New System.Drawing.Point(105, 14)
        Me.CB56.MaxDropDownItems = 2
        Me.CB56.MaxLength = 6
        Me.CB56.Name = "CB56"
        Me.CB56.Size = New System.Drawing.Size(68, 21)
        Me.CB56.Sorted = True
        Me.CB56.TabIndex = 12
        '
        'CB78
        '
        Me.CB78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB78.DropDownWidth = 70
        Me.CB78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB78.FormattingEnabled = True
        Me.CB78.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB78.Location = New System.Drawing.Point(105, 14)
        Me.CB78.MaxDropDownItems = 2
        Me.CB78.MaxLength = 6
        Me.CB78.Name = "CB78"
        Me.CB78.Size = New System.Drawing.Size(68, 21)
        Me.CB78.Sorted = True
        Me.CB78.TabIndex = 15
        '
        'CB910
        '
        Me.CB910.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB910.DropDownWidth = 70
        Me.CB910.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB910.FormattingEnabled = True
        Me.CB910.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB910.Location = New System.Drawing.Point(105, 14)
        Me.CB910.MaxDropDownItems = 2
        Me.CB910.MaxLength = 6
        Me.CB910.Name = "CB910"
        Me.CB910.Size = New System.Drawing.Size(68, 21)
        Me.CB910.Sorted = True
        Me.CB910.TabIndex = 18
        '
        'CB1112
        '
        Me.CB1112.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1112.DropDownWidth = 70
        Me.CB1112.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB1112.FormattingEnabled = True
        Me.CB1112.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB1112.Location = New System.Drawing.Point(105, 14)
        Me.CB1112.MaxDropDownItems = 2
        Me.CB1112.MaxLength = 6
        Me.CB1112.Name = "CB1112"
        Me.CB1112.Size = New System.Drawing.Size(68, 21)
        Me.CB1112.Sorted = True
        Me.CB1112.TabIndex = 21
        '
        'CBIA
        '
        Me.CBIA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBIA.DropDownWidth = 70
        Me.CBIA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBIA.FormattingEnabled = True
        Me.CBIA.Items.AddRange(New Object() {"Internal", "External"})
        Me.CBIA.Location = New System.Drawing.Point(68, 100)
        Me.CBIA.MaxDropDownItems = 2
        Me.CBIA.MaxLength = 6
        Me.CBIA.Name = "CBIA"
        Me.CBIA.Size = New System.Drawing.Size(68, 21)
        Me.CBIA.TabIndex = 2
        '
        'CBIB
        '
        Me.CBIB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBIB.DropDownWidth = 70
        Me.CBIB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CBIB.FormattingEnabled = True
        Me.CBIB.Items.AddRange(New Object() {"Internal", "External"})
        Me.CBIB.Location = New System.Drawing.Point(68, 127)
        Me.CBIB.MaxDropDownItems = 2
        Me.CBIB.MaxLength = 6
        Me.CBIB.Name = "CBIB"
        Me.CBIB.Size = New System.Drawing.Size(68, 21)
        Me.CBIB.TabIndex = 3
        '
        'LInputA
        '
        Me.LInputA.AutoSize = True
        Me.LInputA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInputA.ForeColor = System.Drawing.SystemColors.Info
        Me.LInputA.Location = New System.Drawing.Point(8, 103)
        Me.LInputA.Name = "LInputA"
        Me.LInputA.Size = New System.Drawing.Size(59, 13)
        Me.LInputA.TabIndex = 0
        Me.LInputA.Text = "Input A ="
        Me.LInputA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LInputB
        '
        Me.LInputB.AutoSize = True
        Me.LInputB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LInputB.ForeColor = System.Drawing.SystemColors.Info
        Me.LInputB.Location = New System.Drawing.Point(8, 130)
        Me.LInputB.Name = "LInputB"
        Me.LInputB.Size = New System.Drawing.Size(59, 13)
        Me.LInputB.TabIndex = 0
        Me.LInputB.Text = "Input B ="
        Me.LInputB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(19, 542)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(81, 23)
        Me.BtnSave.TabIndex = 55
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'PClockConfig
        '
        Me.PClockConfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PClockConfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PClockConfig.Controls.Add(Me.Label5)
        Me.PClockConfig.Controls.Add(Me.CBIB)
        Me.PClockConfig.Controls.Add(Me.CBIA)
        Me.PClockConfig.Controls.Add(Me.LInputA)
        Me.PClockConfig.Controls.Add(Me.LInputB)
        Me.PClockConfig.Controls.Add(Me.Label6)
        Me.PClockConfig.Location = New System.Drawing.Point(12, 160)
        Me.PClockConfig.Name = "PClockConfig"
        Me.PClockConfig.Size = New System.Drawing.Size(301, 159)
        Me.PClockConfig.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label5.Location = New System.Drawing.Point(3, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "CLOCK CONFIGURATION"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Location = New System.Drawing.Point(6, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(269, 60)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Choose ""External"" if Word Clock Card is installed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in a card slot." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Exter" &
    "nal Clock: Input = ""External""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Internal Clock: Input = ""Internal"""
        '
        'InstructionLabel
        '
        Me.InstructionLabel.AutoSize = True
        Me.InstructionLabel.Location = New System.Drawing.Point(13, 54)
        Me.InstructionLabel.Name = "InstructionLabel"
        Me.InstructionLabel.Size = New System.Drawing.Size(245, 143)
        Me.InstructionLabel.TabIndex = 0
        Me.InstructionLabel.Text = resources.GetString("InstructionLabel.Text")
        Me.InstructionLabel.Visible = False
        '
        'BtnMono
        '
        Me.BtnMono.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnMono.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnMono.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMono.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMono.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnMono.Location = New System.Drawing.Point(26, 28)
        Me.BtnMono.Name = "BtnMono"
        Me.BtnMono.Size = New System.Drawing.Size(81, 23)
        Me.BtnMono.TabIndex = 52
        Me.BtnMono.Text = "MONO"
        Me.BtnMono.UseVisualStyleBackColor = False
        '
        'BtnStereo
        '
        Me.BtnStereo.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnStereo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnStereo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStereo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStereo.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnStereo.Location = New System.Drawing.Point(119, 28)
        Me.BtnStereo.Name = "BtnStereo"
        Me.BtnStereo.Size = New System.Drawing.Size(81, 23)
        Me.BtnStereo.TabIndex = 53
        Me.BtnStereo.Text = "STEREO"
        Me.BtnStereo.UseVisualStyleBackColor = False
        '
        'LSetAll
        '
        Me.LSetAll.AutoSize = True
        Me.LSetAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSetAll.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LSetAll.Location = New System.Drawing.Point(57, 6)
        Me.LSetAll.Name = "LSetAll"
        Me.LSetAll.Size = New System.Drawing.Size(112, 15)
        Me.LSetAll.TabIndex = 0
        Me.LSetAll.Text = "Set All Channels"
        '
        'PReset
        '
        Me.PReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PReset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PReset.Controls.Add(Me.LReset)
        Me.PReset.Controls.Add(Me.BtnChDefault)
        Me.PReset.Controls.Add(Me.BtnMono)
        Me.PReset.Controls.Add(Me.LSetAll)
        Me.PReset.Controls.Add(Me.BtnStereo)
        Me.PReset.Location = New System.Drawing.Point(319, 468)
        Me.PReset.Name = "PReset"
        Me.PReset.Size = New System.Drawing.Size(440, 63)
        Me.PReset.TabIndex = 4
        '
        'LReset
        '
        Me.LReset.AutoSize = True
        Me.LReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LReset.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LReset.Location = New System.Drawing.Point(239, 7)
        Me.LReset.Name = "LReset"
        Me.LReset.Size = New System.Drawing.Size(170, 15)
        Me.LReset.TabIndex = 0
        Me.LReset.Text = "Reset All Channel Names"
        '
        'BtnChDefault
        '
        Me.BtnChDefault.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnChDefault.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnChDefault.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnChDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnChDefault.Location = New System.Drawing.Point(245, 29)
        Me.BtnChDefault.Name = "BtnChDefault"
        Me.BtnChDefault.Size = New System.Drawing.Size(161, 23)
        Me.BtnChDefault.TabIndex = 54
        Me.BtnChDefault.Text = "RESET"
        Me.BtnChDefault.UseVisualStyleBackColor = False
        '
        'TBCN1
        '
        Me.TBCN1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN1.Location = New System.Drawing.Point(3, 3)
        Me.TBCN1.MaxLength = 9
        Me.TBCN1.Name = "TBCN1"
        Me.TBCN1.Size = New System.Drawing.Size(80, 20)
        Me.TBCN1.TabIndex = 4
        Me.TBCN1.Text = "INPUT 01"
        '
        'TBCN2
        '
        Me.TBCN2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN2.Location = New System.Drawing.Point(3, 26)
        Me.TBCN2.MaxLength = 9
        Me.TBCN2.Name = "TBCN2"
        Me.TBCN2.Size = New System.Drawing.Size(80, 20)
        Me.TBCN2.TabIndex = 5
        Me.TBCN2.Text = "INPUT 02"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TBCN2)
        Me.Panel4.Controls.Add(Me.TBCN1)
        Me.Panel4.Controls.Add(Me.CB12)
        Me.Panel4.Location = New System.Drawing.Point(13, 15)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(197, 50)
        Me.Panel4.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.TBCN4)
        Me.Panel5.Controls.Add(Me.TBCN3)
        Me.Panel5.Controls.Add(Me.CB34)
        Me.Panel5.Location = New System.Drawing.Point(13, 67)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(197, 50)
        Me.Panel5.TabIndex = 1
        '
        'TBCN4
        '
        Me.TBCN4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN4.Location = New System.Drawing.Point(3, 27)
        Me.TBCN4.MaxLength = 9
        Me.TBCN4.Name = "TBCN4"
        Me.TBCN4.Size = New System.Drawing.Size(80, 20)
        Me.TBCN4.TabIndex = 8
        Me.TBCN4.Text = "INPUT 04"
        '
        'TBCN3
        '
        Me.TBCN3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN3.Location = New System.Drawing.Point(3, 4)
        Me.TBCN3.MaxLength = 9
        Me.TBCN3.Name = "TBCN3"
        Me.TBCN3.Size = New System.Drawing.Size(80, 20)
        Me.TBCN3.TabIndex = 7
        Me.TBCN3.Text = "INPUT 03"
        '
        'Panel6
        '
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.TBCN6)
        Me.Panel6.Controls.Add(Me.TBCN5)
        Me.Panel6.Controls.Add(Me.CB56)
        Me.Panel6.Location = New System.Drawing.Point(13, 120)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(197, 50)
        Me.Panel6.TabIndex = 2
        '
        'TBCN6
        '
        Me.TBCN6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN6.Location = New System.Drawing.Point(3, 26)
        Me.TBCN6.MaxLength = 9
        Me.TBCN6.Name = "TBCN6"
        Me.TBCN6.Size = New System.Drawing.Size(80, 20)
        Me.TBCN6.TabIndex = 11
        Me.TBCN6.Text = "INPUT 06"
        '
        'TBCN5
        '
        Me.TBCN5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN5.Location = New System.Drawing.Point(3, 3)
        Me.TBCN5.MaxLength = 9
        Me.TBCN5.Name = "TBCN5"
        Me.TBCN5.Size = New System.Drawing.Size(80, 20)
        Me.TBCN5.TabIndex = 10
        Me.TBCN5.Text = "INPUT 05"
        '
        'Panel7
        '
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.TBCN8)
        Me.Panel7.Controls.Add(Me.TBCN7)
        Me.Panel7.Controls.Add(Me.CB78)
        Me.Panel7.Location = New System.Drawing.Point(13, 172)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(197, 50)
        Me.Panel7.TabIndex = 3
        '
        'TBCN8
        '
        Me.TBCN8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN8.Location = New System.Drawing.Point(3, 26)
        Me.TBCN8.MaxLength = 9
        Me.TBCN8.Name = "TBCN8"
        Me.TBCN8.Size = New System.Drawing.Size(80, 20)
        Me.TBCN8.TabIndex = 14
        Me.TBCN8.Text = "INPUT 08"
        '
        'TBCN7
        '
        Me.TBCN7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN7.Location = New System.Drawing.Point(3, 3)
        Me.TBCN7.MaxLength = 9
        Me.TBCN7.Name = "TBCN7"
        Me.TBCN7.Size = New System.Drawing.Size(80, 20)
        Me.TBCN7.TabIndex = 13
        Me.TBCN7.Text = "INPUT 07"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.TBCN10)
        Me.Panel8.Controls.Add(Me.TBCN9)
        Me.Panel8.Controls.Add(Me.CB910)
        Me.Panel8.Location = New System.Drawing.Point(13, 224)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(197, 50)
        Me.Panel8.TabIndex = 4
        '
        'TBCN10
        '
        Me.TBCN10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN10.Location = New System.Drawing.Point(3, 26)
        Me.TBCN10.MaxLength = 9
        Me.TBCN10.Name = "TBCN10"
        Me.TBCN10.Size = New System.Drawing.Size(80, 20)
        Me.TBCN10.TabIndex = 17
        Me.TBCN10.Text = "INPUT 10"
        '
        'TBCN9
        '
        Me.TBCN9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN9.Location = New System.Drawing.Point(3, 3)
        Me.TBCN9.MaxLength = 9
        Me.TBCN9.Name = "TBCN9"
        Me.TBCN9.Size = New System.Drawing.Size(80, 20)
        Me.TBCN9.TabIndex = 16
        Me.TBCN9.Text = "INPUT 09"
        '
        'Panel9
        '
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.TBCN12)
        Me.Panel9.Controls.Add(Me.TBCN11)
        Me.Panel9.Controls.Add(Me.CB1112)
        Me.Panel9.Location = New System.Drawing.Point(13, 276)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(197, 50)
        Me.Panel9.TabIndex = 5
        '
        'TBCN12
        '
        Me.TBCN12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN12.Location = New System.Drawing.Point(3, 26)
        Me.TBCN12.MaxLength = 9
        Me.TBCN12.Name = "TBCN12"
        Me.TBCN12.Size = New System.Drawing.Size(80, 20)
        Me.TBCN12.TabIndex = 20
        Me.TBCN12.Text = "INPUT 12"
        '
        'TBCN11
        '
        Me.TBCN11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN11.Location = New System.Drawing.Point(3, 3)
        Me.TBCN11.MaxLength = 9
        Me.TBCN11.Name = "TBCN11"
        Me.TBCN11.Size = New System.Drawing.Size(80, 20)
        Me.TBCN11.TabIndex = 19
        Me.TBCN11.Text = "INPUT 11"
        '
        'CB3132
        '
        Me.CB3132.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB3132.DropDownWidth = 70
        Me.CB3132.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB3132.FormattingEnabled = True
        Me.CB3132.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB3132.Location = New System.Drawing.Point(105, 14)
        Me.CB3132.MaxDropDownItems = 2
        Me.CB3132.MaxLength = 6
        Me.CB3132.Name = "CB3132"
        Me.CB3132.Size = New System.Drawing.Size(68, 21)
        Me.CB3132.Sorted = True
        Me.CB3132.TabIndex = 51
        '
        'CB2930
        '
        Me.CB2930.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB2930.DropDownWidth = 70
        Me.CB2930.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB2930.FormattingEnabled = True
        Me.CB2930.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB2930.Location = New System.Drawing.Point(105, 14)
        Me.CB2930.MaxDropDownItems = 2
        Me.CB2930.MaxLength = 6
        Me.CB2930.Name = "CB2930"
        Me.CB2930.Size = New System.Drawing.Size(68, 21)
        Me.CB2930.Sorted = True
        Me.CB2930.TabIndex = 48
        '
        'CB2728
        '
        Me.CB2728.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB2728.DropDownWidth = 70
        Me.CB2728.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB2728.FormattingEnabled = True
        Me.CB2728.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB2728.Location = New System.Drawing.Point(105, 14)
        Me.CB2728.MaxDropDownItems = 2
        Me.CB2728.MaxLength = 6
        Me.CB2728.Name = "CB2728"
        Me.CB2728.Size = New System.Drawing.Size(68, 21)
        Me.CB2728.Sorted = True
        Me.CB2728.TabIndex = 45
        '
        'CB2526
        '
        Me.CB2526.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB2526.DropDownWidth = 70
        Me.CB2526.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB2526.FormattingEnabled = True
        Me.CB2526.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB2526.Location = New System.Drawing.Point(105, 14)
        Me.CB2526.MaxDropDownItems = 2
        Me.CB2526.MaxLength = 6
        Me.CB2526.Name = "CB2526"
        Me.CB2526.Size = New System.Drawing.Size(68, 21)
        Me.CB2526.Sorted = True
        Me.CB2526.TabIndex = 42
        '
        'CB2324
        '
        Me.CB2324.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB2324.DropDownWidth = 70
        Me.CB2324.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB2324.FormattingEnabled = True
        Me.CB2324.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB2324.Location = New System.Drawing.Point(105, 14)
        Me.CB2324.MaxDropDownItems = 2
        Me.CB2324.MaxLength = 6
        Me.CB2324.Name = "CB2324"
        Me.CB2324.Size = New System.Drawing.Size(68, 21)
        Me.CB2324.Sorted = True
        Me.CB2324.TabIndex = 39
        '
        'CB2122
        '
        Me.CB2122.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB2122.DropDownWidth = 70
        Me.CB2122.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB2122.FormattingEnabled = True
        Me.CB2122.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB2122.Location = New System.Drawing.Point(105, 14)
        Me.CB2122.MaxDropDownItems = 2
        Me.CB2122.MaxLength = 6
        Me.CB2122.Name = "CB2122"
        Me.CB2122.Size = New System.Drawing.Size(68, 21)
        Me.CB2122.Sorted = True
        Me.CB2122.TabIndex = 36
        '
        'CB1920
        '
        Me.CB1920.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1920.DropDownWidth = 70
        Me.CB1920.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB1920.FormattingEnabled = True
        Me.CB1920.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB1920.Location = New System.Drawing.Point(105, 14)
        Me.CB1920.MaxDropDownItems = 2
        Me.CB1920.MaxLength = 6
        Me.CB1920.Name = "CB1920"
        Me.CB1920.Size = New System.Drawing.Size(68, 21)
        Me.CB1920.Sorted = True
        Me.CB1920.TabIndex = 33
        '
        'CB1718
        '
        Me.CB1718.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1718.DropDownWidth = 70
        Me.CB1718.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB1718.FormattingEnabled = True
        Me.CB1718.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB1718.Location = New System.Drawing.Point(105, 14)
        Me.CB1718.MaxDropDownItems = 2
        Me.CB1718.MaxLength = 6
        Me.CB1718.Name = "CB1718"
        Me.CB1718.Size = New System.Drawing.Size(68, 21)
        Me.CB1718.Sorted = True
        Me.CB1718.TabIndex = 30
        '
        'CB1516
        '
        Me.CB1516.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1516.DropDownWidth = 70
        Me.CB1516.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB1516.FormattingEnabled = True
        Me.CB1516.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB1516.Location = New System.Drawing.Point(105, 14)
        Me.CB1516.MaxDropDownItems = 2
        Me.CB1516.MaxLength = 6
        Me.CB1516.Name = "CB1516"
        Me.CB1516.Size = New System.Drawing.Size(68, 21)
        Me.CB1516.Sorted = True
        Me.CB1516.TabIndex = 27
        '
        'CB1314
        '
        Me.CB1314.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1314.DropDownWidth = 70
        Me.CB1314.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CB1314.FormattingEnabled = True
        Me.CB1314.Items.AddRange(New Object() {"MONO", "STEREO"})
        Me.CB1314.Location = New System.Drawing.Point(105, 14)
        Me.CB1314.MaxDropDownItems = 2
        Me.CB1314.MaxLength = 6
        Me.CB1314.Name = "CB1314"
        Me.CB1314.Size = New System.Drawing.Size(68, 21)
        Me.CB1314.Sorted = True
        Me.CB1314.TabIndex = 24
        '
        'PChannels
        '
        Me.PChannels.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PChannels.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PChannels.Controls.Add(Me.Panel12)
        Me.PChannels.Controls.Add(Me.Panel4)
        Me.PChannels.Controls.Add(Me.Panel11)
        Me.PChannels.Controls.Add(Me.Panel19)
        Me.PChannels.Controls.Add(Me.Panel13)
        Me.PChannels.Controls.Add(Me.Panel5)
        Me.PChannels.Controls.Add(Me.Panel10)
        Me.PChannels.Controls.Add(Me.Panel18)
        Me.PChannels.Controls.Add(Me.Panel14)
        Me.PChannels.Controls.Add(Me.Panel6)
        Me.PChannels.Controls.Add(Me.Panel9)
        Me.PChannels.Controls.Add(Me.Panel17)
        Me.PChannels.Controls.Add(Me.Panel15)
        Me.PChannels.Controls.Add(Me.Panel7)
        Me.PChannels.Controls.Add(Me.Panel8)
        Me.PChannels.Controls.Add(Me.Panel16)
        Me.PChannels.Location = New System.Drawing.Point(319, 16)
        Me.PChannels.Name = "PChannels"
        Me.PChannels.Size = New System.Drawing.Size(440, 446)
        Me.PChannels.TabIndex = 3
        '
        'Panel12
        '
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.CB3132)
        Me.Panel12.Controls.Add(Me.TBCN32)
        Me.Panel12.Controls.Add(Me.TBCN31)
        Me.Panel12.Location = New System.Drawing.Point(228, 380)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(197, 50)
        Me.Panel12.TabIndex = 15
        '
        'TBCN32
        '
        Me.TBCN32.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN32.Location = New System.Drawing.Point(3, 26)
        Me.TBCN32.MaxLength = 9
        Me.TBCN32.Name = "TBCN32"
        Me.TBCN32.Size = New System.Drawing.Size(80, 20)
        Me.TBCN32.TabIndex = 50
        Me.TBCN32.Text = "INPUT 32"
        '
        'TBCN31
        '
        Me.TBCN31.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN31.Location = New System.Drawing.Point(3, 3)
        Me.TBCN31.MaxLength = 9
        Me.TBCN31.Name = "TBCN31"
        Me.TBCN31.Size = New System.Drawing.Size(80, 20)
        Me.TBCN31.TabIndex = 49
        Me.TBCN31.Text = "INPUT 31"
        '
        'Panel11
        '
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.CB1516)
        Me.Panel11.Controls.Add(Me.TBCN16)
        Me.Panel11.Controls.Add(Me.TBCN15)
        Me.Panel11.Location = New System.Drawing.Point(13, 380)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(197, 50)
        Me.Panel11.TabIndex = 7
        '
        'TBCN16
        '
        Me.TBCN16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN16.Location = New System.Drawing.Point(3, 26)
        Me.TBCN16.MaxLength = 9
        Me.TBCN16.Name = "TBCN16"
        Me.TBCN16.Size = New System.Drawing.Size(80, 20)
        Me.TBCN16.TabIndex = 26
        Me.TBCN16.Text = "INPUT 16"
        '
        'TBCN15
        '
        Me.TBCN15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN15.Location = New System.Drawing.Point(3, 3)
        Me.TBCN15.MaxLength = 9
        Me.TBCN15.Name = "TBCN15"
        Me.TBCN15.Size = New System.Drawing.Size(80, 20)
        Me.TBCN15.TabIndex = 25
        Me.TBCN15.Text = "INPUT 15"
        '
        'Panel19
        '
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.CB1718)
        Me.Panel19.Controls.Add(Me.TBCN18)
        Me.Panel19.Controls.Add(Me.TBCN17)
        Me.Panel19.Location = New System.Drawing.Point(228, 15)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(197, 50)
        Me.Panel19.TabIndex = 8
        '
        'TBCN18
        '
        Me.TBCN18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN18.Location = New System.Drawing.Point(3, 26)
        Me.TBCN18.MaxLength = 9
        Me.TBCN18.Name = "TBCN18"
        Me.TBCN18.Size = New System.Drawing.Size(80, 20)
        Me.TBCN18.TabIndex = 29
        Me.TBCN18.Text = "INPUT 18"
        '
        'TBCN17
        '
        Me.TBCN17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN17.Location = New System.Drawing.Point(3, 3)
        Me.TBCN17.MaxLength = 9
        Me.TBCN17.Name = "TBCN17"
        Me.TBCN17.Size = New System.Drawing.Size(80, 20)
        Me.TBCN17.TabIndex = 28
        Me.TBCN17.Text = "INPUT 17"
        '
        'Panel13
        '
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.CB2930)
        Me.Panel13.Controls.Add(Me.TBCN30)
        Me.Panel13.Controls.Add(Me.TBCN29)
        Me.Panel13.Location = New System.Drawing.Point(228, 328)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(197, 50)
        Me.Panel13.TabIndex = 14
        '
        'TBCN30
        '
        Me.TBCN30.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN30.Location = New System.Drawing.Point(3, 26)
        Me.TBCN30.MaxLength = 9
        Me.TBCN30.Name = "TBCN30"
        Me.TBCN30.Size = New System.Drawing.Size(80, 20)
        Me.TBCN30.TabIndex = 47
        Me.TBCN30.Text = "INPUT 30"
        '
        'TBCN29
        '
        Me.TBCN29.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN29.Location = New System.Drawing.Point(3, 3)
        Me.TBCN29.MaxLength = 9
        Me.TBCN29.Name = "TBCN29"
        Me.TBCN29.Size = New System.Drawing.Size(80, 20)
        Me.TBCN29.TabIndex = 46
        Me.TBCN29.Text = "INPUT 29"
        '
        'Panel10
        '
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.CB1314)
        Me.Panel10.Controls.Add(Me.TBCN14)
        Me.Panel10.Controls.Add(Me.TBCN13)
        Me.Panel10.Location = New System.Drawing.Point(13, 328)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(197, 50)
        Me.Panel10.TabIndex = 6
        '
        'TBCN14
        '
        Me.TBCN14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN14.Location = New System.Drawing.Point(3, 26)
        Me.TBCN14.MaxLength = 9
        Me.TBCN14.Name = "TBCN14"
        Me.TBCN14.Size = New System.Drawing.Size(80, 20)
        Me.TBCN14.TabIndex = 23
        Me.TBCN14.Text = "INPUT 14"
        '
        'TBCN13
        '
        Me.TBCN13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN13.Location = New System.Drawing.Point(3, 3)
        Me.TBCN13.MaxLength = 9
        Me.TBCN13.Name = "TBCN13"
        Me.TBCN13.Size = New System.Drawing.Size(80, 20)
        Me.TBCN13.TabIndex = 22
        Me.TBCN13.Text = "INPUT 13"
        '
        'Panel18
        '
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.CB1920)
        Me.Panel18.Controls.Add(Me.TBCN20)
        Me.Panel18.Controls.Add(Me.TBCN19)
        Me.Panel18.Location = New System.Drawing.Point(228, 67)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(197, 50)
        Me.Panel18.TabIndex = 9
        '
        'TBCN20
        '
        Me.TBCN20.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN20.Location = New System.Drawing.Point(3, 27)
        Me.TBCN20.MaxLength = 9
        Me.TBCN20.Name = "TBCN20"
        Me.TBCN20.Size = New System.Drawing.Size(80, 20)
        Me.TBCN20.TabIndex = 32
        Me.TBCN20.Text = "INPUT 20"
        '
        'TBCN19
        '
        Me.TBCN19.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN19.Location = New System.Drawing.Point(3, 4)
        Me.TBCN19.MaxLength = 9
        Me.TBCN19.Name = "TBCN19"
        Me.TBCN19.Size = New System.Drawing.Size(80, 20)
        Me.TBCN19.TabIndex = 1
        Me.TBCN19.Text = "INPUT 19"
        '
        'Panel14
        '
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.CB2728)
        Me.Panel14.Controls.Add(Me.TBCN28)
        Me.Panel14.Controls.Add(Me.TBCN27)
        Me.Panel14.Location = New System.Drawing.Point(228, 276)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(197, 50)
        Me.Panel14.TabIndex = 13
        '
        'TBCN28
        '
        Me.TBCN28.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN28.Location = New System.Drawing.Point(3, 26)
        Me.TBCN28.MaxLength = 9
        Me.TBCN28.Name = "TBCN28"
        Me.TBCN28.Size = New System.Drawing.Size(80, 20)
        Me.TBCN28.TabIndex = 44
        Me.TBCN28.Text = "INPUT 28"
        '
        'TBCN27
        '
        Me.TBCN27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN27.Location = New System.Drawing.Point(3, 3)
        Me.TBCN27.MaxLength = 9
        Me.TBCN27.Name = "TBCN27"
        Me.TBCN27.Size = New System.Drawing.Size(80, 20)
        Me.TBCN27.TabIndex = 43
        Me.TBCN27.Text = "INPUT 27"
        '
        'Panel17
        '
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.CB2122)
        Me.Panel17.Controls.Add(Me.TBCN22)
        Me.Panel17.Controls.Add(Me.TBCN21)
        Me.Panel17.Location = New System.Drawing.Point(228, 120)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(197, 50)
        Me.Panel17.TabIndex = 10
        '
        'TBCN22
        '
        Me.TBCN22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN22.Location = New System.Drawing.Point(3, 26)
        Me.TBCN22.MaxLength = 9
        Me.TBCN22.Name = "TBCN22"
        Me.TBCN22.Size = New System.Drawing.Size(80, 20)
        Me.TBCN22.TabIndex = 35
        Me.TBCN22.Text = "INPUT 22"
        '
        'TBCN21
        '
        Me.TBCN21.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN21.Location = New System.Drawing.Point(3, 3)
        Me.TBCN21.MaxLength = 9
        Me.TBCN21.Name = "TBCN21"
        Me.TBCN21.Size = New System.Drawing.Size(80, 20)
        Me.TBCN21.TabIndex = 34
        Me.TBCN21.Text = "INPUT 21"
        '
        'Panel15
        '
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.CB2526)
        Me.Panel15.Controls.Add(Me.TBCN26)
        Me.Panel15.Controls.Add(Me.TBCN25)
        Me.Panel15.Location = New System.Drawing.Point(228, 224)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(197, 50)
        Me.Panel15.TabIndex = 12
        '
        'TBCN26
        '
        Me.TBCN26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN26.Location = New System.Drawing.Point(3, 26)
        Me.TBCN26.MaxLength = 9
        Me.TBCN26.Name = "TBCN26"
        Me.TBCN26.Size = New System.Drawing.Size(80, 20)
        Me.TBCN26.TabIndex = 41
        Me.TBCN26.Text = "INPUT 26"
        '
        'TBCN25
        '
        Me.TBCN25.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN25.Location = New System.Drawing.Point(3, 3)
        Me.TBCN25.MaxLength = 9
        Me.TBCN25.Name = "TBCN25"
        Me.TBCN25.Size = New System.Drawing.Size(80, 20)
        Me.TBCN25.TabIndex = 40
        Me.TBCN25.Text = "INPUT 25"
        '
        'Panel16
        '
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.CB2324)
        Me.Panel16.Controls.Add(Me.TBCN24)
        Me.Panel16.Controls.Add(Me.TBCN23)
        Me.Panel16.Location = New System.Drawing.Point(228, 172)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(197, 50)
        Me.Panel16.TabIndex = 11
        '
        'TBCN24
        '
        Me.TBCN24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN24.Location = New System.Drawing.Point(3, 26)
        Me.TBCN24.MaxLength = 9
        Me.TBCN24.Name = "TBCN24"
        Me.TBCN24.Size = New System.Drawing.Size(80, 20)
        Me.TBCN24.TabIndex = 38
        Me.TBCN24.Text = "INPUT 24"
        '
        'TBCN23
        '
        Me.TBCN23.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBCN23.Location = New System.Drawing.Point(3, 3)
        Me.TBCN23.MaxLength = 9
        Me.TBCN23.Name = "TBCN23"
        Me.TBCN23.Size = New System.Drawing.Size(80, 20)
        Me.TBCN23.TabIndex = 0
        Me.TBCN23.Text = "INPUT 23"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 204)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(212, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "## Editable Channel Names (9 Charactrers)"
        Me.Label2.Visible = False
        '
        'PImportFile
        '
        Me.PImportFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PImportFile.Controls.Add(Me.Label4)
        Me.PImportFile.Controls.Add(Me.Label3)
        Me.PImportFile.Controls.Add(Me.BtnGetFile)
        Me.PImportFile.Location = New System.Drawing.Point(12, 54)
        Me.PImportFile.Name = "PImportFile"
        Me.PImportFile.Size = New System.Drawing.Size(301, 100)
        Me.PImportFile.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Location = New System.Drawing.Point(3, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "IMPORT FILE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(6, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(261, 30)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Begin by importing the Hub's CONFIG.txt file by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "clicking ""Get File"" below."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Location = New System.Drawing.Point(3, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "CHANNEL NAMING"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Location = New System.Drawing.Point(6, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(269, 60)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Edit the default text ""CHANNEL##"" with any" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "combination of letters, numbers, and supported" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "symbols up to 9 characters in le" &
    "ngth. Names will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "display in UPPERCASE."
        '
        'PChNaming
        '
        Me.PChNaming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PChNaming.Controls.Add(Me.Label7)
        Me.PChNaming.Controls.Add(Me.Label8)
        Me.PChNaming.Cursor = System.Windows.Forms.Cursors.Default
        Me.PChNaming.Location = New System.Drawing.Point(12, 325)
        Me.PChNaming.Name = "PChNaming"
        Me.PChNaming.Size = New System.Drawing.Size(301, 100)
        Me.PChNaming.TabIndex = 0
        '
        'PStereoChLink
        '
        Me.PStereoChLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PStereoChLink.Controls.Add(Me.Label9)
        Me.PStereoChLink.Controls.Add(Me.Label10)
        Me.PStereoChLink.Location = New System.Drawing.Point(12, 431)
        Me.PStereoChLink.Name = "PStereoChLink"
        Me.PStereoChLink.Size = New System.Drawing.Size(301, 100)
        Me.PStereoChLink.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label9.Location = New System.Drawing.Point(3, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(257, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "STEREO CHANNEL LINK CONFIGURATION"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label10.Location = New System.Drawing.Point(6, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(268, 60)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Channels 1 thru 32 can be set to mono or stereo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as linked pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Mono" &
    " Channels: Select ""MONO""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Stereo Channels: Select ""STEREO"""
        '
        'BtnSaveAs
        '
        Me.BtnSaveAs.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnSaveAs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnSaveAs.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSaveAs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveAs.Location = New System.Drawing.Point(120, 542)
        Me.BtnSaveAs.Name = "BtnSaveAs"
        Me.BtnSaveAs.Size = New System.Drawing.Size(81, 23)
        Me.BtnSaveAs.TabIndex = 57
        Me.BtnSaveAs.Text = "Save As"
        Me.BtnSaveAs.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(765, 577)
        Me.Controls.Add(Me.BtnSaveAs)
        Me.Controls.Add(Me.PStereoChLink)
        Me.Controls.Add(Me.PChNaming)
        Me.Controls.Add(Me.PImportFile)
        Me.Controls.Add(Me.PClockConfig)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PReset)
        Me.Controls.Add(Me.InstructionLabel)
        Me.Controls.Add(Me.PChannels)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HBPRO_Config"
        Me.PClockConfig.ResumeLayout(False)
        Me.PClockConfig.PerformLayout()
        Me.PReset.ResumeLayout(False)
        Me.PReset.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.PChannels.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.PImportFile.ResumeLayout(False)
        Me.PImportFile.PerformLayout()
        Me.PChNaming.ResumeLayout(False)
        Me.PChNaming.PerformLayout()
        Me.PStereoChLink.ResumeLayout(False)
        Me.PStereoChLink.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnClose As Button
    Friend WithEvents OpenFD As OpenFileDialog
    Friend WithEvents BtnGetFile As Button
    Friend WithEvents CB12 As ComboBox
    Friend WithEvents CB34 As ComboBox
    Friend WithEvents CB56 As ComboBox
    Friend WithEvents CB78 As ComboBox
    Friend WithEvents CB910 As ComboBox
    Friend WithEvents CB1112 As ComboBox
    Friend WithEvents CBIA As ComboBox
    Friend WithEvents CBIB As ComboBox
    Friend WithEvents LInputA As Label
    Friend WithEvents LInputB As Label
    Friend WithEvents BtnSave As Button
    Friend WithEvents PClockConfig As Panel
    Friend WithEvents InstructionLabel As Label
    Friend WithEvents SaveFileDialog As SaveFileDialog
    Friend WithEvents BtnMono As Button
    Friend WithEvents BtnStereo As Button
    Friend WithEvents LSetAll As Label
    Friend WithEvents PReset As Panel
    Friend WithEvents TBCN1 As TextBox
    Friend WithEvents TBCN2 As TextBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents TBCN4 As TextBox
    Friend WithEvents TBCN3 As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents TBCN6 As TextBox
    Friend WithEvents TBCN5 As TextBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents TBCN8 As TextBox
    Friend WithEvents TBCN7 As TextBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents TBCN10 As TextBox
    Friend WithEvents TBCN9 As TextBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents TBCN12 As TextBox
    Friend WithEvents TBCN11 As TextBox
    Friend WithEvents CB3132 As ComboBox
    Friend WithEvents CB2930 As ComboBox
    Friend WithEvents CB2728 As ComboBox
    Friend WithEvents CB2526 As ComboBox
    Friend WithEvents CB2324 As ComboBox
    Friend WithEvents CB2122 As ComboBox
    Friend WithEvents CB1920 As ComboBox
    Friend WithEvents CB1718 As ComboBox
    Friend WithEvents CB1516 As ComboBox
    Friend WithEvents CB1314 As ComboBox
    Friend WithEvents PChannels As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents TBCN32 As TextBox
    Friend WithEvents TBCN31 As TextBox
    Friend WithEvents Panel11 As Panel
    Friend WithEvents TBCN16 As TextBox
    Friend WithEvents TBCN15 As TextBox
    Friend WithEvents Panel19 As Panel
    Friend WithEvents TBCN18 As TextBox
    Friend WithEvents TBCN17 As TextBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents TBCN30 As TextBox
    Friend WithEvents TBCN29 As TextBox
    Friend WithEvents Panel10 As Panel
    Friend WithEvents TBCN14 As TextBox
    Friend WithEvents TBCN13 As TextBox
    Friend WithEvents Panel18 As Panel
    Friend WithEvents TBCN20 As TextBox
    Friend WithEvents TBCN19 As TextBox
    Friend WithEvents Panel14 As Panel
    Friend WithEvents TBCN28 As TextBox
    Friend WithEvents TBCN27 As TextBox
    Friend WithEvents Panel17 As Panel
    Friend WithEvents TBCN22 As TextBox
    Friend WithEvents TBCN21 As TextBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents TBCN26 As TextBox
    Friend WithEvents TBCN25 As TextBox
    Friend WithEvents Panel16 As Panel
    Friend WithEvents TBCN24 As TextBox
    Friend WithEvents TBCN23 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnChDefault As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PImportFile As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents PChNaming As Panel
    Friend WithEvents PStereoChLink As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents LReset As Label
    Friend WithEvents BtnSaveAs As Button
End Class
