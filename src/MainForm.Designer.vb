Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.JudA1Box = New System.Windows.Forms.ComboBox()
        Me.JudA2Box = New System.Windows.Forms.ComboBox()
        Me.JudA3Box = New System.Windows.Forms.ComboBox()
        Me.JudA4Box = New System.Windows.Forms.ComboBox()
        Me.JudA5Box = New System.Windows.Forms.ComboBox()
        Me.JudA6Box = New System.Windows.Forms.ComboBox()
        Me.JudA7Box = New System.Windows.Forms.ComboBox()
        Me.JudA8Box = New System.Windows.Forms.ComboBox()
        Me.JudA9Box = New System.Windows.Forms.ComboBox()
        Me.JudB1Box = New System.Windows.Forms.ComboBox()
        Me.JudB2Box = New System.Windows.Forms.ComboBox()
        Me.JudB3Box = New System.Windows.Forms.ComboBox()
        Me.JudB4Box = New System.Windows.Forms.ComboBox()
        Me.JudB5Box = New System.Windows.Forms.ComboBox()
        Me.JudB6Box = New System.Windows.Forms.ComboBox()
        Me.JudB7Box = New System.Windows.Forms.ComboBox()
        Me.JudB8Box = New System.Windows.Forms.ComboBox()
        Me.JudB9Box = New System.Windows.Forms.ComboBox()
        Me.JudC1Box = New System.Windows.Forms.ComboBox()
        Me.JudC2Box = New System.Windows.Forms.ComboBox()
        Me.JudC3Box = New System.Windows.Forms.ComboBox()
        Me.JudC4Box = New System.Windows.Forms.ComboBox()
        Me.JudC5Box = New System.Windows.Forms.ComboBox()
        Me.JudC6Box = New System.Windows.Forms.ComboBox()
        Me.JudC7Box = New System.Windows.Forms.ComboBox()
        Me.JudC8Box = New System.Windows.Forms.ComboBox()
        Me.JudC9Box = New System.Windows.Forms.ComboBox()
        Me.PlacementLbl = New System.Windows.Forms.Label()
        Me.ContestantLbl = New System.Windows.Forms.Label()
        Me.JudgeALbl = New System.Windows.Forms.Label()
        Me.JudgeBLbl = New System.Windows.Forms.Label()
        Me.JudgeCLbl = New System.Windows.Forms.Label()
        Me.SumRanksLbl = New System.Windows.Forms.Label()
        Me.DiagnoticsLbl = New System.Windows.Forms.Label()
        Me.OneLbl = New System.Windows.Forms.Label()
        Me.TwoLbl = New System.Windows.Forms.Label()
        Me.ThreeLbl = New System.Windows.Forms.Label()
        Me.FourLbl = New System.Windows.Forms.Label()
        Me.FiveLbl = New System.Windows.Forms.Label()
        Me.SixLbl = New System.Windows.Forms.Label()
        Me.SevenLbl = New System.Windows.Forms.Label()
        Me.EightLbl = New System.Windows.Forms.Label()
        Me.NineLbl = New System.Windows.Forms.Label()
        Me.DqCkBox1 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox2 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox3 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox4 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox5 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox6 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox7 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox8 = New System.Windows.Forms.CheckBox()
        Me.DqCkBox9 = New System.Windows.Forms.CheckBox()
        Me.UILEventBox = New System.Windows.Forms.ComboBox()
        Me.EventLbl = New System.Windows.Forms.Label()
        Me.DistrictLbl = New System.Windows.Forms.Label()
        Me.SectionLbl = New System.Windows.Forms.Label()
        Me.RoundLbl = New System.Windows.Forms.Label()
        Me.CalculateBtn = New System.Windows.Forms.Button()
        Me.ResetBtn = New System.Windows.Forms.Button()
        Me.DistrictBox = New System.Windows.Forms.TextBox()
        Me.SectionBox = New System.Windows.Forms.TextBox()
        Me.NoShowFootNote = New System.Windows.Forms.Label()
        Me.RoundBox = New System.Windows.Forms.ComboBox()
        Me.Place1Lbl = New System.Windows.Forms.Label()
        Me.Place2Lbl = New System.Windows.Forms.Label()
        Me.Place3Lbl = New System.Windows.Forms.Label()
        Me.PLace4Lbl = New System.Windows.Forms.Label()
        Me.Place5Lbl = New System.Windows.Forms.Label()
        Me.Place6Lbl = New System.Windows.Forms.Label()
        Me.Place7Lbl = New System.Windows.Forms.Label()
        Me.PLace8Lbl = New System.Windows.Forms.Label()
        Me.Place9Lbl = New System.Windows.Forms.Label()
        Me.SumRank1Lbl = New System.Windows.Forms.Label()
        Me.SumRank2Lbl = New System.Windows.Forms.Label()
        Me.SumRank3Lbl = New System.Windows.Forms.Label()
        Me.SumRank4Lbl = New System.Windows.Forms.Label()
        Me.SumRank5Lbl = New System.Windows.Forms.Label()
        Me.SumRank6Lbl = New System.Windows.Forms.Label()
        Me.SumRank7Lbl = New System.Windows.Forms.Label()
        Me.SumRank8Lbl = New System.Windows.Forms.Label()
        Me.SumRank9Lbl = New System.Windows.Forms.Label()
        Me.Diag1Lbl = New System.Windows.Forms.Label()
        Me.Diag2Lbl = New System.Windows.Forms.Label()
        Me.Diag3Lbl = New System.Windows.Forms.Label()
        Me.Diag4Lbl = New System.Windows.Forms.Label()
        Me.Diag5Lbl = New System.Windows.Forms.Label()
        Me.Diag6Lbl = New System.Windows.Forms.Label()
        Me.Diag7Lbl = New System.Windows.Forms.Label()
        Me.Diag8Lbl = New System.Windows.Forms.Label()
        Me.Diag9Lbl = New System.Windows.Forms.Label()
        Me.Tie1Lbl = New System.Windows.Forms.Label()
        Me.Tie2Lbl = New System.Windows.Forms.Label()
        Me.Tie3Lbl = New System.Windows.Forms.Label()
        Me.Tie4Lbl = New System.Windows.Forms.Label()
        Me.Tie5Lbl = New System.Windows.Forms.Label()
        Me.Tie6Lbl = New System.Windows.Forms.Label()
        Me.Tie7Lbl = New System.Windows.Forms.Label()
        Me.Tie8Lbl = New System.Windows.Forms.Label()
        Me.Tie9Lbl = New System.Windows.Forms.Label()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.DrawLbl = New System.Windows.Forms.Label()
        Me.UILDateNowLbl = New System.Windows.Forms.Label()
        Me.PrintResetLbl = New System.Windows.Forms.Label()
        Me.PrintDocumentRecord = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocumentPosting = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'JudA1Box
        '
        Me.JudA1Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA1Box.FormattingEnabled = True
        Me.JudA1Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA1Box.Location = New System.Drawing.Point(365, 154)
        Me.JudA1Box.MaxDropDownItems = 11
        Me.JudA1Box.MaxLength = 1
        Me.JudA1Box.Name = "JudA1Box"
        Me.JudA1Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA1Box.TabIndex = 5
        '
        'JudA2Box
        '
        Me.JudA2Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA2Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA2Box.FormattingEnabled = True
        Me.JudA2Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA2Box.Location = New System.Drawing.Point(365, 189)
        Me.JudA2Box.MaxDropDownItems = 11
        Me.JudA2Box.MaxLength = 1
        Me.JudA2Box.Name = "JudA2Box"
        Me.JudA2Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA2Box.TabIndex = 6
        '
        'JudA3Box
        '
        Me.JudA3Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA3Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA3Box.FormattingEnabled = True
        Me.JudA3Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA3Box.Location = New System.Drawing.Point(365, 224)
        Me.JudA3Box.MaxDropDownItems = 11
        Me.JudA3Box.MaxLength = 1
        Me.JudA3Box.Name = "JudA3Box"
        Me.JudA3Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA3Box.TabIndex = 7
        '
        'JudA4Box
        '
        Me.JudA4Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA4Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA4Box.FormattingEnabled = True
        Me.JudA4Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA4Box.Location = New System.Drawing.Point(365, 281)
        Me.JudA4Box.MaxDropDownItems = 11
        Me.JudA4Box.MaxLength = 1
        Me.JudA4Box.Name = "JudA4Box"
        Me.JudA4Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA4Box.TabIndex = 8
        '
        'JudA5Box
        '
        Me.JudA5Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA5Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA5Box.FormattingEnabled = True
        Me.JudA5Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA5Box.Location = New System.Drawing.Point(365, 315)
        Me.JudA5Box.MaxDropDownItems = 11
        Me.JudA5Box.MaxLength = 1
        Me.JudA5Box.Name = "JudA5Box"
        Me.JudA5Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA5Box.TabIndex = 9
        '
        'JudA6Box
        '
        Me.JudA6Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA6Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA6Box.FormattingEnabled = True
        Me.JudA6Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA6Box.Location = New System.Drawing.Point(365, 350)
        Me.JudA6Box.MaxDropDownItems = 11
        Me.JudA6Box.MaxLength = 1
        Me.JudA6Box.Name = "JudA6Box"
        Me.JudA6Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA6Box.TabIndex = 10
        '
        'JudA7Box
        '
        Me.JudA7Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA7Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA7Box.FormattingEnabled = True
        Me.JudA7Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA7Box.Location = New System.Drawing.Point(365, 413)
        Me.JudA7Box.MaxDropDownItems = 11
        Me.JudA7Box.MaxLength = 1
        Me.JudA7Box.Name = "JudA7Box"
        Me.JudA7Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA7Box.TabIndex = 11
        '
        'JudA8Box
        '
        Me.JudA8Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA8Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA8Box.FormattingEnabled = True
        Me.JudA8Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA8Box.Location = New System.Drawing.Point(365, 447)
        Me.JudA8Box.MaxDropDownItems = 11
        Me.JudA8Box.MaxLength = 1
        Me.JudA8Box.Name = "JudA8Box"
        Me.JudA8Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA8Box.TabIndex = 12
        '
        'JudA9Box
        '
        Me.JudA9Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudA9Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudA9Box.FormattingEnabled = True
        Me.JudA9Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudA9Box.Location = New System.Drawing.Point(365, 483)
        Me.JudA9Box.MaxDropDownItems = 11
        Me.JudA9Box.MaxLength = 1
        Me.JudA9Box.Name = "JudA9Box"
        Me.JudA9Box.Size = New System.Drawing.Size(44, 28)
        Me.JudA9Box.TabIndex = 13
        '
        'JudB1Box
        '
        Me.JudB1Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB1Box.FormattingEnabled = True
        Me.JudB1Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB1Box.Location = New System.Drawing.Point(436, 154)
        Me.JudB1Box.MaxDropDownItems = 11
        Me.JudB1Box.MaxLength = 1
        Me.JudB1Box.Name = "JudB1Box"
        Me.JudB1Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB1Box.TabIndex = 14
        '
        'JudB2Box
        '
        Me.JudB2Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB2Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB2Box.FormattingEnabled = True
        Me.JudB2Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB2Box.Location = New System.Drawing.Point(436, 188)
        Me.JudB2Box.MaxDropDownItems = 11
        Me.JudB2Box.MaxLength = 1
        Me.JudB2Box.Name = "JudB2Box"
        Me.JudB2Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB2Box.TabIndex = 15
        '
        'JudB3Box
        '
        Me.JudB3Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB3Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB3Box.FormattingEnabled = True
        Me.JudB3Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB3Box.Location = New System.Drawing.Point(436, 224)
        Me.JudB3Box.MaxDropDownItems = 11
        Me.JudB3Box.MaxLength = 1
        Me.JudB3Box.Name = "JudB3Box"
        Me.JudB3Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB3Box.TabIndex = 16
        '
        'JudB4Box
        '
        Me.JudB4Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB4Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB4Box.FormattingEnabled = True
        Me.JudB4Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB4Box.Location = New System.Drawing.Point(436, 280)
        Me.JudB4Box.MaxDropDownItems = 11
        Me.JudB4Box.MaxLength = 1
        Me.JudB4Box.Name = "JudB4Box"
        Me.JudB4Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB4Box.TabIndex = 17
        '
        'JudB5Box
        '
        Me.JudB5Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB5Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB5Box.FormattingEnabled = True
        Me.JudB5Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB5Box.Location = New System.Drawing.Point(436, 315)
        Me.JudB5Box.MaxDropDownItems = 11
        Me.JudB5Box.MaxLength = 1
        Me.JudB5Box.Name = "JudB5Box"
        Me.JudB5Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB5Box.TabIndex = 18
        '
        'JudB6Box
        '
        Me.JudB6Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB6Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB6Box.FormattingEnabled = True
        Me.JudB6Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB6Box.Location = New System.Drawing.Point(436, 349)
        Me.JudB6Box.MaxDropDownItems = 11
        Me.JudB6Box.MaxLength = 1
        Me.JudB6Box.Name = "JudB6Box"
        Me.JudB6Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB6Box.TabIndex = 19
        '
        'JudB7Box
        '
        Me.JudB7Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB7Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB7Box.FormattingEnabled = True
        Me.JudB7Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB7Box.Location = New System.Drawing.Point(436, 413)
        Me.JudB7Box.MaxDropDownItems = 11
        Me.JudB7Box.MaxLength = 1
        Me.JudB7Box.Name = "JudB7Box"
        Me.JudB7Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB7Box.TabIndex = 20
        '
        'JudB8Box
        '
        Me.JudB8Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB8Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB8Box.FormattingEnabled = True
        Me.JudB8Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB8Box.Location = New System.Drawing.Point(436, 447)
        Me.JudB8Box.MaxDropDownItems = 11
        Me.JudB8Box.MaxLength = 1
        Me.JudB8Box.Name = "JudB8Box"
        Me.JudB8Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB8Box.TabIndex = 21
        '
        'JudB9Box
        '
        Me.JudB9Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudB9Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudB9Box.FormattingEnabled = True
        Me.JudB9Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudB9Box.Location = New System.Drawing.Point(436, 483)
        Me.JudB9Box.MaxDropDownItems = 11
        Me.JudB9Box.MaxLength = 1
        Me.JudB9Box.Name = "JudB9Box"
        Me.JudB9Box.Size = New System.Drawing.Size(44, 28)
        Me.JudB9Box.TabIndex = 22
        '
        'JudC1Box
        '
        Me.JudC1Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC1Box.FormattingEnabled = True
        Me.JudC1Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC1Box.Location = New System.Drawing.Point(507, 154)
        Me.JudC1Box.MaxDropDownItems = 11
        Me.JudC1Box.MaxLength = 1
        Me.JudC1Box.Name = "JudC1Box"
        Me.JudC1Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC1Box.TabIndex = 23
        '
        'JudC2Box
        '
        Me.JudC2Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC2Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC2Box.FormattingEnabled = True
        Me.JudC2Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC2Box.Location = New System.Drawing.Point(507, 189)
        Me.JudC2Box.MaxDropDownItems = 11
        Me.JudC2Box.MaxLength = 1
        Me.JudC2Box.Name = "JudC2Box"
        Me.JudC2Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC2Box.TabIndex = 24
        '
        'JudC3Box
        '
        Me.JudC3Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC3Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC3Box.FormattingEnabled = True
        Me.JudC3Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC3Box.Location = New System.Drawing.Point(507, 224)
        Me.JudC3Box.MaxDropDownItems = 11
        Me.JudC3Box.MaxLength = 1
        Me.JudC3Box.Name = "JudC3Box"
        Me.JudC3Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC3Box.TabIndex = 25
        '
        'JudC4Box
        '
        Me.JudC4Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC4Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC4Box.FormattingEnabled = True
        Me.JudC4Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC4Box.Location = New System.Drawing.Point(507, 281)
        Me.JudC4Box.MaxDropDownItems = 11
        Me.JudC4Box.MaxLength = 1
        Me.JudC4Box.Name = "JudC4Box"
        Me.JudC4Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC4Box.TabIndex = 26
        '
        'JudC5Box
        '
        Me.JudC5Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC5Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC5Box.FormattingEnabled = True
        Me.JudC5Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC5Box.Location = New System.Drawing.Point(507, 315)
        Me.JudC5Box.MaxDropDownItems = 11
        Me.JudC5Box.MaxLength = 1
        Me.JudC5Box.Name = "JudC5Box"
        Me.JudC5Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC5Box.TabIndex = 27
        '
        'JudC6Box
        '
        Me.JudC6Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC6Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC6Box.FormattingEnabled = True
        Me.JudC6Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC6Box.Location = New System.Drawing.Point(507, 350)
        Me.JudC6Box.MaxDropDownItems = 11
        Me.JudC6Box.MaxLength = 1
        Me.JudC6Box.Name = "JudC6Box"
        Me.JudC6Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC6Box.TabIndex = 28
        '
        'JudC7Box
        '
        Me.JudC7Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC7Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC7Box.FormattingEnabled = True
        Me.JudC7Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC7Box.Location = New System.Drawing.Point(507, 413)
        Me.JudC7Box.MaxDropDownItems = 11
        Me.JudC7Box.MaxLength = 1
        Me.JudC7Box.Name = "JudC7Box"
        Me.JudC7Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC7Box.TabIndex = 29
        '
        'JudC8Box
        '
        Me.JudC8Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC8Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC8Box.FormattingEnabled = True
        Me.JudC8Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC8Box.Location = New System.Drawing.Point(507, 447)
        Me.JudC8Box.MaxDropDownItems = 11
        Me.JudC8Box.MaxLength = 1
        Me.JudC8Box.Name = "JudC8Box"
        Me.JudC8Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC8Box.TabIndex = 30
        '
        'JudC9Box
        '
        Me.JudC9Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JudC9Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudC9Box.FormattingEnabled = True
        Me.JudC9Box.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "N"})
        Me.JudC9Box.Location = New System.Drawing.Point(507, 483)
        Me.JudC9Box.MaxDropDownItems = 11
        Me.JudC9Box.MaxLength = 1
        Me.JudC9Box.Name = "JudC9Box"
        Me.JudC9Box.Size = New System.Drawing.Size(44, 28)
        Me.JudC9Box.TabIndex = 31
        '
        'PlacementLbl
        '
        Me.PlacementLbl.AutoSize = True
        Me.PlacementLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlacementLbl.Location = New System.Drawing.Point(68, 133)
        Me.PlacementLbl.Name = "PlacementLbl"
        Me.PlacementLbl.Size = New System.Drawing.Size(81, 16)
        Me.PlacementLbl.TabIndex = 28
        Me.PlacementLbl.Text = "Placement"
        '
        'ContestantLbl
        '
        Me.ContestantLbl.AutoSize = True
        Me.ContestantLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContestantLbl.Location = New System.Drawing.Point(165, 133)
        Me.ContestantLbl.Name = "ContestantLbl"
        Me.ContestantLbl.Size = New System.Drawing.Size(81, 16)
        Me.ContestantLbl.TabIndex = 29
        Me.ContestantLbl.Text = "Contestant"
        '
        'JudgeALbl
        '
        Me.JudgeALbl.AutoSize = True
        Me.JudgeALbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudgeALbl.Location = New System.Drawing.Point(353, 133)
        Me.JudgeALbl.Name = "JudgeALbl"
        Me.JudgeALbl.Size = New System.Drawing.Size(65, 16)
        Me.JudgeALbl.TabIndex = 30
        Me.JudgeALbl.Text = "Judge A"
        '
        'JudgeBLbl
        '
        Me.JudgeBLbl.AutoSize = True
        Me.JudgeBLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudgeBLbl.Location = New System.Drawing.Point(424, 133)
        Me.JudgeBLbl.Name = "JudgeBLbl"
        Me.JudgeBLbl.Size = New System.Drawing.Size(65, 16)
        Me.JudgeBLbl.TabIndex = 31
        Me.JudgeBLbl.Text = "Judge B"
        '
        'JudgeCLbl
        '
        Me.JudgeCLbl.AutoSize = True
        Me.JudgeCLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JudgeCLbl.Location = New System.Drawing.Point(495, 133)
        Me.JudgeCLbl.Name = "JudgeCLbl"
        Me.JudgeCLbl.Size = New System.Drawing.Size(65, 16)
        Me.JudgeCLbl.TabIndex = 32
        Me.JudgeCLbl.Text = "Judge C"
        '
        'SumRanksLbl
        '
        Me.SumRanksLbl.AutoSize = True
        Me.SumRanksLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRanksLbl.Location = New System.Drawing.Point(572, 133)
        Me.SumRanksLbl.Name = "SumRanksLbl"
        Me.SumRanksLbl.Size = New System.Drawing.Size(86, 16)
        Me.SumRanksLbl.TabIndex = 33
        Me.SumRanksLbl.Text = "Sum Ranks"
        '
        'DiagnoticsLbl
        '
        Me.DiagnoticsLbl.AutoSize = True
        Me.DiagnoticsLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiagnoticsLbl.Location = New System.Drawing.Point(675, 133)
        Me.DiagnoticsLbl.Name = "DiagnoticsLbl"
        Me.DiagnoticsLbl.Size = New System.Drawing.Size(90, 16)
        Me.DiagnoticsLbl.TabIndex = 34
        Me.DiagnoticsLbl.Text = "Diagnostics"
        '
        'OneLbl
        '
        Me.OneLbl.AutoSize = True
        Me.OneLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OneLbl.Location = New System.Drawing.Point(165, 160)
        Me.OneLbl.Name = "OneLbl"
        Me.OneLbl.Size = New System.Drawing.Size(33, 16)
        Me.OneLbl.TabIndex = 35
        Me.OneLbl.Text = "One"
        '
        'TwoLbl
        '
        Me.TwoLbl.AutoSize = True
        Me.TwoLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwoLbl.Location = New System.Drawing.Point(165, 194)
        Me.TwoLbl.Name = "TwoLbl"
        Me.TwoLbl.Size = New System.Drawing.Size(34, 16)
        Me.TwoLbl.TabIndex = 36
        Me.TwoLbl.Text = "Two"
        '
        'ThreeLbl
        '
        Me.ThreeLbl.AutoSize = True
        Me.ThreeLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreeLbl.Location = New System.Drawing.Point(165, 230)
        Me.ThreeLbl.Name = "ThreeLbl"
        Me.ThreeLbl.Size = New System.Drawing.Size(44, 16)
        Me.ThreeLbl.TabIndex = 37
        Me.ThreeLbl.Text = "Three"
        '
        'FourLbl
        '
        Me.FourLbl.AutoSize = True
        Me.FourLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourLbl.Location = New System.Drawing.Point(165, 287)
        Me.FourLbl.Name = "FourLbl"
        Me.FourLbl.Size = New System.Drawing.Size(35, 16)
        Me.FourLbl.TabIndex = 38
        Me.FourLbl.Text = "Four"
        '
        'FiveLbl
        '
        Me.FiveLbl.AutoSize = True
        Me.FiveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiveLbl.Location = New System.Drawing.Point(165, 320)
        Me.FiveLbl.Name = "FiveLbl"
        Me.FiveLbl.Size = New System.Drawing.Size(34, 16)
        Me.FiveLbl.TabIndex = 39
        Me.FiveLbl.Text = "Five"
        '
        'SixLbl
        '
        Me.SixLbl.AutoSize = True
        Me.SixLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixLbl.Location = New System.Drawing.Point(165, 355)
        Me.SixLbl.Name = "SixLbl"
        Me.SixLbl.Size = New System.Drawing.Size(26, 16)
        Me.SixLbl.TabIndex = 40
        Me.SixLbl.Text = "Six"
        '
        'SevenLbl
        '
        Me.SevenLbl.AutoSize = True
        Me.SevenLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SevenLbl.Location = New System.Drawing.Point(165, 418)
        Me.SevenLbl.Name = "SevenLbl"
        Me.SevenLbl.Size = New System.Drawing.Size(47, 16)
        Me.SevenLbl.TabIndex = 41
        Me.SevenLbl.Text = "Seven"
        '
        'EightLbl
        '
        Me.EightLbl.AutoSize = True
        Me.EightLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EightLbl.Location = New System.Drawing.Point(165, 452)
        Me.EightLbl.Name = "EightLbl"
        Me.EightLbl.Size = New System.Drawing.Size(38, 16)
        Me.EightLbl.TabIndex = 42
        Me.EightLbl.Text = "Eight"
        '
        'NineLbl
        '
        Me.NineLbl.AutoSize = True
        Me.NineLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NineLbl.Location = New System.Drawing.Point(165, 488)
        Me.NineLbl.Name = "NineLbl"
        Me.NineLbl.Size = New System.Drawing.Size(36, 16)
        Me.NineLbl.TabIndex = 43
        Me.NineLbl.Text = "Nine"
        '
        'DqCkBox1
        '
        Me.DqCkBox1.AutoSize = True
        Me.DqCkBox1.Location = New System.Drawing.Point(227, 162)
        Me.DqCkBox1.Name = "DqCkBox1"
        Me.DqCkBox1.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox1.TabIndex = 44
        Me.DqCkBox1.TabStop = False
        Me.DqCkBox1.Text = "Check if Disqualified"
        Me.DqCkBox1.UseVisualStyleBackColor = True
        '
        'DqCkBox2
        '
        Me.DqCkBox2.AutoSize = True
        Me.DqCkBox2.Location = New System.Drawing.Point(227, 195)
        Me.DqCkBox2.Name = "DqCkBox2"
        Me.DqCkBox2.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox2.TabIndex = 45
        Me.DqCkBox2.TabStop = False
        Me.DqCkBox2.Text = "Check if Disqualified"
        Me.DqCkBox2.UseVisualStyleBackColor = True
        '
        'DqCkBox3
        '
        Me.DqCkBox3.AutoSize = True
        Me.DqCkBox3.Location = New System.Drawing.Point(227, 229)
        Me.DqCkBox3.Name = "DqCkBox3"
        Me.DqCkBox3.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox3.TabIndex = 46
        Me.DqCkBox3.TabStop = False
        Me.DqCkBox3.Text = "Check if Disqualified"
        Me.DqCkBox3.UseVisualStyleBackColor = True
        '
        'DqCkBox4
        '
        Me.DqCkBox4.AutoSize = True
        Me.DqCkBox4.Location = New System.Drawing.Point(227, 287)
        Me.DqCkBox4.Name = "DqCkBox4"
        Me.DqCkBox4.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox4.TabIndex = 47
        Me.DqCkBox4.TabStop = False
        Me.DqCkBox4.Text = "Check if Disqualified"
        Me.DqCkBox4.UseVisualStyleBackColor = True
        '
        'DqCkBox5
        '
        Me.DqCkBox5.AutoSize = True
        Me.DqCkBox5.Location = New System.Drawing.Point(227, 321)
        Me.DqCkBox5.Name = "DqCkBox5"
        Me.DqCkBox5.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox5.TabIndex = 48
        Me.DqCkBox5.TabStop = False
        Me.DqCkBox5.Text = "Check if Disqualified"
        Me.DqCkBox5.UseVisualStyleBackColor = True
        '
        'DqCkBox6
        '
        Me.DqCkBox6.AutoSize = True
        Me.DqCkBox6.Location = New System.Drawing.Point(227, 356)
        Me.DqCkBox6.Name = "DqCkBox6"
        Me.DqCkBox6.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox6.TabIndex = 49
        Me.DqCkBox6.TabStop = False
        Me.DqCkBox6.Text = "Check if Disqualified"
        Me.DqCkBox6.UseVisualStyleBackColor = True
        '
        'DqCkBox7
        '
        Me.DqCkBox7.AutoSize = True
        Me.DqCkBox7.Location = New System.Drawing.Point(227, 419)
        Me.DqCkBox7.Name = "DqCkBox7"
        Me.DqCkBox7.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox7.TabIndex = 50
        Me.DqCkBox7.TabStop = False
        Me.DqCkBox7.Text = "Check if Disqualified"
        Me.DqCkBox7.UseVisualStyleBackColor = True
        '
        'DqCkBox8
        '
        Me.DqCkBox8.AutoSize = True
        Me.DqCkBox8.Location = New System.Drawing.Point(227, 453)
        Me.DqCkBox8.Name = "DqCkBox8"
        Me.DqCkBox8.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox8.TabIndex = 51
        Me.DqCkBox8.TabStop = False
        Me.DqCkBox8.Text = "Check if Disqualified"
        Me.DqCkBox8.UseVisualStyleBackColor = True
        '
        'DqCkBox9
        '
        Me.DqCkBox9.AutoSize = True
        Me.DqCkBox9.Location = New System.Drawing.Point(227, 489)
        Me.DqCkBox9.Name = "DqCkBox9"
        Me.DqCkBox9.Size = New System.Drawing.Size(122, 17)
        Me.DqCkBox9.TabIndex = 52
        Me.DqCkBox9.TabStop = False
        Me.DqCkBox9.Text = "Check if Disqualified"
        Me.DqCkBox9.UseVisualStyleBackColor = True
        '
        'UILEventBox
        '
        Me.UILEventBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UILEventBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UILEventBox.FormattingEnabled = True
        Me.UILEventBox.Items.AddRange(New Object() {"", "Poetry", "Prose", "Informative", "Persuasive"})
        Me.UILEventBox.Location = New System.Drawing.Point(77, 48)
        Me.UILEventBox.Name = "UILEventBox"
        Me.UILEventBox.Size = New System.Drawing.Size(115, 24)
        Me.UILEventBox.TabIndex = 1
        '
        'EventLbl
        '
        Me.EventLbl.AutoSize = True
        Me.EventLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EventLbl.Location = New System.Drawing.Point(12, 48)
        Me.EventLbl.Name = "EventLbl"
        Me.EventLbl.Size = New System.Drawing.Size(59, 16)
        Me.EventLbl.TabIndex = 57
        Me.EventLbl.Text = "Event : "
        '
        'DistrictLbl
        '
        Me.DistrictLbl.AutoSize = True
        Me.DistrictLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistrictLbl.Location = New System.Drawing.Point(12, 89)
        Me.DistrictLbl.Name = "DistrictLbl"
        Me.DistrictLbl.Size = New System.Drawing.Size(64, 16)
        Me.DistrictLbl.TabIndex = 58
        Me.DistrictLbl.Text = "District :"
        '
        'SectionLbl
        '
        Me.SectionLbl.AutoSize = True
        Me.SectionLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionLbl.Location = New System.Drawing.Point(224, 48)
        Me.SectionLbl.Name = "SectionLbl"
        Me.SectionLbl.Size = New System.Drawing.Size(68, 16)
        Me.SectionLbl.TabIndex = 59
        Me.SectionLbl.Text = "Section :"
        '
        'RoundLbl
        '
        Me.RoundLbl.AutoSize = True
        Me.RoundLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundLbl.Location = New System.Drawing.Point(224, 89)
        Me.RoundLbl.Name = "RoundLbl"
        Me.RoundLbl.Size = New System.Drawing.Size(61, 16)
        Me.RoundLbl.TabIndex = 60
        Me.RoundLbl.Text = "Round :"
        '
        'CalculateBtn
        '
        Me.CalculateBtn.Location = New System.Drawing.Point(476, 48)
        Me.CalculateBtn.Name = "CalculateBtn"
        Me.CalculateBtn.Size = New System.Drawing.Size(75, 23)
        Me.CalculateBtn.TabIndex = 62
        Me.CalculateBtn.TabStop = False
        Me.CalculateBtn.Text = "Calculate"
        Me.CalculateBtn.UseVisualStyleBackColor = True
        '
        'ResetBtn
        '
        Me.ResetBtn.Location = New System.Drawing.Point(656, 48)
        Me.ResetBtn.Name = "ResetBtn"
        Me.ResetBtn.Size = New System.Drawing.Size(75, 23)
        Me.ResetBtn.TabIndex = 63
        Me.ResetBtn.TabStop = False
        Me.ResetBtn.Text = "Reset"
        Me.ResetBtn.UseVisualStyleBackColor = True
        '
        'DistrictBox
        '
        Me.DistrictBox.Location = New System.Drawing.Point(76, 89)
        Me.DistrictBox.MaxLength = 15
        Me.DistrictBox.Name = "DistrictBox"
        Me.DistrictBox.Size = New System.Drawing.Size(115, 20)
        Me.DistrictBox.TabIndex = 2
        '
        'SectionBox
        '
        Me.SectionBox.Location = New System.Drawing.Point(294, 48)
        Me.SectionBox.MaxLength = 15
        Me.SectionBox.Name = "SectionBox"
        Me.SectionBox.Size = New System.Drawing.Size(115, 20)
        Me.SectionBox.TabIndex = 3
        '
        'NoShowFootNote
        '
        Me.NoShowFootNote.AutoSize = True
        Me.NoShowFootNote.Location = New System.Drawing.Point(387, 544)
        Me.NoShowFootNote.Name = "NoShowFootNote"
        Me.NoShowFootNote.Size = New System.Drawing.Size(149, 13)
        Me.NoShowFootNote.TabIndex = 68
        Me.NoShowFootNote.Text = "Ranking of ""N"" is a No Show."
        '
        'RoundBox
        '
        Me.RoundBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RoundBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundBox.FormattingEnabled = True
        Me.RoundBox.Items.AddRange(New Object() {"", "Preliminary", "Final"})
        Me.RoundBox.Location = New System.Drawing.Point(294, 89)
        Me.RoundBox.Name = "RoundBox"
        Me.RoundBox.Size = New System.Drawing.Size(115, 24)
        Me.RoundBox.TabIndex = 4
        '
        'Place1Lbl
        '
        Me.Place1Lbl.AutoSize = True
        Me.Place1Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place1Lbl.Location = New System.Drawing.Point(69, 160)
        Me.Place1Lbl.Name = "Place1Lbl"
        Me.Place1Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place1Lbl.TabIndex = 70
        Me.Place1Lbl.Text = "Place1Lbl"
        '
        'Place2Lbl
        '
        Me.Place2Lbl.AutoSize = True
        Me.Place2Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place2Lbl.Location = New System.Drawing.Point(69, 194)
        Me.Place2Lbl.Name = "Place2Lbl"
        Me.Place2Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place2Lbl.TabIndex = 71
        Me.Place2Lbl.Text = "Place2Lbl"
        '
        'Place3Lbl
        '
        Me.Place3Lbl.AutoSize = True
        Me.Place3Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place3Lbl.Location = New System.Drawing.Point(69, 228)
        Me.Place3Lbl.Name = "Place3Lbl"
        Me.Place3Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place3Lbl.TabIndex = 72
        Me.Place3Lbl.Text = "Place3Lbl"
        '
        'PLace4Lbl
        '
        Me.PLace4Lbl.AutoSize = True
        Me.PLace4Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLace4Lbl.Location = New System.Drawing.Point(69, 287)
        Me.PLace4Lbl.Name = "PLace4Lbl"
        Me.PLace4Lbl.Size = New System.Drawing.Size(80, 16)
        Me.PLace4Lbl.TabIndex = 73
        Me.PLace4Lbl.Text = "PLace4Lbl"
        '
        'Place5Lbl
        '
        Me.Place5Lbl.AutoSize = True
        Me.Place5Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place5Lbl.Location = New System.Drawing.Point(69, 320)
        Me.Place5Lbl.Name = "Place5Lbl"
        Me.Place5Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place5Lbl.TabIndex = 74
        Me.Place5Lbl.Text = "Place5Lbl"
        '
        'Place6Lbl
        '
        Me.Place6Lbl.AutoSize = True
        Me.Place6Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place6Lbl.Location = New System.Drawing.Point(69, 356)
        Me.Place6Lbl.Name = "Place6Lbl"
        Me.Place6Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place6Lbl.TabIndex = 75
        Me.Place6Lbl.Text = "Place6Lbl"
        '
        'Place7Lbl
        '
        Me.Place7Lbl.AutoSize = True
        Me.Place7Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place7Lbl.Location = New System.Drawing.Point(69, 418)
        Me.Place7Lbl.Name = "Place7Lbl"
        Me.Place7Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place7Lbl.TabIndex = 76
        Me.Place7Lbl.Text = "Place7Lbl"
        '
        'PLace8Lbl
        '
        Me.PLace8Lbl.AutoSize = True
        Me.PLace8Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLace8Lbl.Location = New System.Drawing.Point(69, 452)
        Me.PLace8Lbl.Name = "PLace8Lbl"
        Me.PLace8Lbl.Size = New System.Drawing.Size(80, 16)
        Me.PLace8Lbl.TabIndex = 77
        Me.PLace8Lbl.Text = "PLace8Lbl"
        '
        'Place9Lbl
        '
        Me.Place9Lbl.AutoSize = True
        Me.Place9Lbl.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Place9Lbl.Location = New System.Drawing.Point(69, 488)
        Me.Place9Lbl.Name = "Place9Lbl"
        Me.Place9Lbl.Size = New System.Drawing.Size(80, 16)
        Me.Place9Lbl.TabIndex = 78
        Me.Place9Lbl.Text = "Place9Lbl"
        '
        'SumRank1Lbl
        '
        Me.SumRank1Lbl.AutoSize = True
        Me.SumRank1Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank1Lbl.Location = New System.Drawing.Point(591, 163)
        Me.SumRank1Lbl.Name = "SumRank1Lbl"
        Me.SumRank1Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank1Lbl.TabIndex = 79
        Me.SumRank1Lbl.Text = "SumRank1Lbl"
        '
        'SumRank2Lbl
        '
        Me.SumRank2Lbl.AutoSize = True
        Me.SumRank2Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank2Lbl.Location = New System.Drawing.Point(591, 194)
        Me.SumRank2Lbl.Name = "SumRank2Lbl"
        Me.SumRank2Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank2Lbl.TabIndex = 80
        Me.SumRank2Lbl.Text = "SumRank2Lbl"
        '
        'SumRank3Lbl
        '
        Me.SumRank3Lbl.AutoSize = True
        Me.SumRank3Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank3Lbl.Location = New System.Drawing.Point(591, 227)
        Me.SumRank3Lbl.Name = "SumRank3Lbl"
        Me.SumRank3Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank3Lbl.TabIndex = 81
        Me.SumRank3Lbl.Text = "SumRank3Lbl"
        '
        'SumRank4Lbl
        '
        Me.SumRank4Lbl.AutoSize = True
        Me.SumRank4Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank4Lbl.Location = New System.Drawing.Point(591, 286)
        Me.SumRank4Lbl.Name = "SumRank4Lbl"
        Me.SumRank4Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank4Lbl.TabIndex = 82
        Me.SumRank4Lbl.Text = "SumRank4Lbl"
        '
        'SumRank5Lbl
        '
        Me.SumRank5Lbl.AutoSize = True
        Me.SumRank5Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank5Lbl.Location = New System.Drawing.Point(591, 320)
        Me.SumRank5Lbl.Name = "SumRank5Lbl"
        Me.SumRank5Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank5Lbl.TabIndex = 83
        Me.SumRank5Lbl.Text = "SumRank5Lbl"
        '
        'SumRank6Lbl
        '
        Me.SumRank6Lbl.AutoSize = True
        Me.SumRank6Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank6Lbl.Location = New System.Drawing.Point(591, 356)
        Me.SumRank6Lbl.Name = "SumRank6Lbl"
        Me.SumRank6Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank6Lbl.TabIndex = 84
        Me.SumRank6Lbl.Text = "SumRank6Lbl"
        '
        'SumRank7Lbl
        '
        Me.SumRank7Lbl.AutoSize = True
        Me.SumRank7Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank7Lbl.Location = New System.Drawing.Point(591, 418)
        Me.SumRank7Lbl.Name = "SumRank7Lbl"
        Me.SumRank7Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank7Lbl.TabIndex = 85
        Me.SumRank7Lbl.Text = "SumRank7Lbl"
        '
        'SumRank8Lbl
        '
        Me.SumRank8Lbl.AutoSize = True
        Me.SumRank8Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank8Lbl.Location = New System.Drawing.Point(591, 452)
        Me.SumRank8Lbl.Name = "SumRank8Lbl"
        Me.SumRank8Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank8Lbl.TabIndex = 86
        Me.SumRank8Lbl.Text = "SumRank8Lbl"
        '
        'SumRank9Lbl
        '
        Me.SumRank9Lbl.AutoSize = True
        Me.SumRank9Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SumRank9Lbl.Location = New System.Drawing.Point(591, 488)
        Me.SumRank9Lbl.Name = "SumRank9Lbl"
        Me.SumRank9Lbl.Size = New System.Drawing.Size(92, 16)
        Me.SumRank9Lbl.TabIndex = 87
        Me.SumRank9Lbl.Text = "SumRank9Lbl"
        '
        'Diag1Lbl
        '
        Me.Diag1Lbl.AutoSize = True
        Me.Diag1Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag1Lbl.Location = New System.Drawing.Point(680, 163)
        Me.Diag1Lbl.Name = "Diag1Lbl"
        Me.Diag1Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag1Lbl.TabIndex = 88
        Me.Diag1Lbl.Text = "Diag1Lbl"
        '
        'Diag2Lbl
        '
        Me.Diag2Lbl.AutoSize = True
        Me.Diag2Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag2Lbl.Location = New System.Drawing.Point(680, 194)
        Me.Diag2Lbl.Name = "Diag2Lbl"
        Me.Diag2Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag2Lbl.TabIndex = 89
        Me.Diag2Lbl.Text = "Diag2Lbl"
        '
        'Diag3Lbl
        '
        Me.Diag3Lbl.AutoSize = True
        Me.Diag3Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag3Lbl.Location = New System.Drawing.Point(680, 228)
        Me.Diag3Lbl.Name = "Diag3Lbl"
        Me.Diag3Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag3Lbl.TabIndex = 90
        Me.Diag3Lbl.Text = "Diag3Lbl"
        '
        'Diag4Lbl
        '
        Me.Diag4Lbl.AutoSize = True
        Me.Diag4Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag4Lbl.Location = New System.Drawing.Point(680, 286)
        Me.Diag4Lbl.Name = "Diag4Lbl"
        Me.Diag4Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag4Lbl.TabIndex = 91
        Me.Diag4Lbl.Text = "Diag4Lbl"
        '
        'Diag5Lbl
        '
        Me.Diag5Lbl.AutoSize = True
        Me.Diag5Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag5Lbl.Location = New System.Drawing.Point(680, 320)
        Me.Diag5Lbl.Name = "Diag5Lbl"
        Me.Diag5Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag5Lbl.TabIndex = 92
        Me.Diag5Lbl.Text = "Diag5Lbl"
        '
        'Diag6Lbl
        '
        Me.Diag6Lbl.AutoSize = True
        Me.Diag6Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag6Lbl.Location = New System.Drawing.Point(680, 355)
        Me.Diag6Lbl.Name = "Diag6Lbl"
        Me.Diag6Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag6Lbl.TabIndex = 93
        Me.Diag6Lbl.Text = "Diag6Lbl"
        '
        'Diag7Lbl
        '
        Me.Diag7Lbl.AutoSize = True
        Me.Diag7Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag7Lbl.Location = New System.Drawing.Point(680, 419)
        Me.Diag7Lbl.Name = "Diag7Lbl"
        Me.Diag7Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag7Lbl.TabIndex = 94
        Me.Diag7Lbl.Text = "Diag7Lbl"
        '
        'Diag8Lbl
        '
        Me.Diag8Lbl.AutoSize = True
        Me.Diag8Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag8Lbl.Location = New System.Drawing.Point(680, 453)
        Me.Diag8Lbl.Name = "Diag8Lbl"
        Me.Diag8Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag8Lbl.TabIndex = 95
        Me.Diag8Lbl.Text = "Diag8Lbl"
        '
        'Diag9Lbl
        '
        Me.Diag9Lbl.AutoSize = True
        Me.Diag9Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diag9Lbl.Location = New System.Drawing.Point(680, 488)
        Me.Diag9Lbl.Name = "Diag9Lbl"
        Me.Diag9Lbl.Size = New System.Drawing.Size(62, 16)
        Me.Diag9Lbl.TabIndex = 96
        Me.Diag9Lbl.Text = "Diag9Lbl"
        '
        'Tie1Lbl
        '
        Me.Tie1Lbl.AutoSize = True
        Me.Tie1Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie1Lbl.Location = New System.Drawing.Point(12, 160)
        Me.Tie1Lbl.Name = "Tie1Lbl"
        Me.Tie1Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie1Lbl.TabIndex = 97
        Me.Tie1Lbl.Text = "Tie1Lbl"
        '
        'Tie2Lbl
        '
        Me.Tie2Lbl.AutoSize = True
        Me.Tie2Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie2Lbl.Location = New System.Drawing.Point(12, 194)
        Me.Tie2Lbl.Name = "Tie2Lbl"
        Me.Tie2Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie2Lbl.TabIndex = 98
        Me.Tie2Lbl.Text = "Tie2Lbl"
        '
        'Tie3Lbl
        '
        Me.Tie3Lbl.AutoSize = True
        Me.Tie3Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie3Lbl.Location = New System.Drawing.Point(12, 228)
        Me.Tie3Lbl.Name = "Tie3Lbl"
        Me.Tie3Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie3Lbl.TabIndex = 99
        Me.Tie3Lbl.Text = "Tie3Lbl"
        '
        'Tie4Lbl
        '
        Me.Tie4Lbl.AutoSize = True
        Me.Tie4Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie4Lbl.Location = New System.Drawing.Point(12, 286)
        Me.Tie4Lbl.Name = "Tie4Lbl"
        Me.Tie4Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie4Lbl.TabIndex = 100
        Me.Tie4Lbl.Text = "Tie4Lbl"
        '
        'Tie5Lbl
        '
        Me.Tie5Lbl.AutoSize = True
        Me.Tie5Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie5Lbl.Location = New System.Drawing.Point(12, 320)
        Me.Tie5Lbl.Name = "Tie5Lbl"
        Me.Tie5Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie5Lbl.TabIndex = 101
        Me.Tie5Lbl.Text = "Tie5Lbl"
        '
        'Tie6Lbl
        '
        Me.Tie6Lbl.AutoSize = True
        Me.Tie6Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie6Lbl.Location = New System.Drawing.Point(12, 355)
        Me.Tie6Lbl.Name = "Tie6Lbl"
        Me.Tie6Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie6Lbl.TabIndex = 102
        Me.Tie6Lbl.Text = "Tie6Lbl"
        '
        'Tie7Lbl
        '
        Me.Tie7Lbl.AutoSize = True
        Me.Tie7Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie7Lbl.Location = New System.Drawing.Point(12, 418)
        Me.Tie7Lbl.Name = "Tie7Lbl"
        Me.Tie7Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie7Lbl.TabIndex = 103
        Me.Tie7Lbl.Text = "Tie7Lbl"
        '
        'Tie8Lbl
        '
        Me.Tie8Lbl.AutoSize = True
        Me.Tie8Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie8Lbl.Location = New System.Drawing.Point(12, 452)
        Me.Tie8Lbl.Name = "Tie8Lbl"
        Me.Tie8Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie8Lbl.TabIndex = 104
        Me.Tie8Lbl.Text = "Tie8Lbl"
        '
        'Tie9Lbl
        '
        Me.Tie9Lbl.AutoSize = True
        Me.Tie9Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tie9Lbl.Location = New System.Drawing.Point(12, 488)
        Me.Tie9Lbl.Name = "Tie9Lbl"
        Me.Tie9Lbl.Size = New System.Drawing.Size(53, 16)
        Me.Tie9Lbl.TabIndex = 105
        Me.Tie9Lbl.Text = "Tie9Lbl"
        '
        'PrintBtn
        '
        Me.PrintBtn.Location = New System.Drawing.Point(566, 48)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(75, 23)
        Me.PrintBtn.TabIndex = 106
        Me.PrintBtn.TabStop = False
        Me.PrintBtn.Text = "Print"
        Me.PrintBtn.UseVisualStyleBackColor = True
        '
        'DrawLbl
        '
        Me.DrawLbl.AutoSize = True
        Me.DrawLbl.BackColor = System.Drawing.Color.White
        Me.DrawLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawLbl.ForeColor = System.Drawing.Color.Black
        Me.DrawLbl.Location = New System.Drawing.Point(15, 542)
        Me.DrawLbl.Name = "DrawLbl"
        Me.DrawLbl.Size = New System.Drawing.Size(235, 18)
        Me.DrawLbl.TabIndex = 107
        Me.DrawLbl.Text = "Refer to UIL rules to break ""TIE."""
        '
        'UILDateNowLbl
        '
        Me.UILDateNowLbl.AutoSize = True
        Me.UILDateNowLbl.Location = New System.Drawing.Point(629, 544)
        Me.UILDateNowLbl.Name = "UILDateNowLbl"
        Me.UILDateNowLbl.Size = New System.Drawing.Size(83, 13)
        Me.UILDateNowLbl.TabIndex = 108
        Me.UILDateNowLbl.Text = "UILDateNowLbl"
        '
        'PrintResetLbl
        '
        Me.PrintResetLbl.AutoSize = True
        Me.PrintResetLbl.BackColor = System.Drawing.Color.White
        Me.PrintResetLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrintResetLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintResetLbl.ForeColor = System.Drawing.Color.Black
        Me.PrintResetLbl.Location = New System.Drawing.Point(448, 89)
        Me.PrintResetLbl.Name = "PrintResetLbl"
        Me.PrintResetLbl.Size = New System.Drawing.Size(317, 18)
        Me.PrintResetLbl.TabIndex = 109
        Me.PrintResetLbl.Text = "Click on ""Print"" or ""Reset"" Button to continue."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 110
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntroToolStripMenuItem, Me.ValToolStripMenuItem, Me.CalToolStripMenuItem, Me.DiagToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'IntroToolStripMenuItem
        '
        Me.IntroToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntroToolStripMenuItem.Name = "IntroToolStripMenuItem"
        Me.IntroToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.IntroToolStripMenuItem.Text = "Introduction"
        '
        'ValToolStripMenuItem
        '
        Me.ValToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValToolStripMenuItem.Name = "ValToolStripMenuItem"
        Me.ValToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ValToolStripMenuItem.Text = "Validate "
        '
        'CalToolStripMenuItem
        '
        Me.CalToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalToolStripMenuItem.Name = "CalToolStripMenuItem"
        Me.CalToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.CalToolStripMenuItem.Text = "Calculate"
        '
        'DiagToolStripMenuItem
        '
        Me.DiagToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiagToolStripMenuItem.Name = "DiagToolStripMenuItem"
        Me.DiagToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DiagToolStripMenuItem.Text = "Diagnostics"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PrintResetLbl)
        Me.Controls.Add(Me.UILDateNowLbl)
        Me.Controls.Add(Me.DrawLbl)
        Me.Controls.Add(Me.PrintBtn)
        Me.Controls.Add(Me.Tie9Lbl)
        Me.Controls.Add(Me.Tie8Lbl)
        Me.Controls.Add(Me.Tie7Lbl)
        Me.Controls.Add(Me.Tie6Lbl)
        Me.Controls.Add(Me.Tie5Lbl)
        Me.Controls.Add(Me.Tie4Lbl)
        Me.Controls.Add(Me.Tie3Lbl)
        Me.Controls.Add(Me.Tie2Lbl)
        Me.Controls.Add(Me.Tie1Lbl)
        Me.Controls.Add(Me.Diag9Lbl)
        Me.Controls.Add(Me.Diag8Lbl)
        Me.Controls.Add(Me.Diag7Lbl)
        Me.Controls.Add(Me.Diag6Lbl)
        Me.Controls.Add(Me.Diag5Lbl)
        Me.Controls.Add(Me.Diag4Lbl)
        Me.Controls.Add(Me.Diag3Lbl)
        Me.Controls.Add(Me.Diag2Lbl)
        Me.Controls.Add(Me.Diag1Lbl)
        Me.Controls.Add(Me.SumRank9Lbl)
        Me.Controls.Add(Me.SumRank8Lbl)
        Me.Controls.Add(Me.SumRank7Lbl)
        Me.Controls.Add(Me.SumRank6Lbl)
        Me.Controls.Add(Me.SumRank5Lbl)
        Me.Controls.Add(Me.SumRank4Lbl)
        Me.Controls.Add(Me.SumRank3Lbl)
        Me.Controls.Add(Me.SumRank2Lbl)
        Me.Controls.Add(Me.SumRank1Lbl)
        Me.Controls.Add(Me.Place9Lbl)
        Me.Controls.Add(Me.PLace8Lbl)
        Me.Controls.Add(Me.Place7Lbl)
        Me.Controls.Add(Me.Place6Lbl)
        Me.Controls.Add(Me.Place5Lbl)
        Me.Controls.Add(Me.PLace4Lbl)
        Me.Controls.Add(Me.Place3Lbl)
        Me.Controls.Add(Me.Place2Lbl)
        Me.Controls.Add(Me.Place1Lbl)
        Me.Controls.Add(Me.RoundBox)
        Me.Controls.Add(Me.NoShowFootNote)
        Me.Controls.Add(Me.SectionBox)
        Me.Controls.Add(Me.DistrictBox)
        Me.Controls.Add(Me.ResetBtn)
        Me.Controls.Add(Me.CalculateBtn)
        Me.Controls.Add(Me.RoundLbl)
        Me.Controls.Add(Me.SectionLbl)
        Me.Controls.Add(Me.DistrictLbl)
        Me.Controls.Add(Me.EventLbl)
        Me.Controls.Add(Me.UILEventBox)
        Me.Controls.Add(Me.DqCkBox9)
        Me.Controls.Add(Me.DqCkBox8)
        Me.Controls.Add(Me.DqCkBox7)
        Me.Controls.Add(Me.DqCkBox6)
        Me.Controls.Add(Me.DqCkBox5)
        Me.Controls.Add(Me.DqCkBox4)
        Me.Controls.Add(Me.DqCkBox3)
        Me.Controls.Add(Me.DqCkBox2)
        Me.Controls.Add(Me.DqCkBox1)
        Me.Controls.Add(Me.NineLbl)
        Me.Controls.Add(Me.EightLbl)
        Me.Controls.Add(Me.SevenLbl)
        Me.Controls.Add(Me.SixLbl)
        Me.Controls.Add(Me.FiveLbl)
        Me.Controls.Add(Me.FourLbl)
        Me.Controls.Add(Me.ThreeLbl)
        Me.Controls.Add(Me.TwoLbl)
        Me.Controls.Add(Me.OneLbl)
        Me.Controls.Add(Me.DiagnoticsLbl)
        Me.Controls.Add(Me.SumRanksLbl)
        Me.Controls.Add(Me.JudgeCLbl)
        Me.Controls.Add(Me.JudgeBLbl)
        Me.Controls.Add(Me.JudgeALbl)
        Me.Controls.Add(Me.ContestantLbl)
        Me.Controls.Add(Me.PlacementLbl)
        Me.Controls.Add(Me.JudC9Box)
        Me.Controls.Add(Me.JudC8Box)
        Me.Controls.Add(Me.JudC7Box)
        Me.Controls.Add(Me.JudC6Box)
        Me.Controls.Add(Me.JudC5Box)
        Me.Controls.Add(Me.JudC4Box)
        Me.Controls.Add(Me.JudC3Box)
        Me.Controls.Add(Me.JudC2Box)
        Me.Controls.Add(Me.JudC1Box)
        Me.Controls.Add(Me.JudB9Box)
        Me.Controls.Add(Me.JudB8Box)
        Me.Controls.Add(Me.JudB7Box)
        Me.Controls.Add(Me.JudB6Box)
        Me.Controls.Add(Me.JudB5Box)
        Me.Controls.Add(Me.JudB4Box)
        Me.Controls.Add(Me.JudB3Box)
        Me.Controls.Add(Me.JudB2Box)
        Me.Controls.Add(Me.JudB1Box)
        Me.Controls.Add(Me.JudA9Box)
        Me.Controls.Add(Me.JudA8Box)
        Me.Controls.Add(Me.JudA7Box)
        Me.Controls.Add(Me.JudA6Box)
        Me.Controls.Add(Me.JudA5Box)
        Me.Controls.Add(Me.JudA4Box)
        Me.Controls.Add(Me.JudA3Box)
        Me.Controls.Add(Me.JudA2Box)
        Me.Controls.Add(Me.JudA1Box)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "TalkTab                                  UIL Tabulation Ballot for Speech Contests                               Version 3.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
