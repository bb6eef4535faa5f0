<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.RB_Circuit2 = New System.Windows.Forms.RadioButton()
        Me.RB_Circuit1 = New System.Windows.Forms.RadioButton()
        Me.RB_Circuit3 = New System.Windows.Forms.RadioButton()
        Me.RB_Circuit4 = New System.Windows.Forms.RadioButton()
        Me.lbl_R2 = New System.Windows.Forms.Label()
        Me.lbl_R1 = New System.Windows.Forms.Label()
        Me.lbl_L1 = New System.Windows.Forms.Label()
        Me.Pnl_Circuit1 = New System.Windows.Forms.Panel()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.lbl_H1 = New System.Windows.Forms.Label()
        Me.lbl_omega1 = New System.Windows.Forms.Label()
        Me.lbl_omega2 = New System.Windows.Forms.Label()
        Me.TB_R2 = New System.Windows.Forms.TextBox()
        Me.TB_L1 = New System.Windows.Forms.TextBox()
        Me.TB_R1 = New System.Windows.Forms.TextBox()
        Me.Pnl_Circuit2 = New System.Windows.Forms.Panel()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.lbl_F1 = New System.Windows.Forms.Label()
        Me.lbl_omega4 = New System.Windows.Forms.Label()
        Me.lbl_omega3 = New System.Windows.Forms.Label()
        Me.tb_R4 = New System.Windows.Forms.TextBox()
        Me.tb_C3 = New System.Windows.Forms.TextBox()
        Me.tb_R3 = New System.Windows.Forms.TextBox()
        Me.lbl_R3 = New System.Windows.Forms.Label()
        Me.lbl_C3 = New System.Windows.Forms.Label()
        Me.lbl_R4 = New System.Windows.Forms.Label()
        Me.Pnl_Circuit4 = New System.Windows.Forms.Panel()
        Me.PB4 = New System.Windows.Forms.PictureBox()
        Me.lbl_H2 = New System.Windows.Forms.Label()
        Me.lbl_omega8 = New System.Windows.Forms.Label()
        Me.lbl_omega7 = New System.Windows.Forms.Label()
        Me.tb_R8 = New System.Windows.Forms.TextBox()
        Me.tb_L8 = New System.Windows.Forms.TextBox()
        Me.tb_R7 = New System.Windows.Forms.TextBox()
        Me.lbl_R7 = New System.Windows.Forms.Label()
        Me.lbl_L8 = New System.Windows.Forms.Label()
        Me.lbl_R8 = New System.Windows.Forms.Label()
        Me.Pnl_Circuit3 = New System.Windows.Forms.Panel()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.lbl_F2 = New System.Windows.Forms.Label()
        Me.tb_R6 = New System.Windows.Forms.TextBox()
        Me.lbl_omega6 = New System.Windows.Forms.Label()
        Me.lbl_omega5 = New System.Windows.Forms.Label()
        Me.tb_C6 = New System.Windows.Forms.TextBox()
        Me.tb_R5 = New System.Windows.Forms.TextBox()
        Me.lbl_R5 = New System.Windows.Forms.Label()
        Me.lbl_C6 = New System.Windows.Forms.Label()
        Me.lbl_R6 = New System.Windows.Forms.Label()
        Me.MS_Main = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutEquivalentCircuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl_icon = New System.Windows.Forms.Panel()
        Me.pb_icon = New System.Windows.Forms.PictureBox()
        Me.Pnl_Circuit1.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Circuit2.SuspendLayout()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Circuit4.SuspendLayout()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Circuit3.SuspendLayout()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MS_Main.SuspendLayout()
        Me.pnl_icon.SuspendLayout()
        CType(Me.pb_icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Calculate
        '
        Me.btn_Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calculate.Location = New System.Drawing.Point(467, 646)
        Me.btn_Calculate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.Size = New System.Drawing.Size(153, 46)
        Me.btn_Calculate.TabIndex = 17
        Me.btn_Calculate.Text = "Calculate"
        Me.btn_Calculate.UseVisualStyleBackColor = True
        '
        'RB_Circuit2
        '
        Me.RB_Circuit2.AutoSize = True
        Me.RB_Circuit2.Location = New System.Drawing.Point(832, 44)
        Me.RB_Circuit2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RB_Circuit2.Name = "RB_Circuit2"
        Me.RB_Circuit2.Size = New System.Drawing.Size(78, 21)
        Me.RB_Circuit2.TabIndex = 5
        Me.RB_Circuit2.TabStop = True
        Me.RB_Circuit2.Text = "((RC)R)"
        Me.RB_Circuit2.UseVisualStyleBackColor = True
        '
        'RB_Circuit1
        '
        Me.RB_Circuit1.AutoSize = True
        Me.RB_Circuit1.Location = New System.Drawing.Point(253, 44)
        Me.RB_Circuit1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RB_Circuit1.Name = "RB_Circuit1"
        Me.RB_Circuit1.Size = New System.Drawing.Size(77, 21)
        Me.RB_Circuit1.TabIndex = 0
        Me.RB_Circuit1.TabStop = True
        Me.RB_Circuit1.Text = "((RL)R)"
        Me.RB_Circuit1.UseVisualStyleBackColor = True
        '
        'RB_Circuit3
        '
        Me.RB_Circuit3.AutoSize = True
        Me.RB_Circuit3.Location = New System.Drawing.Point(253, 359)
        Me.RB_Circuit3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RB_Circuit3.Name = "RB_Circuit3"
        Me.RB_Circuit3.Size = New System.Drawing.Size(68, 21)
        Me.RB_Circuit3.TabIndex = 9
        Me.RB_Circuit3.TabStop = True
        Me.RB_Circuit3.Text = "R(CR)"
        Me.RB_Circuit3.UseVisualStyleBackColor = True
        '
        'RB_Circuit4
        '
        Me.RB_Circuit4.AutoSize = True
        Me.RB_Circuit4.Location = New System.Drawing.Point(832, 359)
        Me.RB_Circuit4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.RB_Circuit4.Name = "RB_Circuit4"
        Me.RB_Circuit4.Size = New System.Drawing.Size(67, 21)
        Me.RB_Circuit4.TabIndex = 13
        Me.RB_Circuit4.TabStop = True
        Me.RB_Circuit4.Text = "R(LR)"
        Me.RB_Circuit4.UseVisualStyleBackColor = True
        '
        'lbl_R2
        '
        Me.lbl_R2.AutoSize = True
        Me.lbl_R2.Location = New System.Drawing.Point(16, 149)
        Me.lbl_R2.Name = "lbl_R2"
        Me.lbl_R2.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R2.TabIndex = 2
        Me.lbl_R2.Text = "R2"
        '
        'lbl_R1
        '
        Me.lbl_R1.AutoSize = True
        Me.lbl_R1.Location = New System.Drawing.Point(17, 37)
        Me.lbl_R1.Name = "lbl_R1"
        Me.lbl_R1.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R1.TabIndex = 2
        Me.lbl_R1.Text = "R1"
        '
        'lbl_L1
        '
        Me.lbl_L1.AutoSize = True
        Me.lbl_L1.Location = New System.Drawing.Point(16, 94)
        Me.lbl_L1.Name = "lbl_L1"
        Me.lbl_L1.Size = New System.Drawing.Size(24, 17)
        Me.lbl_L1.TabIndex = 2
        Me.lbl_L1.Text = "L1"
        '
        'Pnl_Circuit1
        '
        Me.Pnl_Circuit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Circuit1.Controls.Add(Me.PB1)
        Me.Pnl_Circuit1.Controls.Add(Me.lbl_H1)
        Me.Pnl_Circuit1.Controls.Add(Me.lbl_omega1)
        Me.Pnl_Circuit1.Controls.Add(Me.lbl_omega2)
        Me.Pnl_Circuit1.Controls.Add(Me.TB_R2)
        Me.Pnl_Circuit1.Controls.Add(Me.TB_L1)
        Me.Pnl_Circuit1.Controls.Add(Me.TB_R1)
        Me.Pnl_Circuit1.Controls.Add(Me.lbl_R1)
        Me.Pnl_Circuit1.Controls.Add(Me.lbl_L1)
        Me.Pnl_Circuit1.Controls.Add(Me.lbl_R2)
        Me.Pnl_Circuit1.Location = New System.Drawing.Point(60, 71)
        Me.Pnl_Circuit1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Pnl_Circuit1.Name = "Pnl_Circuit1"
        Me.Pnl_Circuit1.Size = New System.Drawing.Size(506, 221)
        Me.Pnl_Circuit1.TabIndex = 3
        '
        'PB1
        '
        Me.PB1.Image = Global.EquivalentCircuitUtility.My.Resources.Resources.Circuit1
        Me.PB1.Location = New System.Drawing.Point(193, 4)
        Me.PB1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(299, 209)
        Me.PB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB1.TabIndex = 6
        Me.PB1.TabStop = False
        '
        'lbl_H1
        '
        Me.lbl_H1.AutoSize = True
        Me.lbl_H1.Location = New System.Drawing.Point(165, 92)
        Me.lbl_H1.Name = "lbl_H1"
        Me.lbl_H1.Size = New System.Drawing.Size(18, 17)
        Me.lbl_H1.TabIndex = 5
        Me.lbl_H1.Text = "H"
        '
        'lbl_omega1
        '
        Me.lbl_omega1.AutoSize = True
        Me.lbl_omega1.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega1.Location = New System.Drawing.Point(165, 37)
        Me.lbl_omega1.Name = "lbl_omega1"
        Me.lbl_omega1.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega1.TabIndex = 4
        Me.lbl_omega1.Text = "W"
        '
        'lbl_omega2
        '
        Me.lbl_omega2.AutoSize = True
        Me.lbl_omega2.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega2.Location = New System.Drawing.Point(165, 148)
        Me.lbl_omega2.Name = "lbl_omega2"
        Me.lbl_omega2.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega2.TabIndex = 4
        Me.lbl_omega2.Text = "W"
        '
        'TB_R2
        '
        Me.TB_R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_R2.Location = New System.Drawing.Point(43, 146)
        Me.TB_R2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TB_R2.Name = "TB_R2"
        Me.TB_R2.Size = New System.Drawing.Size(117, 22)
        Me.TB_R2.TabIndex = 4
        '
        'TB_L1
        '
        Me.TB_L1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_L1.Location = New System.Drawing.Point(43, 90)
        Me.TB_L1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TB_L1.Name = "TB_L1"
        Me.TB_L1.Size = New System.Drawing.Size(117, 22)
        Me.TB_L1.TabIndex = 3
        '
        'TB_R1
        '
        Me.TB_R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_R1.Location = New System.Drawing.Point(44, 34)
        Me.TB_R1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TB_R1.Name = "TB_R1"
        Me.TB_R1.Size = New System.Drawing.Size(115, 22)
        Me.TB_R1.TabIndex = 2
        '
        'Pnl_Circuit2
        '
        Me.Pnl_Circuit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Circuit2.Controls.Add(Me.PB2)
        Me.Pnl_Circuit2.Controls.Add(Me.lbl_F1)
        Me.Pnl_Circuit2.Controls.Add(Me.lbl_omega4)
        Me.Pnl_Circuit2.Controls.Add(Me.lbl_omega3)
        Me.Pnl_Circuit2.Controls.Add(Me.tb_R4)
        Me.Pnl_Circuit2.Controls.Add(Me.tb_C3)
        Me.Pnl_Circuit2.Controls.Add(Me.tb_R3)
        Me.Pnl_Circuit2.Controls.Add(Me.lbl_R3)
        Me.Pnl_Circuit2.Controls.Add(Me.lbl_C3)
        Me.Pnl_Circuit2.Controls.Add(Me.lbl_R4)
        Me.Pnl_Circuit2.Location = New System.Drawing.Point(621, 71)
        Me.Pnl_Circuit2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Pnl_Circuit2.Name = "Pnl_Circuit2"
        Me.Pnl_Circuit2.Size = New System.Drawing.Size(506, 221)
        Me.Pnl_Circuit2.TabIndex = 3
        '
        'PB2
        '
        Me.PB2.Image = Global.EquivalentCircuitUtility.My.Resources.Resources.Circuit2
        Me.PB2.Location = New System.Drawing.Point(203, 2)
        Me.PB2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(303, 212)
        Me.PB2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB2.TabIndex = 6
        Me.PB2.TabStop = False
        '
        'lbl_F1
        '
        Me.lbl_F1.AutoSize = True
        Me.lbl_F1.Location = New System.Drawing.Point(179, 87)
        Me.lbl_F1.Name = "lbl_F1"
        Me.lbl_F1.Size = New System.Drawing.Size(16, 17)
        Me.lbl_F1.TabIndex = 5
        Me.lbl_F1.Text = "F"
        '
        'lbl_omega4
        '
        Me.lbl_omega4.AutoSize = True
        Me.lbl_omega4.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega4.Location = New System.Drawing.Point(176, 150)
        Me.lbl_omega4.Name = "lbl_omega4"
        Me.lbl_omega4.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega4.TabIndex = 4
        Me.lbl_omega4.Text = "W"
        '
        'lbl_omega3
        '
        Me.lbl_omega3.AutoSize = True
        Me.lbl_omega3.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega3.Location = New System.Drawing.Point(176, 37)
        Me.lbl_omega3.Name = "lbl_omega3"
        Me.lbl_omega3.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega3.TabIndex = 4
        Me.lbl_omega3.Text = "W"
        '
        'tb_R4
        '
        Me.tb_R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_R4.Location = New System.Drawing.Point(47, 146)
        Me.tb_R4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_R4.Name = "tb_R4"
        Me.tb_R4.Size = New System.Drawing.Size(118, 22)
        Me.tb_R4.TabIndex = 8
        '
        'tb_C3
        '
        Me.tb_C3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_C3.Location = New System.Drawing.Point(47, 85)
        Me.tb_C3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_C3.Name = "tb_C3"
        Me.tb_C3.Size = New System.Drawing.Size(118, 22)
        Me.tb_C3.TabIndex = 7
        '
        'tb_R3
        '
        Me.tb_R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_R3.Location = New System.Drawing.Point(47, 34)
        Me.tb_R3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_R3.Name = "tb_R3"
        Me.tb_R3.Size = New System.Drawing.Size(118, 22)
        Me.tb_R3.TabIndex = 6
        '
        'lbl_R3
        '
        Me.lbl_R3.AutoSize = True
        Me.lbl_R3.Location = New System.Drawing.Point(17, 37)
        Me.lbl_R3.Name = "lbl_R3"
        Me.lbl_R3.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R3.TabIndex = 2
        Me.lbl_R3.Text = "R3"
        '
        'lbl_C3
        '
        Me.lbl_C3.AutoSize = True
        Me.lbl_C3.Location = New System.Drawing.Point(16, 87)
        Me.lbl_C3.Name = "lbl_C3"
        Me.lbl_C3.Size = New System.Drawing.Size(25, 17)
        Me.lbl_C3.TabIndex = 2
        Me.lbl_C3.Text = "C3"
        '
        'lbl_R4
        '
        Me.lbl_R4.AutoSize = True
        Me.lbl_R4.Location = New System.Drawing.Point(16, 150)
        Me.lbl_R4.Name = "lbl_R4"
        Me.lbl_R4.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R4.TabIndex = 2
        Me.lbl_R4.Text = "R4"
        '
        'Pnl_Circuit4
        '
        Me.Pnl_Circuit4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Circuit4.Controls.Add(Me.PB4)
        Me.Pnl_Circuit4.Controls.Add(Me.lbl_H2)
        Me.Pnl_Circuit4.Controls.Add(Me.lbl_omega8)
        Me.Pnl_Circuit4.Controls.Add(Me.lbl_omega7)
        Me.Pnl_Circuit4.Controls.Add(Me.tb_R8)
        Me.Pnl_Circuit4.Controls.Add(Me.tb_L8)
        Me.Pnl_Circuit4.Controls.Add(Me.tb_R7)
        Me.Pnl_Circuit4.Controls.Add(Me.lbl_R7)
        Me.Pnl_Circuit4.Controls.Add(Me.lbl_L8)
        Me.Pnl_Circuit4.Controls.Add(Me.lbl_R8)
        Me.Pnl_Circuit4.Location = New System.Drawing.Point(621, 386)
        Me.Pnl_Circuit4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Pnl_Circuit4.Name = "Pnl_Circuit4"
        Me.Pnl_Circuit4.Size = New System.Drawing.Size(506, 221)
        Me.Pnl_Circuit4.TabIndex = 3
        '
        'PB4
        '
        Me.PB4.Image = Global.EquivalentCircuitUtility.My.Resources.Resources.circuit4a
        Me.PB4.Location = New System.Drawing.Point(197, -1)
        Me.PB4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PB4.Name = "PB4"
        Me.PB4.Size = New System.Drawing.Size(303, 217)
        Me.PB4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB4.TabIndex = 6
        Me.PB4.TabStop = False
        '
        'lbl_H2
        '
        Me.lbl_H2.AutoSize = True
        Me.lbl_H2.Location = New System.Drawing.Point(173, 92)
        Me.lbl_H2.Name = "lbl_H2"
        Me.lbl_H2.Size = New System.Drawing.Size(18, 17)
        Me.lbl_H2.TabIndex = 5
        Me.lbl_H2.Text = "H"
        '
        'lbl_omega8
        '
        Me.lbl_omega8.AutoSize = True
        Me.lbl_omega8.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega8.Location = New System.Drawing.Point(173, 150)
        Me.lbl_omega8.Name = "lbl_omega8"
        Me.lbl_omega8.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega8.TabIndex = 4
        Me.lbl_omega8.Text = "W"
        '
        'lbl_omega7
        '
        Me.lbl_omega7.AutoSize = True
        Me.lbl_omega7.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega7.Location = New System.Drawing.Point(173, 34)
        Me.lbl_omega7.Name = "lbl_omega7"
        Me.lbl_omega7.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega7.TabIndex = 4
        Me.lbl_omega7.Text = "W"
        '
        'tb_R8
        '
        Me.tb_R8.Location = New System.Drawing.Point(47, 145)
        Me.tb_R8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_R8.Name = "tb_R8"
        Me.tb_R8.Size = New System.Drawing.Size(119, 22)
        Me.tb_R8.TabIndex = 16
        '
        'tb_L8
        '
        Me.tb_L8.Location = New System.Drawing.Point(47, 89)
        Me.tb_L8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_L8.Name = "tb_L8"
        Me.tb_L8.Size = New System.Drawing.Size(119, 22)
        Me.tb_L8.TabIndex = 15
        '
        'tb_R7
        '
        Me.tb_R7.Location = New System.Drawing.Point(47, 34)
        Me.tb_R7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_R7.Name = "tb_R7"
        Me.tb_R7.Size = New System.Drawing.Size(119, 22)
        Me.tb_R7.TabIndex = 14
        '
        'lbl_R7
        '
        Me.lbl_R7.AutoSize = True
        Me.lbl_R7.Location = New System.Drawing.Point(17, 37)
        Me.lbl_R7.Name = "lbl_R7"
        Me.lbl_R7.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R7.TabIndex = 2
        Me.lbl_R7.Text = "R7"
        '
        'lbl_L8
        '
        Me.lbl_L8.AutoSize = True
        Me.lbl_L8.Location = New System.Drawing.Point(16, 87)
        Me.lbl_L8.Name = "lbl_L8"
        Me.lbl_L8.Size = New System.Drawing.Size(24, 17)
        Me.lbl_L8.TabIndex = 2
        Me.lbl_L8.Text = "L8"
        '
        'lbl_R8
        '
        Me.lbl_R8.AutoSize = True
        Me.lbl_R8.Location = New System.Drawing.Point(16, 150)
        Me.lbl_R8.Name = "lbl_R8"
        Me.lbl_R8.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R8.TabIndex = 2
        Me.lbl_R8.Text = "R8"
        '
        'Pnl_Circuit3
        '
        Me.Pnl_Circuit3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Circuit3.Controls.Add(Me.PB3)
        Me.Pnl_Circuit3.Controls.Add(Me.lbl_F2)
        Me.Pnl_Circuit3.Controls.Add(Me.tb_R6)
        Me.Pnl_Circuit3.Controls.Add(Me.lbl_omega6)
        Me.Pnl_Circuit3.Controls.Add(Me.lbl_omega5)
        Me.Pnl_Circuit3.Controls.Add(Me.tb_C6)
        Me.Pnl_Circuit3.Controls.Add(Me.tb_R5)
        Me.Pnl_Circuit3.Controls.Add(Me.lbl_R5)
        Me.Pnl_Circuit3.Controls.Add(Me.lbl_C6)
        Me.Pnl_Circuit3.Controls.Add(Me.lbl_R6)
        Me.Pnl_Circuit3.Location = New System.Drawing.Point(60, 386)
        Me.Pnl_Circuit3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Pnl_Circuit3.Name = "Pnl_Circuit3"
        Me.Pnl_Circuit3.Size = New System.Drawing.Size(506, 226)
        Me.Pnl_Circuit3.TabIndex = 3
        '
        'PB3
        '
        Me.PB3.Image = Global.EquivalentCircuitUtility.My.Resources.Resources.Circuit3
        Me.PB3.Location = New System.Drawing.Point(193, 14)
        Me.PB3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(299, 202)
        Me.PB3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB3.TabIndex = 6
        Me.PB3.TabStop = False
        '
        'lbl_F2
        '
        Me.lbl_F2.AutoSize = True
        Me.lbl_F2.Location = New System.Drawing.Point(167, 87)
        Me.lbl_F2.Name = "lbl_F2"
        Me.lbl_F2.Size = New System.Drawing.Size(16, 17)
        Me.lbl_F2.TabIndex = 5
        Me.lbl_F2.Text = "F"
        '
        'tb_R6
        '
        Me.tb_R6.Location = New System.Drawing.Point(43, 145)
        Me.tb_R6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_R6.Name = "tb_R6"
        Me.tb_R6.Size = New System.Drawing.Size(117, 22)
        Me.tb_R6.TabIndex = 12
        '
        'lbl_omega6
        '
        Me.lbl_omega6.AutoSize = True
        Me.lbl_omega6.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega6.Location = New System.Drawing.Point(165, 150)
        Me.lbl_omega6.Name = "lbl_omega6"
        Me.lbl_omega6.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega6.TabIndex = 4
        Me.lbl_omega6.Text = "W"
        '
        'lbl_omega5
        '
        Me.lbl_omega5.AutoSize = True
        Me.lbl_omega5.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.lbl_omega5.Location = New System.Drawing.Point(165, 42)
        Me.lbl_omega5.Name = "lbl_omega5"
        Me.lbl_omega5.Size = New System.Drawing.Size(20, 17)
        Me.lbl_omega5.TabIndex = 4
        Me.lbl_omega5.Text = "W"
        '
        'tb_C6
        '
        Me.tb_C6.Location = New System.Drawing.Point(43, 87)
        Me.tb_C6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_C6.Name = "tb_C6"
        Me.tb_C6.Size = New System.Drawing.Size(117, 22)
        Me.tb_C6.TabIndex = 11
        '
        'tb_R5
        '
        Me.tb_R5.Location = New System.Drawing.Point(43, 37)
        Me.tb_R5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tb_R5.Name = "tb_R5"
        Me.tb_R5.Size = New System.Drawing.Size(117, 22)
        Me.tb_R5.TabIndex = 10
        '
        'lbl_R5
        '
        Me.lbl_R5.AutoSize = True
        Me.lbl_R5.Location = New System.Drawing.Point(17, 37)
        Me.lbl_R5.Name = "lbl_R5"
        Me.lbl_R5.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R5.TabIndex = 2
        Me.lbl_R5.Text = "R5"
        '
        'lbl_C6
        '
        Me.lbl_C6.AutoSize = True
        Me.lbl_C6.Location = New System.Drawing.Point(16, 87)
        Me.lbl_C6.Name = "lbl_C6"
        Me.lbl_C6.Size = New System.Drawing.Size(25, 17)
        Me.lbl_C6.TabIndex = 2
        Me.lbl_C6.Text = "C6"
        '
        'lbl_R6
        '
        Me.lbl_R6.AutoSize = True
        Me.lbl_R6.Location = New System.Drawing.Point(16, 150)
        Me.lbl_R6.Name = "lbl_R6"
        Me.lbl_R6.Size = New System.Drawing.Size(26, 17)
        Me.lbl_R6.TabIndex = 2
        Me.lbl_R6.Text = "R6"
        '
        'MS_Main
        '
        Me.MS_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MS_Main.Location = New System.Drawing.Point(0, 0)
        Me.MS_Main.Name = "MS_Main"
        Me.MS_Main.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MS_Main.Size = New System.Drawing.Size(1141, 28)
        Me.MS_Main.TabIndex = 4
        Me.MS_Main.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(102, 24)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ToolStripSeparator1, Me.AboutEquivalentCircuitToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(287, 24)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(284, 6)
        '
        'AboutEquivalentCircuitToolStripMenuItem
        '
        Me.AboutEquivalentCircuitToolStripMenuItem.Name = "AboutEquivalentCircuitToolStripMenuItem"
        Me.AboutEquivalentCircuitToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.AboutEquivalentCircuitToolStripMenuItem.Text = "&About Equivalent Circuits Utility"
        '
        'pnl_icon
        '
        Me.pnl_icon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_icon.Controls.Add(Me.pb_icon)
        Me.pnl_icon.Location = New System.Drawing.Point(0, 44)
        Me.pnl_icon.Name = "pnl_icon"
        Me.pnl_icon.Size = New System.Drawing.Size(41, 193)
        Me.pnl_icon.TabIndex = 18
        '
        'pb_icon
        '
        Me.pb_icon.Image = Global.EquivalentCircuitUtility.My.Resources.Resources.Icon
        Me.pb_icon.InitialImage = Global.EquivalentCircuitUtility.My.Resources.Resources.Icon
        Me.pb_icon.Location = New System.Drawing.Point(10, 24)
        Me.pb_icon.Name = "pb_icon"
        Me.pb_icon.Size = New System.Drawing.Size(21, 131)
        Me.pb_icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_icon.TabIndex = 0
        Me.pb_icon.TabStop = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(1141, 705)
        Me.Controls.Add(Me.pnl_icon)
        Me.Controls.Add(Me.RB_Circuit2)
        Me.Controls.Add(Me.Pnl_Circuit3)
        Me.Controls.Add(Me.Pnl_Circuit4)
        Me.Controls.Add(Me.Pnl_Circuit2)
        Me.Controls.Add(Me.Pnl_Circuit1)
        Me.Controls.Add(Me.RB_Circuit4)
        Me.Controls.Add(Me.RB_Circuit3)
        Me.Controls.Add(Me.RB_Circuit1)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.MS_Main)
        Me.MainMenuStrip = Me.MS_Main
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximumSize = New System.Drawing.Size(1159, 759)
        Me.Name = "Main"
        Me.Text = "Equivalent Circuits Utility"
        Me.Pnl_Circuit1.ResumeLayout(False)
        Me.Pnl_Circuit1.PerformLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Circuit2.ResumeLayout(False)
        Me.Pnl_Circuit2.PerformLayout()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Circuit4.ResumeLayout(False)
        Me.Pnl_Circuit4.PerformLayout()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Circuit3.ResumeLayout(False)
        Me.Pnl_Circuit3.PerformLayout()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MS_Main.ResumeLayout(False)
        Me.MS_Main.PerformLayout()
        Me.pnl_icon.ResumeLayout(False)
        CType(Me.pb_icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents RB_Circuit2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Circuit1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Circuit3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Circuit4 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_R2 As System.Windows.Forms.Label
    Friend WithEvents lbl_R1 As System.Windows.Forms.Label
    Friend WithEvents lbl_L1 As System.Windows.Forms.Label
    Friend WithEvents Pnl_Circuit1 As System.Windows.Forms.Panel
    Friend WithEvents TB_R1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_R2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_L1 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_Circuit2 As System.Windows.Forms.Panel
    Friend WithEvents tb_R4 As System.Windows.Forms.TextBox
    Friend WithEvents tb_C3 As System.Windows.Forms.TextBox
    Friend WithEvents tb_R3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_R3 As System.Windows.Forms.Label
    Friend WithEvents lbl_C3 As System.Windows.Forms.Label
    Friend WithEvents lbl_R4 As System.Windows.Forms.Label
    Friend WithEvents Pnl_Circuit4 As System.Windows.Forms.Panel
    Friend WithEvents tb_R8 As System.Windows.Forms.TextBox
    Friend WithEvents tb_L8 As System.Windows.Forms.TextBox
    Friend WithEvents tb_R7 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_R7 As System.Windows.Forms.Label
    Friend WithEvents lbl_L8 As System.Windows.Forms.Label
    Friend WithEvents lbl_R8 As System.Windows.Forms.Label
    Friend WithEvents Pnl_Circuit3 As System.Windows.Forms.Panel
    Friend WithEvents tb_R6 As System.Windows.Forms.TextBox
    Friend WithEvents tb_C6 As System.Windows.Forms.TextBox
    Friend WithEvents tb_R5 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_R5 As System.Windows.Forms.Label
    Friend WithEvents lbl_C6 As System.Windows.Forms.Label
    Friend WithEvents lbl_R6 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega1 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega2 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega4 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega3 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega8 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega7 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega6 As System.Windows.Forms.Label
    Friend WithEvents lbl_omega5 As System.Windows.Forms.Label
    Friend WithEvents lbl_H1 As System.Windows.Forms.Label
    Friend WithEvents lbl_F1 As System.Windows.Forms.Label
    Friend WithEvents lbl_H2 As System.Windows.Forms.Label
    Friend WithEvents lbl_F2 As System.Windows.Forms.Label
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents MS_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutEquivalentCircuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnl_icon As Panel
    Friend WithEvents pb_icon As PictureBox

End Class
