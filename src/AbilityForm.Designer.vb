<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AbilityForm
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
        Me.AbilityName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.AbilityDesc = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ManaRage = New System.Windows.Forms.NumericUpDown
        Me.ManaSpirit = New System.Windows.Forms.NumericUpDown
        Me.ManaFocus = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ManaAny = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.SpecialEffects = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Stun = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.AOEBox = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.RangeMax = New System.Windows.Forms.NumericUpDown
        Me.RangeMin = New System.Windows.Forms.NumericUpDown
        Me.FileSelector = New System.Windows.Forms.ListBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.NewButton = New System.Windows.Forms.Button
        Me.DefaultsButton = New System.Windows.Forms.Button
        Me.BrowseFolder = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioLowest = New System.Windows.Forms.RadioButton
        Me.RadioWIL = New System.Windows.Forms.RadioButton
        Me.RadioVIT = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioMAG = New System.Windows.Forms.RadioButton
        Me.RadioSTR = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DamageMult = New System.Windows.Forms.NumericUpDown
        Me.AccuracyMult = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.ManaRage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManaSpirit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManaFocus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ManaAny, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Stun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.RangeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RangeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DamageMult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccuracyMult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AbilityName
        '
        Me.AbilityName.Location = New System.Drawing.Point(70, 19)
        Me.AbilityName.Name = "AbilityName"
        Me.AbilityName.Size = New System.Drawing.Size(150, 20)
        Me.AbilityName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name"
        '
        'AbilityDesc
        '
        Me.AbilityDesc.Location = New System.Drawing.Point(70, 45)
        Me.AbilityDesc.Multiline = True
        Me.AbilityDesc.Name = "AbilityDesc"
        Me.AbilityDesc.Size = New System.Drawing.Size(150, 60)
        Me.AbilityDesc.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(4, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description"
        '
        'ManaRage
        '
        Me.ManaRage.Location = New System.Drawing.Point(59, 14)
        Me.ManaRage.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ManaRage.Name = "ManaRage"
        Me.ManaRage.Size = New System.Drawing.Size(40, 20)
        Me.ManaRage.TabIndex = 6
        '
        'ManaSpirit
        '
        Me.ManaSpirit.Location = New System.Drawing.Point(164, 14)
        Me.ManaSpirit.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ManaSpirit.Name = "ManaSpirit"
        Me.ManaSpirit.Size = New System.Drawing.Size(40, 20)
        Me.ManaSpirit.TabIndex = 9
        '
        'ManaFocus
        '
        Me.ManaFocus.Location = New System.Drawing.Point(59, 40)
        Me.ManaFocus.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ManaFocus.Name = "ManaFocus"
        Me.ManaFocus.Size = New System.Drawing.Size(40, 20)
        Me.ManaFocus.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(20, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Rage"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(128, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Spirit"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Orange
        Me.Label7.Location = New System.Drawing.Point(17, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Focus"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.AbilityName)
        Me.GroupBox1.Controls.Add(Me.AbilityDesc)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(233, 115)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ManaAny)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ManaRage)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.ManaSpirit)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ManaFocus)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 282)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(233, 65)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mana Cost"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label11.Location = New System.Drawing.Point(133, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Any"
        '
        'ManaAny
        '
        Me.ManaAny.Location = New System.Drawing.Point(164, 40)
        Me.ManaAny.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.ManaAny.Name = "ManaAny"
        Me.ManaAny.Size = New System.Drawing.Size(40, 20)
        Me.ManaAny.TabIndex = 14
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.SpecialEffects)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Stun)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 406)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(233, 71)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Effects"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Special"
        '
        'SpecialEffects
        '
        Me.SpecialEffects.FormattingEnabled = True
        Me.SpecialEffects.Items.AddRange(New Object() {"None", "Life Steal - 50% of Damage", "Life Gift", "Variable Cost", "Force Block", "Dash"})
        Me.SpecialEffects.Location = New System.Drawing.Point(50, 40)
        Me.SpecialEffects.Name = "SpecialEffects"
        Me.SpecialEffects.Size = New System.Drawing.Size(177, 21)
        Me.SpecialEffects.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Stun"
        '
        'Stun
        '
        Me.Stun.DecimalPlaces = 2
        Me.Stun.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Stun.Location = New System.Drawing.Point(50, 14)
        Me.Stun.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Stun.Name = "Stun"
        Me.Stun.Size = New System.Drawing.Size(50, 20)
        Me.Stun.TabIndex = 9
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.AOEBox)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.RangeMax)
        Me.GroupBox5.Controls.Add(Me.RangeMin)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 133)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(233, 43)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Range"
        '
        'AOEBox
        '
        Me.AOEBox.FormattingEnabled = True
        Me.AOEBox.Items.AddRange(New Object() {"Single Square", "Line - x2", "Line - x3", "Line - MAG", "Area - x1, no center", "Area - x2", "Area - x3", "Area - MAG"})
        Me.AOEBox.Location = New System.Drawing.Point(112, 16)
        Me.AOEBox.Name = "AOEBox"
        Me.AOEBox.Size = New System.Drawing.Size(115, 21)
        Me.AOEBox.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(47, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "to"
        '
        'RangeMax
        '
        Me.RangeMax.Location = New System.Drawing.Point(66, 17)
        Me.RangeMax.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.RangeMax.Name = "RangeMax"
        Me.RangeMax.Size = New System.Drawing.Size(40, 20)
        Me.RangeMax.TabIndex = 15
        Me.RangeMax.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RangeMin
        '
        Me.RangeMin.Location = New System.Drawing.Point(6, 17)
        Me.RangeMin.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.RangeMin.Name = "RangeMin"
        Me.RangeMin.Size = New System.Drawing.Size(40, 20)
        Me.RangeMin.TabIndex = 14
        Me.RangeMin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'FileSelector
        '
        Me.FileSelector.FormattingEnabled = True
        Me.FileSelector.Location = New System.Drawing.Point(251, 12)
        Me.FileSelector.Name = "FileSelector"
        Me.FileSelector.Size = New System.Drawing.Size(150, 394)
        Me.FileSelector.TabIndex = 19
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(251, 411)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(150, 30)
        Me.SaveButton.TabIndex = 20
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'NewButton
        '
        Me.NewButton.Location = New System.Drawing.Point(251, 447)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(70, 30)
        Me.NewButton.TabIndex = 21
        Me.NewButton.Text = "New"
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'DefaultsButton
        '
        Me.DefaultsButton.Location = New System.Drawing.Point(331, 447)
        Me.DefaultsButton.Name = "DefaultsButton"
        Me.DefaultsButton.Size = New System.Drawing.Size(70, 30)
        Me.DefaultsButton.TabIndex = 22
        Me.DefaultsButton.Text = "Defaults"
        Me.DefaultsButton.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 183)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(233, 93)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Stats"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioLowest)
        Me.GroupBox8.Controls.Add(Me.RadioWIL)
        Me.GroupBox8.Controls.Add(Me.RadioVIT)
        Me.GroupBox8.Location = New System.Drawing.Point(94, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(133, 66)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Defense"
        '
        'RadioLowest
        '
        Me.RadioLowest.AutoSize = True
        Me.RadioLowest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioLowest.Location = New System.Drawing.Point(69, 29)
        Me.RadioLowest.Name = "RadioLowest"
        Me.RadioLowest.Size = New System.Drawing.Size(59, 17)
        Me.RadioLowest.TabIndex = 26
        Me.RadioLowest.Text = "Lowest"
        Me.RadioLowest.UseVisualStyleBackColor = True
        '
        'RadioWIL
        '
        Me.RadioWIL.AutoSize = True
        Me.RadioWIL.ForeColor = System.Drawing.Color.Teal
        Me.RadioWIL.Location = New System.Drawing.Point(18, 42)
        Me.RadioWIL.Name = "RadioWIL"
        Me.RadioWIL.Size = New System.Drawing.Size(45, 17)
        Me.RadioWIL.TabIndex = 25
        Me.RadioWIL.Text = "WIL"
        Me.RadioWIL.UseVisualStyleBackColor = True
        '
        'RadioVIT
        '
        Me.RadioVIT.AutoSize = True
        Me.RadioVIT.Checked = True
        Me.RadioVIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioVIT.Location = New System.Drawing.Point(18, 19)
        Me.RadioVIT.Name = "RadioVIT"
        Me.RadioVIT.Size = New System.Drawing.Size(42, 17)
        Me.RadioVIT.TabIndex = 24
        Me.RadioVIT.TabStop = True
        Me.RadioVIT.Text = "VIT"
        Me.RadioVIT.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioMAG)
        Me.GroupBox7.Controls.Add(Me.RadioSTR)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(82, 66)
        Me.GroupBox7.TabIndex = 24
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Offense"
        '
        'RadioMAG
        '
        Me.RadioMAG.AutoSize = True
        Me.RadioMAG.ForeColor = System.Drawing.Color.Teal
        Me.RadioMAG.Location = New System.Drawing.Point(14, 42)
        Me.RadioMAG.Name = "RadioMAG"
        Me.RadioMAG.Size = New System.Drawing.Size(49, 17)
        Me.RadioMAG.TabIndex = 25
        Me.RadioMAG.Text = "MAG"
        Me.RadioMAG.UseVisualStyleBackColor = True
        '
        'RadioSTR
        '
        Me.RadioSTR.AutoSize = True
        Me.RadioSTR.Checked = True
        Me.RadioSTR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioSTR.Location = New System.Drawing.Point(14, 19)
        Me.RadioSTR.Name = "RadioSTR"
        Me.RadioSTR.Size = New System.Drawing.Size(47, 17)
        Me.RadioSTR.TabIndex = 24
        Me.RadioSTR.TabStop = True
        Me.RadioSTR.Text = "STR"
        Me.RadioSTR.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.DamageMult)
        Me.GroupBox3.Controls.Add(Me.AccuracyMult)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 353)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(233, 47)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Multipliers"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Damage"
        '
        'DamageMult
        '
        Me.DamageMult.DecimalPlaces = 2
        Me.DamageMult.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.DamageMult.Location = New System.Drawing.Point(59, 19)
        Me.DamageMult.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DamageMult.Name = "DamageMult"
        Me.DamageMult.Size = New System.Drawing.Size(50, 20)
        Me.DamageMult.TabIndex = 4
        Me.DamageMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AccuracyMult
        '
        Me.AccuracyMult.DecimalPlaces = 2
        Me.AccuracyMult.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AccuracyMult.Location = New System.Drawing.Point(177, 19)
        Me.AccuracyMult.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.AccuracyMult.Name = "AccuracyMult"
        Me.AccuracyMult.Size = New System.Drawing.Size(50, 20)
        Me.AccuracyMult.TabIndex = 7
        Me.AccuracyMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(119, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Accuracy"
        '
        'AbilityForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 489)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.DefaultsButton)
        Me.Controls.Add(Me.NewButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.FileSelector)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AbilityForm"
        Me.Text = "Ability Editor"
        CType(Me.ManaRage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManaSpirit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManaFocus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ManaAny, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Stun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.RangeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RangeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DamageMult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccuracyMult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AbilityName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AbilityDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ManaRage As System.Windows.Forms.NumericUpDown
    Friend WithEvents ManaSpirit As System.Windows.Forms.NumericUpDown
    Friend WithEvents ManaFocus As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RangeMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents RangeMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SpecialEffects As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Stun As System.Windows.Forms.NumericUpDown
    Friend WithEvents FileSelector As System.Windows.Forms.ListBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents DefaultsButton As System.Windows.Forms.Button
    Friend WithEvents BrowseFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioWIL As System.Windows.Forms.RadioButton
    Friend WithEvents RadioVIT As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioMAG As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSTR As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DamageMult As System.Windows.Forms.NumericUpDown
    Friend WithEvents AccuracyMult As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ManaAny As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioLowest As System.Windows.Forms.RadioButton
    Friend WithEvents AOEBox As System.Windows.Forms.ComboBox
End Class
