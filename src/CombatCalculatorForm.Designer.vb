<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CombatCalculatorForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CombatCalculatorForm))
        Me.ACLabel = New System.Windows.Forms.Label()
        Me.AttackModLabel = New System.Windows.Forms.Label()
        Me.ChanceToHitLabel = New System.Windows.Forms.Label()
        Me.DmgDieLabel = New System.Windows.Forms.Label()
        Me.DmgDieNumLabel = New System.Windows.Forms.Label()
        Me.AttackNumLabel = New System.Windows.Forms.Label()
        Me.MinDmgLabel = New System.Windows.Forms.Label()
        Me.MaxCritDmgLabel = New System.Windows.Forms.Label()
        Me.MinCritRollLabel = New System.Windows.Forms.Label()
        Me.MaxNormalDmgLabel = New System.Windows.Forms.Label()
        Me.DefenderGroupBox = New System.Windows.Forms.GroupBox()
        Me.VulnerableRadioButton = New System.Windows.Forms.RadioButton()
        Me.ResistantRadioButton = New System.Windows.Forms.RadioButton()
        Me.AttackerLabel = New System.Windows.Forms.Label()
        Me.ACTextBox = New System.Windows.Forms.TextBox()
        Me.TotalChanceSuccessResultLabel = New System.Windows.Forms.Label()
        Me.AttackNumTextBox = New System.Windows.Forms.TextBox()
        Me.TotalChanceSuccessLabel = New System.Windows.Forms.Label()
        Me.CalcButton = New System.Windows.Forms.Button()
        Me.MinCritRollTextBox = New System.Windows.Forms.TextBox()
        Me.ChanceToHitResultLabel = New System.Windows.Forms.Label()
        Me.AttackModTextBox = New System.Windows.Forms.TextBox()
        Me.AttackerGroupBox = New System.Windows.Forms.GroupBox()
        Me.CritBonusTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.CritBonusLabel = New System.Windows.Forms.Label()
        Me.AdvantageRadioButton = New System.Windows.Forms.RadioButton()
        Me.DisadvantageRadioButton = New System.Windows.Forms.RadioButton()
        Me.DefenderLabel = New System.Windows.Forms.Label()
        Me.DmgModTextBox = New System.Windows.Forms.TextBox()
        Me.DmgDieNumTextBox = New System.Windows.Forms.TextBox()
        Me.DmgDieComboBox = New System.Windows.Forms.ComboBox()
        Me.DmgModLabel = New System.Windows.Forms.Label()
        Me.DmgCalcGroupBox = New System.Windows.Forms.GroupBox()
        Me.MinDmgResultLabel = New System.Windows.Forms.Label()
        Me.ResultsLabel = New System.Windows.Forms.Label()
        Me.MaxCritDmgResultLabel = New System.Windows.Forms.Label()
        Me.MaxNormalDmgResultLabel = New System.Windows.Forms.Label()
        Me.VsLabel = New System.Windows.Forms.Label()
        Me.DefenseSummaryLabel = New System.Windows.Forms.Label()
        Me.AttackSummaryLabel = New System.Windows.Forms.Label()
        Me.DefenderGroupBox.SuspendLayout()
        Me.AttackerGroupBox.SuspendLayout()
        Me.DmgCalcGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ACLabel
        '
        Me.ACLabel.AutoSize = True
        Me.ACLabel.Font = New System.Drawing.Font("Book Antiqua", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACLabel.Location = New System.Drawing.Point(20, 67)
        Me.ACLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ACLabel.Name = "ACLabel"
        Me.ACLabel.Size = New System.Drawing.Size(104, 21)
        Me.ACLabel.TabIndex = 0
        Me.ACLabel.Text = "Armor Class:"
        '
        'AttackModLabel
        '
        Me.AttackModLabel.AutoSize = True
        Me.AttackModLabel.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttackModLabel.Location = New System.Drawing.Point(30, 60)
        Me.AttackModLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AttackModLabel.Name = "AttackModLabel"
        Me.AttackModLabel.Size = New System.Drawing.Size(99, 17)
        Me.AttackModLabel.TabIndex = 0
        Me.AttackModLabel.Text = "Attack Modifier:"
        '
        'ChanceToHitLabel
        '
        Me.ChanceToHitLabel.Location = New System.Drawing.Point(0, 57)
        Me.ChanceToHitLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ChanceToHitLabel.Name = "ChanceToHitLabel"
        Me.ChanceToHitLabel.Size = New System.Drawing.Size(155, 17)
        Me.ChanceToHitLabel.TabIndex = 4
        Me.ChanceToHitLabel.Text = "Chance to Hit:"
        Me.ChanceToHitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DmgDieLabel
        '
        Me.DmgDieLabel.AutoSize = True
        Me.DmgDieLabel.Location = New System.Drawing.Point(212, 58)
        Me.DmgDieLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DmgDieLabel.Name = "DmgDieLabel"
        Me.DmgDieLabel.Size = New System.Drawing.Size(80, 17)
        Me.DmgDieLabel.TabIndex = 6
        Me.DmgDieLabel.Text = "Damage Die:"
        '
        'DmgDieNumLabel
        '
        Me.DmgDieNumLabel.AutoSize = True
        Me.DmgDieNumLabel.Location = New System.Drawing.Point(191, 87)
        Me.DmgDieNumLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DmgDieNumLabel.Name = "DmgDieNumLabel"
        Me.DmgDieNumLabel.Size = New System.Drawing.Size(110, 17)
        Me.DmgDieNumLabel.TabIndex = 8
        Me.DmgDieNumLabel.Text = "# of Damage Dice:"
        '
        'AttackNumLabel
        '
        Me.AttackNumLabel.AutoSize = True
        Me.AttackNumLabel.Location = New System.Drawing.Point(109, 175)
        Me.AttackNumLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AttackNumLabel.Name = "AttackNumLabel"
        Me.AttackNumLabel.Size = New System.Drawing.Size(111, 17)
        Me.AttackNumLabel.TabIndex = 14
        Me.AttackNumLabel.Text = "Attacks per Action:"
        '
        'MinDmgLabel
        '
        Me.MinDmgLabel.Location = New System.Drawing.Point(0, 109)
        Me.MinDmgLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MinDmgLabel.Name = "MinDmgLabel"
        Me.MinDmgLabel.Size = New System.Drawing.Size(155, 17)
        Me.MinDmgLabel.TabIndex = 8
        Me.MinDmgLabel.Text = "Minimum Damage:"
        Me.MinDmgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxCritDmgLabel
        '
        Me.MaxCritDmgLabel.Location = New System.Drawing.Point(0, 160)
        Me.MaxCritDmgLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MaxCritDmgLabel.Name = "MaxCritDmgLabel"
        Me.MaxCritDmgLabel.Size = New System.Drawing.Size(155, 17)
        Me.MaxCritDmgLabel.TabIndex = 12
        Me.MaxCritDmgLabel.Text = "Maximum Crit Damage:"
        Me.MaxCritDmgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MinCritRollLabel
        '
        Me.MinCritRollLabel.AutoSize = True
        Me.MinCritRollLabel.Location = New System.Drawing.Point(10, 86)
        Me.MinCritRollLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MinCritRollLabel.Name = "MinCritRollLabel"
        Me.MinCritRollLabel.Size = New System.Drawing.Size(119, 17)
        Me.MinCritRollLabel.TabIndex = 2
        Me.MinCritRollLabel.Text = "Minimum Crit Roll:"
        '
        'MaxNormalDmgLabel
        '
        Me.MaxNormalDmgLabel.Location = New System.Drawing.Point(0, 135)
        Me.MaxNormalDmgLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MaxNormalDmgLabel.Name = "MaxNormalDmgLabel"
        Me.MaxNormalDmgLabel.Size = New System.Drawing.Size(155, 17)
        Me.MaxNormalDmgLabel.TabIndex = 10
        Me.MaxNormalDmgLabel.Text = "Maximum Base Damage:"
        Me.MaxNormalDmgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DefenderGroupBox
        '
        Me.DefenderGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.DefenderGroupBox.Controls.Add(Me.VulnerableRadioButton)
        Me.DefenderGroupBox.Controls.Add(Me.ResistantRadioButton)
        Me.DefenderGroupBox.Controls.Add(Me.DefenderLabel)
        Me.DefenderGroupBox.Controls.Add(Me.ACTextBox)
        Me.DefenderGroupBox.Controls.Add(Me.ACLabel)
        Me.DefenderGroupBox.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefenderGroupBox.Location = New System.Drawing.Point(16, 227)
        Me.DefenderGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DefenderGroupBox.Name = "DefenderGroupBox"
        Me.DefenderGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.DefenderGroupBox.Size = New System.Drawing.Size(355, 115)
        Me.DefenderGroupBox.TabIndex = 3
        Me.DefenderGroupBox.TabStop = False
        '
        'VulnerableRadioButton
        '
        Me.VulnerableRadioButton.AutoSize = True
        Me.VulnerableRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VulnerableRadioButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VulnerableRadioButton.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VulnerableRadioButton.Location = New System.Drawing.Point(237, 79)
        Me.VulnerableRadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.VulnerableRadioButton.Name = "VulnerableRadioButton"
        Me.VulnerableRadioButton.Size = New System.Drawing.Size(94, 22)
        Me.VulnerableRadioButton.TabIndex = 3
        Me.VulnerableRadioButton.TabStop = True
        Me.VulnerableRadioButton.Text = "Vulnerable"
        Me.VulnerableRadioButton.UseVisualStyleBackColor = True
        '
        'ResistantRadioButton
        '
        Me.ResistantRadioButton.AutoSize = True
        Me.ResistantRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResistantRadioButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResistantRadioButton.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistantRadioButton.Location = New System.Drawing.Point(250, 53)
        Me.ResistantRadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ResistantRadioButton.Name = "ResistantRadioButton"
        Me.ResistantRadioButton.Size = New System.Drawing.Size(81, 22)
        Me.ResistantRadioButton.TabIndex = 2
        Me.ResistantRadioButton.TabStop = True
        Me.ResistantRadioButton.Text = "Resistant"
        Me.ResistantRadioButton.UseVisualStyleBackColor = True
        '
        'AttackerLabel
        '
        Me.AttackerLabel.BackColor = System.Drawing.Color.Transparent
        Me.AttackerLabel.Font = New System.Drawing.Font("High Tower Text", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttackerLabel.Location = New System.Drawing.Point(0, 17)
        Me.AttackerLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AttackerLabel.Name = "AttackerLabel"
        Me.AttackerLabel.Size = New System.Drawing.Size(355, 35)
        Me.AttackerLabel.TabIndex = 0
        Me.AttackerLabel.Text = "ATTACKER"
        Me.AttackerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ACTextBox
        '
        Me.ACTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.ACTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ACTextBox.Font = New System.Drawing.Font("Book Antiqua", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACTextBox.Location = New System.Drawing.Point(133, 64)
        Me.ACTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ACTextBox.MaxLength = 2
        Me.ACTextBox.Name = "ACTextBox"
        Me.ACTextBox.Size = New System.Drawing.Size(52, 27)
        Me.ACTextBox.TabIndex = 1
        Me.ACTextBox.Text = "10"
        Me.ACTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalChanceSuccessResultLabel
        '
        Me.TotalChanceSuccessResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalChanceSuccessResultLabel.Font = New System.Drawing.Font("Book Antiqua", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalChanceSuccessResultLabel.Location = New System.Drawing.Point(159, 78)
        Me.TotalChanceSuccessResultLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotalChanceSuccessResultLabel.Name = "TotalChanceSuccessResultLabel"
        Me.TotalChanceSuccessResultLabel.Size = New System.Drawing.Size(65, 23)
        Me.TotalChanceSuccessResultLabel.TabIndex = 7
        Me.TotalChanceSuccessResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AttackNumTextBox
        '
        Me.AttackNumTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.AttackNumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AttackNumTextBox.Location = New System.Drawing.Point(224, 172)
        Me.AttackNumTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AttackNumTextBox.MaxLength = 2
        Me.AttackNumTextBox.Name = "AttackNumTextBox"
        Me.AttackNumTextBox.Size = New System.Drawing.Size(26, 22)
        Me.AttackNumTextBox.TabIndex = 15
        Me.AttackNumTextBox.Text = "1"
        Me.AttackNumTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TotalChanceSuccessLabel
        '
        Me.TotalChanceSuccessLabel.Location = New System.Drawing.Point(0, 81)
        Me.TotalChanceSuccessLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotalChanceSuccessLabel.Name = "TotalChanceSuccessLabel"
        Me.TotalChanceSuccessLabel.Size = New System.Drawing.Size(155, 17)
        Me.TotalChanceSuccessLabel.TabIndex = 6
        Me.TotalChanceSuccessLabel.Text = "Chance to Hit All Attacks:"
        Me.TotalChanceSuccessLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalChanceSuccessLabel.Visible = False
        '
        'CalcButton
        '
        Me.CalcButton.BackColor = System.Drawing.Color.Transparent
        Me.CalcButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalcButton.Font = New System.Drawing.Font("Book Antiqua", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcButton.Location = New System.Drawing.Point(50, 193)
        Me.CalcButton.Margin = New System.Windows.Forms.Padding(2)
        Me.CalcButton.Name = "CalcButton"
        Me.CalcButton.Size = New System.Drawing.Size(147, 71)
        Me.CalcButton.TabIndex = 14
        Me.CalcButton.Text = "&Calculate"
        Me.CalcButton.UseVisualStyleBackColor = False
        '
        'MinCritRollTextBox
        '
        Me.MinCritRollTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.MinCritRollTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinCritRollTextBox.Location = New System.Drawing.Point(133, 84)
        Me.MinCritRollTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.MinCritRollTextBox.MaxLength = 2
        Me.MinCritRollTextBox.Name = "MinCritRollTextBox"
        Me.MinCritRollTextBox.Size = New System.Drawing.Size(26, 22)
        Me.MinCritRollTextBox.TabIndex = 3
        Me.MinCritRollTextBox.Text = "20"
        Me.MinCritRollTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChanceToHitResultLabel
        '
        Me.ChanceToHitResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.ChanceToHitResultLabel.Font = New System.Drawing.Font("Book Antiqua", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChanceToHitResultLabel.Location = New System.Drawing.Point(159, 54)
        Me.ChanceToHitResultLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ChanceToHitResultLabel.Name = "ChanceToHitResultLabel"
        Me.ChanceToHitResultLabel.Size = New System.Drawing.Size(65, 23)
        Me.ChanceToHitResultLabel.TabIndex = 5
        Me.ChanceToHitResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AttackModTextBox
        '
        Me.AttackModTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.AttackModTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AttackModTextBox.Location = New System.Drawing.Point(133, 58)
        Me.AttackModTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AttackModTextBox.MaxLength = 2
        Me.AttackModTextBox.Name = "AttackModTextBox"
        Me.AttackModTextBox.Size = New System.Drawing.Size(26, 22)
        Me.AttackModTextBox.TabIndex = 1
        Me.AttackModTextBox.Text = "0"
        Me.AttackModTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AttackerGroupBox
        '
        Me.AttackerGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.AttackerGroupBox.Controls.Add(Me.CritBonusTextBox)
        Me.AttackerGroupBox.Controls.Add(Me.CritBonusLabel)
        Me.AttackerGroupBox.Controls.Add(Me.AdvantageRadioButton)
        Me.AttackerGroupBox.Controls.Add(Me.DisadvantageRadioButton)
        Me.AttackerGroupBox.Controls.Add(Me.AttackerLabel)
        Me.AttackerGroupBox.Controls.Add(Me.DmgModTextBox)
        Me.AttackerGroupBox.Controls.Add(Me.DmgDieNumTextBox)
        Me.AttackerGroupBox.Controls.Add(Me.MinCritRollTextBox)
        Me.AttackerGroupBox.Controls.Add(Me.MinCritRollLabel)
        Me.AttackerGroupBox.Controls.Add(Me.AttackNumTextBox)
        Me.AttackerGroupBox.Controls.Add(Me.DmgDieComboBox)
        Me.AttackerGroupBox.Controls.Add(Me.DmgModLabel)
        Me.AttackerGroupBox.Controls.Add(Me.DmgDieNumLabel)
        Me.AttackerGroupBox.Controls.Add(Me.AttackNumLabel)
        Me.AttackerGroupBox.Controls.Add(Me.DmgDieLabel)
        Me.AttackerGroupBox.Controls.Add(Me.AttackModTextBox)
        Me.AttackerGroupBox.Controls.Add(Me.AttackModLabel)
        Me.AttackerGroupBox.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttackerGroupBox.Location = New System.Drawing.Point(16, 9)
        Me.AttackerGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AttackerGroupBox.Name = "AttackerGroupBox"
        Me.AttackerGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.AttackerGroupBox.Size = New System.Drawing.Size(355, 206)
        Me.AttackerGroupBox.TabIndex = 1
        Me.AttackerGroupBox.TabStop = False
        '
        'CritBonusTextBox
        '
        Me.CritBonusTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.CritBonusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CritBonusTextBox.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CritBonusTextBox.Location = New System.Drawing.Point(305, 137)
        Me.CritBonusTextBox.Mask = "x0"
        Me.CritBonusTextBox.Name = "CritBonusTextBox"
        Me.CritBonusTextBox.Size = New System.Drawing.Size(26, 22)
        Me.CritBonusTextBox.TabIndex = 13
        Me.CritBonusTextBox.Text = "2"
        Me.CritBonusTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CritBonusLabel
        '
        Me.CritBonusLabel.AutoSize = True
        Me.CritBonusLabel.Location = New System.Drawing.Point(182, 140)
        Me.CritBonusLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CritBonusLabel.Name = "CritBonusLabel"
        Me.CritBonusLabel.Size = New System.Drawing.Size(119, 17)
        Me.CritBonusLabel.TabIndex = 12
        Me.CritBonusLabel.Text = "Crit Damage Bonus:"
        '
        'AdvantageRadioButton
        '
        Me.AdvantageRadioButton.AutoSize = True
        Me.AdvantageRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AdvantageRadioButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AdvantageRadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AdvantageRadioButton.Location = New System.Drawing.Point(74, 110)
        Me.AdvantageRadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.AdvantageRadioButton.Name = "AdvantageRadioButton"
        Me.AdvantageRadioButton.Size = New System.Drawing.Size(85, 21)
        Me.AdvantageRadioButton.TabIndex = 4
        Me.AdvantageRadioButton.TabStop = True
        Me.AdvantageRadioButton.Text = "Advantage"
        Me.AdvantageRadioButton.UseVisualStyleBackColor = True
        '
        'DisadvantageRadioButton
        '
        Me.DisadvantageRadioButton.AutoSize = True
        Me.DisadvantageRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DisadvantageRadioButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DisadvantageRadioButton.Location = New System.Drawing.Point(58, 137)
        Me.DisadvantageRadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.DisadvantageRadioButton.Name = "DisadvantageRadioButton"
        Me.DisadvantageRadioButton.Size = New System.Drawing.Size(101, 21)
        Me.DisadvantageRadioButton.TabIndex = 5
        Me.DisadvantageRadioButton.TabStop = True
        Me.DisadvantageRadioButton.Text = "Disadvantage"
        Me.DisadvantageRadioButton.UseVisualStyleBackColor = True
        '
        'DefenderLabel
        '
        Me.DefenderLabel.BackColor = System.Drawing.Color.Transparent
        Me.DefenderLabel.Font = New System.Drawing.Font("High Tower Text", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefenderLabel.Location = New System.Drawing.Point(0, 17)
        Me.DefenderLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DefenderLabel.Name = "DefenderLabel"
        Me.DefenderLabel.Size = New System.Drawing.Size(355, 32)
        Me.DefenderLabel.TabIndex = 2
        Me.DefenderLabel.Text = "DEFENDER"
        Me.DefenderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DmgModTextBox
        '
        Me.DmgModTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.DmgModTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmgModTextBox.Location = New System.Drawing.Point(305, 110)
        Me.DmgModTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DmgModTextBox.MaxLength = 2
        Me.DmgModTextBox.Name = "DmgModTextBox"
        Me.DmgModTextBox.Size = New System.Drawing.Size(26, 22)
        Me.DmgModTextBox.TabIndex = 11
        Me.DmgModTextBox.Text = "0"
        Me.DmgModTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DmgDieNumTextBox
        '
        Me.DmgDieNumTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.DmgDieNumTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmgDieNumTextBox.Location = New System.Drawing.Point(305, 84)
        Me.DmgDieNumTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DmgDieNumTextBox.MaxLength = 2
        Me.DmgDieNumTextBox.Name = "DmgDieNumTextBox"
        Me.DmgDieNumTextBox.Size = New System.Drawing.Size(26, 22)
        Me.DmgDieNumTextBox.TabIndex = 9
        Me.DmgDieNumTextBox.Text = "1"
        Me.DmgDieNumTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DmgDieComboBox
        '
        Me.DmgDieComboBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.DmgDieComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DmgDieComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DmgDieComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmgDieComboBox.FormattingEnabled = True
        Me.DmgDieComboBox.ItemHeight = 17
        Me.DmgDieComboBox.Items.AddRange(New Object() {"d4", "d6", "d8", "d10", "d12"})
        Me.DmgDieComboBox.Location = New System.Drawing.Point(296, 55)
        Me.DmgDieComboBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DmgDieComboBox.Name = "DmgDieComboBox"
        Me.DmgDieComboBox.Size = New System.Drawing.Size(44, 25)
        Me.DmgDieComboBox.TabIndex = 7
        '
        'DmgModLabel
        '
        Me.DmgModLabel.AutoSize = True
        Me.DmgModLabel.Location = New System.Drawing.Point(191, 112)
        Me.DmgModLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DmgModLabel.Name = "DmgModLabel"
        Me.DmgModLabel.Size = New System.Drawing.Size(110, 17)
        Me.DmgModLabel.TabIndex = 10
        Me.DmgModLabel.Text = "Damage Modifier:"
        '
        'DmgCalcGroupBox
        '
        Me.DmgCalcGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.DmgCalcGroupBox.Controls.Add(Me.MinDmgResultLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.ResultsLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.MinDmgLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.ChanceToHitResultLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.CalcButton)
        Me.DmgCalcGroupBox.Controls.Add(Me.MaxCritDmgResultLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.ChanceToHitLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.MaxNormalDmgResultLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.TotalChanceSuccessResultLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.MaxNormalDmgLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.TotalChanceSuccessLabel)
        Me.DmgCalcGroupBox.Controls.Add(Me.MaxCritDmgLabel)
        Me.DmgCalcGroupBox.Font = New System.Drawing.Font("Book Antiqua", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmgCalcGroupBox.Location = New System.Drawing.Point(400, 64)
        Me.DmgCalcGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DmgCalcGroupBox.Name = "DmgCalcGroupBox"
        Me.DmgCalcGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.DmgCalcGroupBox.Size = New System.Drawing.Size(242, 278)
        Me.DmgCalcGroupBox.TabIndex = 4
        Me.DmgCalcGroupBox.TabStop = False
        '
        'MinDmgResultLabel
        '
        Me.MinDmgResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.MinDmgResultLabel.Font = New System.Drawing.Font("Book Antiqua", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinDmgResultLabel.Location = New System.Drawing.Point(159, 106)
        Me.MinDmgResultLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MinDmgResultLabel.Name = "MinDmgResultLabel"
        Me.MinDmgResultLabel.Size = New System.Drawing.Size(65, 23)
        Me.MinDmgResultLabel.TabIndex = 9
        Me.MinDmgResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResultsLabel
        '
        Me.ResultsLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResultsLabel.Font = New System.Drawing.Font("High Tower Text", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsLabel.Location = New System.Drawing.Point(0, 17)
        Me.ResultsLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ResultsLabel.Name = "ResultsLabel"
        Me.ResultsLabel.Size = New System.Drawing.Size(242, 32)
        Me.ResultsLabel.TabIndex = 3
        Me.ResultsLabel.Text = "RESULTS"
        Me.ResultsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaxCritDmgResultLabel
        '
        Me.MaxCritDmgResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaxCritDmgResultLabel.Font = New System.Drawing.Font("Book Antiqua", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxCritDmgResultLabel.Location = New System.Drawing.Point(159, 157)
        Me.MaxCritDmgResultLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MaxCritDmgResultLabel.Name = "MaxCritDmgResultLabel"
        Me.MaxCritDmgResultLabel.Size = New System.Drawing.Size(65, 23)
        Me.MaxCritDmgResultLabel.TabIndex = 13
        Me.MaxCritDmgResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaxNormalDmgResultLabel
        '
        Me.MaxNormalDmgResultLabel.BackColor = System.Drawing.Color.Transparent
        Me.MaxNormalDmgResultLabel.Font = New System.Drawing.Font("Book Antiqua", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxNormalDmgResultLabel.Location = New System.Drawing.Point(159, 132)
        Me.MaxNormalDmgResultLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MaxNormalDmgResultLabel.Name = "MaxNormalDmgResultLabel"
        Me.MaxNormalDmgResultLabel.Size = New System.Drawing.Size(65, 23)
        Me.MaxNormalDmgResultLabel.TabIndex = 11
        Me.MaxNormalDmgResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VsLabel
        '
        Me.VsLabel.BackColor = System.Drawing.Color.Transparent
        Me.VsLabel.Font = New System.Drawing.Font("Book Antiqua", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VsLabel.Location = New System.Drawing.Point(400, 26)
        Me.VsLabel.Name = "VsLabel"
        Me.VsLabel.Size = New System.Drawing.Size(242, 17)
        Me.VsLabel.TabIndex = 1
        Me.VsLabel.Text = "vs."
        Me.VsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DefenseSummaryLabel
        '
        Me.DefenseSummaryLabel.BackColor = System.Drawing.Color.Transparent
        Me.DefenseSummaryLabel.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefenseSummaryLabel.Location = New System.Drawing.Point(400, 45)
        Me.DefenseSummaryLabel.Name = "DefenseSummaryLabel"
        Me.DefenseSummaryLabel.Size = New System.Drawing.Size(242, 17)
        Me.DefenseSummaryLabel.TabIndex = 2
        Me.DefenseSummaryLabel.Text = "AC 10"
        Me.DefenseSummaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AttackSummaryLabel
        '
        Me.AttackSummaryLabel.BackColor = System.Drawing.Color.Transparent
        Me.AttackSummaryLabel.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttackSummaryLabel.Location = New System.Drawing.Point(400, 9)
        Me.AttackSummaryLabel.Name = "AttackSummaryLabel"
        Me.AttackSummaryLabel.Size = New System.Drawing.Size(242, 17)
        Me.AttackSummaryLabel.TabIndex = 0
        Me.AttackSummaryLabel.Text = "0 to Hit, 1d4+1 (x1)"
        Me.AttackSummaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CombatCalculatorForm
        '
        Me.AcceptButton = Me.CalcButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(659, 356)
        Me.Controls.Add(Me.DefenseSummaryLabel)
        Me.Controls.Add(Me.AttackSummaryLabel)
        Me.Controls.Add(Me.VsLabel)
        Me.Controls.Add(Me.DefenderGroupBox)
        Me.Controls.Add(Me.AttackerGroupBox)
        Me.Controls.Add(Me.DmgCalcGroupBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(675, 395)
        Me.MinimumSize = New System.Drawing.Size(675, 395)
        Me.Name = "CombatCalculatorForm"
        Me.Text = "Combat Calculator"
        Me.DefenderGroupBox.ResumeLayout(False)
        Me.DefenderGroupBox.PerformLayout()
        Me.AttackerGroupBox.ResumeLayout(False)
        Me.AttackerGroupBox.PerformLayout()
        Me.DmgCalcGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ACLabel As Label
    Friend WithEvents AttackModLabel As Label
    Friend WithEvents ChanceToHitLabel As Label
    Friend WithEvents DmgDieLabel As Label
    Friend WithEvents DmgDieNumLabel As Label
    Friend WithEvents AttackNumLabel As Label
    Friend WithEvents MinDmgLabel As Label
    Friend WithEvents MaxCritDmgLabel As Label
    Friend WithEvents MinCritRollLabel As Label
    Friend WithEvents MaxNormalDmgLabel As Label
    Friend WithEvents DefenderGroupBox As GroupBox
    Friend WithEvents AttackerGroupBox As GroupBox
    Friend WithEvents DmgCalcGroupBox As GroupBox
    Friend WithEvents DmgModLabel As Label
    Friend WithEvents DmgDieComboBox As ComboBox
    Friend WithEvents ChanceToHitResultLabel As Label
    Friend WithEvents AttackModTextBox As TextBox
    Friend WithEvents DmgModTextBox As TextBox
    Friend WithEvents AttackNumTextBox As TextBox
    Friend WithEvents DmgDieNumTextBox As TextBox
    Friend WithEvents MaxCritDmgResultLabel As Label
    Friend WithEvents MaxNormalDmgResultLabel As Label
    Friend WithEvents MinDmgResultLabel As Label
    Friend WithEvents MinCritRollTextBox As TextBox
    Friend WithEvents CalcButton As Button
    Friend WithEvents ACTextBox As TextBox
    Friend WithEvents TotalChanceSuccessResultLabel As Label
    Friend WithEvents TotalChanceSuccessLabel As Label
    Friend WithEvents DefenderLabel As Label
    Friend WithEvents AttackerLabel As Label
    Friend WithEvents ResultsLabel As Label
    Friend WithEvents VulnerableRadioButton As RadioButton
    Friend WithEvents ResistantRadioButton As RadioButton
    Friend WithEvents AdvantageRadioButton As RadioButton
    Friend WithEvents DisadvantageRadioButton As RadioButton
    Friend WithEvents CritBonusLabel As Label
    Friend WithEvents CritBonusTextBox As MaskedTextBox
    Friend WithEvents VsLabel As Label
    Friend WithEvents DefenseSummaryLabel As Label
    Friend WithEvents AttackSummaryLabel As Label
End Class
