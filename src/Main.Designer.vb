Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.x0_y9 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.x1_y9 = New System.Windows.Forms.Button()
        Me.x2_y9 = New System.Windows.Forms.Button()
        Me.x3_y9 = New System.Windows.Forms.Button()
        Me.x4_y9 = New System.Windows.Forms.Button()
        Me.x5_y9 = New System.Windows.Forms.Button()
        Me.x6_y9 = New System.Windows.Forms.Button()
        Me.x7_y9 = New System.Windows.Forms.Button()
        Me.x8_y9 = New System.Windows.Forms.Button()
        Me.x9_y9 = New System.Windows.Forms.Button()
        Me.x0_y8 = New System.Windows.Forms.Button()
        Me.x1_y8 = New System.Windows.Forms.Button()
        Me.x2_y8 = New System.Windows.Forms.Button()
        Me.x3_y8 = New System.Windows.Forms.Button()
        Me.x4_y8 = New System.Windows.Forms.Button()
        Me.x5_y8 = New System.Windows.Forms.Button()
        Me.x6_y8 = New System.Windows.Forms.Button()
        Me.x7_y8 = New System.Windows.Forms.Button()
        Me.x8_y8 = New System.Windows.Forms.Button()
        Me.x9_y8 = New System.Windows.Forms.Button()
        Me.x0_y7 = New System.Windows.Forms.Button()
        Me.x1_y7 = New System.Windows.Forms.Button()
        Me.x2_y7 = New System.Windows.Forms.Button()
        Me.x3_y7 = New System.Windows.Forms.Button()
        Me.x4_y7 = New System.Windows.Forms.Button()
        Me.x5_y7 = New System.Windows.Forms.Button()
        Me.x6_y7 = New System.Windows.Forms.Button()
        Me.x7_y7 = New System.Windows.Forms.Button()
        Me.x8_y7 = New System.Windows.Forms.Button()
        Me.x9_y7 = New System.Windows.Forms.Button()
        Me.x0_y6 = New System.Windows.Forms.Button()
        Me.x1_y6 = New System.Windows.Forms.Button()
        Me.x2_y6 = New System.Windows.Forms.Button()
        Me.x3_y6 = New System.Windows.Forms.Button()
        Me.x4_y6 = New System.Windows.Forms.Button()
        Me.x5_y6 = New System.Windows.Forms.Button()
        Me.x6_y6 = New System.Windows.Forms.Button()
        Me.x7_y6 = New System.Windows.Forms.Button()
        Me.x8_y6 = New System.Windows.Forms.Button()
        Me.x9_y6 = New System.Windows.Forms.Button()
        Me.x0_y5 = New System.Windows.Forms.Button()
        Me.x1_y5 = New System.Windows.Forms.Button()
        Me.x2_y5 = New System.Windows.Forms.Button()
        Me.x3_y5 = New System.Windows.Forms.Button()
        Me.x4_y5 = New System.Windows.Forms.Button()
        Me.x5_y5 = New System.Windows.Forms.Button()
        Me.x6_y5 = New System.Windows.Forms.Button()
        Me.x7_y5 = New System.Windows.Forms.Button()
        Me.x8_y5 = New System.Windows.Forms.Button()
        Me.x9_y5 = New System.Windows.Forms.Button()
        Me.x0_y4 = New System.Windows.Forms.Button()
        Me.x1_y4 = New System.Windows.Forms.Button()
        Me.x2_y4 = New System.Windows.Forms.Button()
        Me.x3_y4 = New System.Windows.Forms.Button()
        Me.x4_y4 = New System.Windows.Forms.Button()
        Me.x5_y4 = New System.Windows.Forms.Button()
        Me.x6_y4 = New System.Windows.Forms.Button()
        Me.x7_y4 = New System.Windows.Forms.Button()
        Me.x8_y4 = New System.Windows.Forms.Button()
        Me.x9_y4 = New System.Windows.Forms.Button()
        Me.x0_y3 = New System.Windows.Forms.Button()
        Me.x1_y3 = New System.Windows.Forms.Button()
        Me.x2_y3 = New System.Windows.Forms.Button()
        Me.x3_y3 = New System.Windows.Forms.Button()
        Me.x4_y3 = New System.Windows.Forms.Button()
        Me.x5_y3 = New System.Windows.Forms.Button()
        Me.x6_y3 = New System.Windows.Forms.Button()
        Me.x7_y3 = New System.Windows.Forms.Button()
        Me.x8_y3 = New System.Windows.Forms.Button()
        Me.x9_y3 = New System.Windows.Forms.Button()
        Me.x0_y2 = New System.Windows.Forms.Button()
        Me.x1_y2 = New System.Windows.Forms.Button()
        Me.x2_y2 = New System.Windows.Forms.Button()
        Me.x3_y2 = New System.Windows.Forms.Button()
        Me.x4_y2 = New System.Windows.Forms.Button()
        Me.x5_y2 = New System.Windows.Forms.Button()
        Me.x6_y2 = New System.Windows.Forms.Button()
        Me.x7_y2 = New System.Windows.Forms.Button()
        Me.x8_y2 = New System.Windows.Forms.Button()
        Me.x9_y2 = New System.Windows.Forms.Button()
        Me.x0_y1 = New System.Windows.Forms.Button()
        Me.x1_y1 = New System.Windows.Forms.Button()
        Me.x2_y1 = New System.Windows.Forms.Button()
        Me.x3_y1 = New System.Windows.Forms.Button()
        Me.x4_y1 = New System.Windows.Forms.Button()
        Me.x5_y1 = New System.Windows.Forms.Button()
        Me.x6_y1 = New System.Windows.Forms.Button()
        Me.x7_y1 = New System.Windows.Forms.Button()
        Me.x8_y1 = New System.Windows.Forms.Button()
        Me.x9_y1 = New System.Windows.Forms.Button()
        Me.x0_y0 = New System.Windows.Forms.Button()
        Me.x1_y0 = New System.Windows.Forms.Button()
        Me.x2_y0 = New System.Windows.Forms.Button()
        Me.x3_y0 = New System.Windows.Forms.Button()
        Me.x4_y0 = New System.Windows.Forms.Button()
        Me.x5_y0 = New System.Windows.Forms.Button()
        Me.x6_y0 = New System.Windows.Forms.Button()
        Me.x7_y0 = New System.Windows.Forms.Button()
        Me.x8_y0 = New System.Windows.Forms.Button()
        Me.x9_y0 = New System.Windows.Forms.Button()
        Me.PrintButton101 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Options_GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Beginner_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.expert_CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.DIFFICULTY_Label1 = New System.Windows.Forms.Label()
        Me.category_Label1 = New System.Windows.Forms.Label()
        Me.category_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SCORE_Label1 = New System.Windows.Forms.Label()
        Me.START_Button1 = New System.Windows.Forms.Button()
        Me.words_GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.by_Label1 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Options_GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.words_GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'x0_y9
        '
        Me.x0_y9.BackColor = System.Drawing.Color.White
        Me.x0_y9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x0_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y9.FlatAppearance.BorderSize = 3
        Me.x0_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y9.Location = New System.Drawing.Point(0, 0)
        Me.x0_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y9.Name = "x0_y9"
        Me.x0_y9.Size = New System.Drawing.Size(55, 55)
        Me.x0_y9.TabIndex = 0
        Me.x0_y9.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y9)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y8)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y7)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y6)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y5)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y4)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y3)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y2)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y1)
        Me.FlowLayoutPanel1.Controls.Add(Me.x0_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x1_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x2_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x3_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x4_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x5_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x6_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x7_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x8_y0)
        Me.FlowLayoutPanel1.Controls.Add(Me.x9_y0)
        Me.FlowLayoutPanel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(8, 168)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(551, 552)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'x1_y9
        '
        Me.x1_y9.BackColor = System.Drawing.Color.White
        Me.x1_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y9.FlatAppearance.BorderSize = 3
        Me.x1_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y9.Location = New System.Drawing.Point(55, 0)
        Me.x1_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y9.Name = "x1_y9"
        Me.x1_y9.Size = New System.Drawing.Size(55, 55)
        Me.x1_y9.TabIndex = 1
        Me.x1_y9.UseVisualStyleBackColor = False
        '
        'x2_y9
        '
        Me.x2_y9.BackColor = System.Drawing.Color.White
        Me.x2_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y9.FlatAppearance.BorderSize = 3
        Me.x2_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y9.Location = New System.Drawing.Point(110, 0)
        Me.x2_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y9.Name = "x2_y9"
        Me.x2_y9.Size = New System.Drawing.Size(55, 55)
        Me.x2_y9.TabIndex = 2
        Me.x2_y9.UseVisualStyleBackColor = False
        '
        'x3_y9
        '
        Me.x3_y9.BackColor = System.Drawing.Color.White
        Me.x3_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y9.FlatAppearance.BorderSize = 3
        Me.x3_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y9.Location = New System.Drawing.Point(165, 0)
        Me.x3_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y9.Name = "x3_y9"
        Me.x3_y9.Size = New System.Drawing.Size(55, 55)
        Me.x3_y9.TabIndex = 3
        Me.x3_y9.UseVisualStyleBackColor = False
        '
        'x4_y9
        '
        Me.x4_y9.BackColor = System.Drawing.Color.White
        Me.x4_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y9.FlatAppearance.BorderSize = 3
        Me.x4_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y9.Location = New System.Drawing.Point(220, 0)
        Me.x4_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y9.Name = "x4_y9"
        Me.x4_y9.Size = New System.Drawing.Size(55, 55)
        Me.x4_y9.TabIndex = 4
        Me.x4_y9.UseVisualStyleBackColor = False
        '
        'x5_y9
        '
        Me.x5_y9.BackColor = System.Drawing.Color.White
        Me.x5_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y9.FlatAppearance.BorderSize = 3
        Me.x5_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y9.Location = New System.Drawing.Point(275, 0)
        Me.x5_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y9.Name = "x5_y9"
        Me.x5_y9.Size = New System.Drawing.Size(55, 55)
        Me.x5_y9.TabIndex = 5
        Me.x5_y9.UseVisualStyleBackColor = False
        '
        'x6_y9
        '
        Me.x6_y9.BackColor = System.Drawing.Color.White
        Me.x6_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y9.FlatAppearance.BorderSize = 3
        Me.x6_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y9.Location = New System.Drawing.Point(330, 0)
        Me.x6_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y9.Name = "x6_y9"
        Me.x6_y9.Size = New System.Drawing.Size(55, 55)
        Me.x6_y9.TabIndex = 6
        Me.x6_y9.UseVisualStyleBackColor = False
        '
        'x7_y9
        '
        Me.x7_y9.BackColor = System.Drawing.Color.White
        Me.x7_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y9.FlatAppearance.BorderSize = 3
        Me.x7_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y9.Location = New System.Drawing.Point(385, 0)
        Me.x7_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y9.Name = "x7_y9"
        Me.x7_y9.Size = New System.Drawing.Size(55, 55)
        Me.x7_y9.TabIndex = 7
        Me.x7_y9.UseVisualStyleBackColor = False
        '
        'x8_y9
        '
        Me.x8_y9.BackColor = System.Drawing.Color.White
        Me.x8_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y9.FlatAppearance.BorderSize = 3
        Me.x8_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y9.Location = New System.Drawing.Point(440, 0)
        Me.x8_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y9.Name = "x8_y9"
        Me.x8_y9.Size = New System.Drawing.Size(55, 55)
        Me.x8_y9.TabIndex = 8
        Me.x8_y9.UseVisualStyleBackColor = False
        '
        'x9_y9
        '
        Me.x9_y9.BackColor = System.Drawing.Color.White
        Me.x9_y9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y9.FlatAppearance.BorderSize = 3
        Me.x9_y9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y9.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y9.Location = New System.Drawing.Point(495, 0)
        Me.x9_y9.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y9.Name = "x9_y9"
        Me.x9_y9.Size = New System.Drawing.Size(55, 55)
        Me.x9_y9.TabIndex = 9
        Me.x9_y9.UseVisualStyleBackColor = False
        '
        'x0_y8
        '
        Me.x0_y8.BackColor = System.Drawing.Color.White
        Me.x0_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y8.FlatAppearance.BorderSize = 3
        Me.x0_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y8.Location = New System.Drawing.Point(0, 55)
        Me.x0_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y8.Name = "x0_y8"
        Me.x0_y8.Size = New System.Drawing.Size(55, 55)
        Me.x0_y8.TabIndex = 10
        Me.x0_y8.UseVisualStyleBackColor = False
        '
        'x1_y8
        '
        Me.x1_y8.BackColor = System.Drawing.Color.White
        Me.x1_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y8.FlatAppearance.BorderSize = 3
        Me.x1_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y8.Location = New System.Drawing.Point(55, 55)
        Me.x1_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y8.Name = "x1_y8"
        Me.x1_y8.Size = New System.Drawing.Size(55, 55)
        Me.x1_y8.TabIndex = 11
        Me.x1_y8.UseVisualStyleBackColor = False
        '
        'x2_y8
        '
        Me.x2_y8.BackColor = System.Drawing.Color.White
        Me.x2_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y8.FlatAppearance.BorderSize = 3
        Me.x2_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y8.Location = New System.Drawing.Point(110, 55)
        Me.x2_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y8.Name = "x2_y8"
        Me.x2_y8.Size = New System.Drawing.Size(55, 55)
        Me.x2_y8.TabIndex = 12
        Me.x2_y8.UseVisualStyleBackColor = False
        '
        'x3_y8
        '
        Me.x3_y8.BackColor = System.Drawing.Color.White
        Me.x3_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y8.FlatAppearance.BorderSize = 3
        Me.x3_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y8.Location = New System.Drawing.Point(165, 55)
        Me.x3_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y8.Name = "x3_y8"
        Me.x3_y8.Size = New System.Drawing.Size(55, 55)
        Me.x3_y8.TabIndex = 13
        Me.x3_y8.UseVisualStyleBackColor = False
        '
        'x4_y8
        '
        Me.x4_y8.BackColor = System.Drawing.Color.White
        Me.x4_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y8.FlatAppearance.BorderSize = 3
        Me.x4_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y8.Location = New System.Drawing.Point(220, 55)
        Me.x4_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y8.Name = "x4_y8"
        Me.x4_y8.Size = New System.Drawing.Size(55, 55)
        Me.x4_y8.TabIndex = 14
        Me.x4_y8.UseVisualStyleBackColor = False
        '
        'x5_y8
        '
        Me.x5_y8.BackColor = System.Drawing.Color.White
        Me.x5_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y8.FlatAppearance.BorderSize = 3
        Me.x5_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y8.Location = New System.Drawing.Point(275, 55)
        Me.x5_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y8.Name = "x5_y8"
        Me.x5_y8.Size = New System.Drawing.Size(55, 55)
        Me.x5_y8.TabIndex = 15
        Me.x5_y8.UseVisualStyleBackColor = False
        '
        'x6_y8
        '
        Me.x6_y8.BackColor = System.Drawing.Color.White
        Me.x6_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y8.FlatAppearance.BorderSize = 3
        Me.x6_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y8.Location = New System.Drawing.Point(330, 55)
        Me.x6_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y8.Name = "x6_y8"
        Me.x6_y8.Size = New System.Drawing.Size(55, 55)
        Me.x6_y8.TabIndex = 16
        Me.x6_y8.UseVisualStyleBackColor = False
        '
        'x7_y8
        '
        Me.x7_y8.BackColor = System.Drawing.Color.White
        Me.x7_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y8.FlatAppearance.BorderSize = 3
        Me.x7_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y8.Location = New System.Drawing.Point(385, 55)
        Me.x7_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y8.Name = "x7_y8"
        Me.x7_y8.Size = New System.Drawing.Size(55, 55)
        Me.x7_y8.TabIndex = 17
        Me.x7_y8.UseVisualStyleBackColor = False
        '
        'x8_y8
        '
        Me.x8_y8.BackColor = System.Drawing.Color.White
        Me.x8_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y8.FlatAppearance.BorderSize = 3
        Me.x8_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y8.Location = New System.Drawing.Point(440, 55)
        Me.x8_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y8.Name = "x8_y8"
        Me.x8_y8.Size = New System.Drawing.Size(55, 55)
        Me.x8_y8.TabIndex = 18
        Me.x8_y8.UseVisualStyleBackColor = False
        '
        'x9_y8
        '
        Me.x9_y8.BackColor = System.Drawing.Color.White
        Me.x9_y8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y8.FlatAppearance.BorderSize = 3
        Me.x9_y8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y8.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y8.Location = New System.Drawing.Point(495, 55)
        Me.x9_y8.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y8.Name = "x9_y8"
        Me.x9_y8.Size = New System.Drawing.Size(55, 55)
        Me.x9_y8.TabIndex = 19
        Me.x9_y8.UseVisualStyleBackColor = False
        '
        'x0_y7
        '
        Me.x0_y7.BackColor = System.Drawing.Color.White
        Me.x0_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y7.FlatAppearance.BorderSize = 3
        Me.x0_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y7.Location = New System.Drawing.Point(0, 110)
        Me.x0_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y7.Name = "x0_y7"
        Me.x0_y7.Size = New System.Drawing.Size(55, 55)
        Me.x0_y7.TabIndex = 20
        Me.x0_y7.UseVisualStyleBackColor = False
        '
        'x1_y7
        '
        Me.x1_y7.BackColor = System.Drawing.Color.White
        Me.x1_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y7.FlatAppearance.BorderSize = 3
        Me.x1_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y7.Location = New System.Drawing.Point(55, 110)
        Me.x1_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y7.Name = "x1_y7"
        Me.x1_y7.Size = New System.Drawing.Size(55, 55)
        Me.x1_y7.TabIndex = 21
        Me.x1_y7.UseVisualStyleBackColor = False
        '
        'x2_y7
        '
        Me.x2_y7.BackColor = System.Drawing.Color.White
        Me.x2_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y7.FlatAppearance.BorderSize = 3
        Me.x2_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y7.Location = New System.Drawing.Point(110, 110)
        Me.x2_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y7.Name = "x2_y7"
        Me.x2_y7.Size = New System.Drawing.Size(55, 55)
        Me.x2_y7.TabIndex = 22
        Me.x2_y7.UseVisualStyleBackColor = False
        '
        'x3_y7
        '
        Me.x3_y7.BackColor = System.Drawing.Color.White
        Me.x3_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y7.FlatAppearance.BorderSize = 3
        Me.x3_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y7.Location = New System.Drawing.Point(165, 110)
        Me.x3_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y7.Name = "x3_y7"
        Me.x3_y7.Size = New System.Drawing.Size(55, 55)
        Me.x3_y7.TabIndex = 23
        Me.x3_y7.UseVisualStyleBackColor = False
        '
        'x4_y7
        '
        Me.x4_y7.BackColor = System.Drawing.Color.White
        Me.x4_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y7.FlatAppearance.BorderSize = 3
        Me.x4_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y7.Location = New System.Drawing.Point(220, 110)
        Me.x4_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y7.Name = "x4_y7"
        Me.x4_y7.Size = New System.Drawing.Size(55, 55)
        Me.x4_y7.TabIndex = 24
        Me.x4_y7.UseVisualStyleBackColor = False
        '
        'x5_y7
        '
        Me.x5_y7.BackColor = System.Drawing.Color.White
        Me.x5_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y7.FlatAppearance.BorderSize = 3
        Me.x5_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y7.Location = New System.Drawing.Point(275, 110)
        Me.x5_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y7.Name = "x5_y7"
        Me.x5_y7.Size = New System.Drawing.Size(55, 55)
        Me.x5_y7.TabIndex = 25
        Me.x5_y7.UseVisualStyleBackColor = False
        '
        'x6_y7
        '
        Me.x6_y7.BackColor = System.Drawing.Color.White
        Me.x6_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y7.FlatAppearance.BorderSize = 3
        Me.x6_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y7.Location = New System.Drawing.Point(330, 110)
        Me.x6_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y7.Name = "x6_y7"
        Me.x6_y7.Size = New System.Drawing.Size(55, 55)
        Me.x6_y7.TabIndex = 26
        Me.x6_y7.UseVisualStyleBackColor = False
        '
        'x7_y7
        '
        Me.x7_y7.BackColor = System.Drawing.Color.White
        Me.x7_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y7.FlatAppearance.BorderSize = 3
        Me.x7_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y7.Location = New System.Drawing.Point(385, 110)
        Me.x7_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y7.Name = "x7_y7"
        Me.x7_y7.Size = New System.Drawing.Size(55, 55)
        Me.x7_y7.TabIndex = 27
        Me.x7_y7.UseVisualStyleBackColor = False
        '
        'x8_y7
        '
        Me.x8_y7.BackColor = System.Drawing.Color.White
        Me.x8_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y7.FlatAppearance.BorderSize = 3
        Me.x8_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y7.Location = New System.Drawing.Point(440, 110)
        Me.x8_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y7.Name = "x8_y7"
        Me.x8_y7.Size = New System.Drawing.Size(55, 55)
        Me.x8_y7.TabIndex = 28
        Me.x8_y7.UseVisualStyleBackColor = False
        '
        'x9_y7
        '
        Me.x9_y7.BackColor = System.Drawing.Color.White
        Me.x9_y7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y7.FlatAppearance.BorderSize = 3
        Me.x9_y7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y7.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y7.Location = New System.Drawing.Point(495, 110)
        Me.x9_y7.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y7.Name = "x9_y7"
        Me.x9_y7.Size = New System.Drawing.Size(55, 55)
        Me.x9_y7.TabIndex = 29
        Me.x9_y7.UseVisualStyleBackColor = False
        '
        'x0_y6
        '
        Me.x0_y6.BackColor = System.Drawing.Color.White
        Me.x0_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y6.FlatAppearance.BorderSize = 3
        Me.x0_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y6.Location = New System.Drawing.Point(0, 165)
        Me.x0_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y6.Name = "x0_y6"
        Me.x0_y6.Size = New System.Drawing.Size(55, 55)
        Me.x0_y6.TabIndex = 30
        Me.x0_y6.UseVisualStyleBackColor = False
        '
        'x1_y6
        '
        Me.x1_y6.BackColor = System.Drawing.Color.White
        Me.x1_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y6.FlatAppearance.BorderSize = 3
        Me.x1_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y6.Location = New System.Drawing.Point(55, 165)
        Me.x1_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y6.Name = "x1_y6"
        Me.x1_y6.Size = New System.Drawing.Size(55, 55)
        Me.x1_y6.TabIndex = 31
        Me.x1_y6.UseVisualStyleBackColor = False
        '
        'x2_y6
        '
        Me.x2_y6.BackColor = System.Drawing.Color.White
        Me.x2_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y6.FlatAppearance.BorderSize = 3
        Me.x2_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y6.Location = New System.Drawing.Point(110, 165)
        Me.x2_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y6.Name = "x2_y6"
        Me.x2_y6.Size = New System.Drawing.Size(55, 55)
        Me.x2_y6.TabIndex = 32
        Me.x2_y6.UseVisualStyleBackColor = False
        '
        'x3_y6
        '
        Me.x3_y6.BackColor = System.Drawing.Color.White
        Me.x3_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y6.FlatAppearance.BorderSize = 3
        Me.x3_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y6.Location = New System.Drawing.Point(165, 165)
        Me.x3_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y6.Name = "x3_y6"
        Me.x3_y6.Size = New System.Drawing.Size(55, 55)
        Me.x3_y6.TabIndex = 33
        Me.x3_y6.UseVisualStyleBackColor = False
        '
        'x4_y6
        '
        Me.x4_y6.BackColor = System.Drawing.Color.White
        Me.x4_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y6.FlatAppearance.BorderSize = 3
        Me.x4_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y6.Location = New System.Drawing.Point(220, 165)
        Me.x4_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y6.Name = "x4_y6"
        Me.x4_y6.Size = New System.Drawing.Size(55, 55)
        Me.x4_y6.TabIndex = 34
        Me.x4_y6.UseVisualStyleBackColor = False
        '
        'x5_y6
        '
        Me.x5_y6.BackColor = System.Drawing.Color.White
        Me.x5_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y6.FlatAppearance.BorderSize = 3
        Me.x5_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y6.Location = New System.Drawing.Point(275, 165)
        Me.x5_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y6.Name = "x5_y6"
        Me.x5_y6.Size = New System.Drawing.Size(55, 55)
        Me.x5_y6.TabIndex = 35
        Me.x5_y6.UseVisualStyleBackColor = False
        '
        'x6_y6
        '
        Me.x6_y6.BackColor = System.Drawing.Color.White
        Me.x6_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y6.FlatAppearance.BorderSize = 3
        Me.x6_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y6.Location = New System.Drawing.Point(330, 165)
        Me.x6_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y6.Name = "x6_y6"
        Me.x6_y6.Size = New System.Drawing.Size(55, 55)
        Me.x6_y6.TabIndex = 36
        Me.x6_y6.UseVisualStyleBackColor = False
        '
        'x7_y6
        '
        Me.x7_y6.BackColor = System.Drawing.Color.White
        Me.x7_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y6.FlatAppearance.BorderSize = 3
        Me.x7_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y6.Location = New System.Drawing.Point(385, 165)
        Me.x7_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y6.Name = "x7_y6"
        Me.x7_y6.Size = New System.Drawing.Size(55, 55)
        Me.x7_y6.TabIndex = 37
        Me.x7_y6.UseVisualStyleBackColor = False
        '
        'x8_y6
        '
        Me.x8_y6.BackColor = System.Drawing.Color.White
        Me.x8_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y6.FlatAppearance.BorderSize = 3
        Me.x8_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y6.Location = New System.Drawing.Point(440, 165)
        Me.x8_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y6.Name = "x8_y6"
        Me.x8_y6.Size = New System.Drawing.Size(55, 55)
        Me.x8_y6.TabIndex = 38
        Me.x8_y6.UseVisualStyleBackColor = False
        '
        'x9_y6
        '
        Me.x9_y6.BackColor = System.Drawing.Color.White
        Me.x9_y6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y6.FlatAppearance.BorderSize = 3
        Me.x9_y6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y6.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y6.Location = New System.Drawing.Point(495, 165)
        Me.x9_y6.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y6.Name = "x9_y6"
        Me.x9_y6.Size = New System.Drawing.Size(55, 55)
        Me.x9_y6.TabIndex = 39
        Me.x9_y6.UseVisualStyleBackColor = False
        '
        'x0_y5
        '
        Me.x0_y5.BackColor = System.Drawing.Color.White
        Me.x0_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y5.FlatAppearance.BorderSize = 3
        Me.x0_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y5.Location = New System.Drawing.Point(0, 220)
        Me.x0_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y5.Name = "x0_y5"
        Me.x0_y5.Size = New System.Drawing.Size(55, 55)
        Me.x0_y5.TabIndex = 40
        Me.x0_y5.UseVisualStyleBackColor = False
        '
        'x1_y5
        '
        Me.x1_y5.BackColor = System.Drawing.Color.White
        Me.x1_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y5.FlatAppearance.BorderSize = 3
        Me.x1_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y5.Location = New System.Drawing.Point(55, 220)
        Me.x1_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y5.Name = "x1_y5"
        Me.x1_y5.Size = New System.Drawing.Size(55, 55)
        Me.x1_y5.TabIndex = 41
        Me.x1_y5.UseVisualStyleBackColor = False
        '
        'x2_y5
        '
        Me.x2_y5.BackColor = System.Drawing.Color.White
        Me.x2_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y5.FlatAppearance.BorderSize = 3
        Me.x2_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y5.Location = New System.Drawing.Point(110, 220)
        Me.x2_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y5.Name = "x2_y5"
        Me.x2_y5.Size = New System.Drawing.Size(55, 55)
        Me.x2_y5.TabIndex = 42
        Me.x2_y5.UseVisualStyleBackColor = False
        '
        'x3_y5
        '
        Me.x3_y5.BackColor = System.Drawing.Color.White
        Me.x3_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y5.FlatAppearance.BorderSize = 3
        Me.x3_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y5.Location = New System.Drawing.Point(165, 220)
        Me.x3_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y5.Name = "x3_y5"
        Me.x3_y5.Size = New System.Drawing.Size(55, 55)
        Me.x3_y5.TabIndex = 43
        Me.x3_y5.UseVisualStyleBackColor = False
        '
        'x4_y5
        '
        Me.x4_y5.BackColor = System.Drawing.Color.White
        Me.x4_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y5.FlatAppearance.BorderSize = 3
        Me.x4_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y5.Location = New System.Drawing.Point(220, 220)
        Me.x4_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y5.Name = "x4_y5"
        Me.x4_y5.Size = New System.Drawing.Size(55, 55)
        Me.x4_y5.TabIndex = 44
        Me.x4_y5.UseVisualStyleBackColor = False
        '
        'x5_y5
        '
        Me.x5_y5.BackColor = System.Drawing.Color.White
        Me.x5_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y5.FlatAppearance.BorderSize = 3
        Me.x5_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y5.Location = New System.Drawing.Point(275, 220)
        Me.x5_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y5.Name = "x5_y5"
        Me.x5_y5.Size = New System.Drawing.Size(55, 55)
        Me.x5_y5.TabIndex = 45
        Me.x5_y5.UseVisualStyleBackColor = False
        '
        'x6_y5
        '
        Me.x6_y5.BackColor = System.Drawing.Color.White
        Me.x6_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y5.FlatAppearance.BorderSize = 3
        Me.x6_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y5.Location = New System.Drawing.Point(330, 220)
        Me.x6_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y5.Name = "x6_y5"
        Me.x6_y5.Size = New System.Drawing.Size(55, 55)
        Me.x6_y5.TabIndex = 46
        Me.x6_y5.UseVisualStyleBackColor = False
        '
        'x7_y5
        '
        Me.x7_y5.BackColor = System.Drawing.Color.White
        Me.x7_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y5.FlatAppearance.BorderSize = 3
        Me.x7_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y5.Location = New System.Drawing.Point(385, 220)
        Me.x7_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y5.Name = "x7_y5"
        Me.x7_y5.Size = New System.Drawing.Size(55, 55)
        Me.x7_y5.TabIndex = 47
        Me.x7_y5.UseVisualStyleBackColor = False
        '
        'x8_y5
        '
        Me.x8_y5.BackColor = System.Drawing.Color.White
        Me.x8_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y5.FlatAppearance.BorderSize = 3
        Me.x8_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y5.Location = New System.Drawing.Point(440, 220)
        Me.x8_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y5.Name = "x8_y5"
        Me.x8_y5.Size = New System.Drawing.Size(55, 55)
        Me.x8_y5.TabIndex = 48
        Me.x8_y5.UseVisualStyleBackColor = False
        '
        'x9_y5
        '
        Me.x9_y5.BackColor = System.Drawing.Color.White
        Me.x9_y5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y5.FlatAppearance.BorderSize = 3
        Me.x9_y5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y5.Location = New System.Drawing.Point(495, 220)
        Me.x9_y5.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y5.Name = "x9_y5"
        Me.x9_y5.Size = New System.Drawing.Size(55, 55)
        Me.x9_y5.TabIndex = 49
        Me.x9_y5.UseVisualStyleBackColor = False
        '
        'x0_y4
        '
        Me.x0_y4.BackColor = System.Drawing.Color.White
        Me.x0_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y4.FlatAppearance.BorderSize = 3
        Me.x0_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y4.Location = New System.Drawing.Point(0, 275)
        Me.x0_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y4.Name = "x0_y4"
        Me.x0_y4.Size = New System.Drawing.Size(55, 55)
        Me.x0_y4.TabIndex = 50
        Me.x0_y4.UseVisualStyleBackColor = False
        '
        'x1_y4
        '
        Me.x1_y4.BackColor = System.Drawing.Color.White
        Me.x1_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y4.FlatAppearance.BorderSize = 3
        Me.x1_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y4.Location = New System.Drawing.Point(55, 275)
        Me.x1_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y4.Name = "x1_y4"
        Me.x1_y4.Size = New System.Drawing.Size(55, 55)
        Me.x1_y4.TabIndex = 51
        Me.x1_y4.UseVisualStyleBackColor = False
        '
        'x2_y4
        '
        Me.x2_y4.BackColor = System.Drawing.Color.White
        Me.x2_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y4.FlatAppearance.BorderSize = 3
        Me.x2_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y4.Location = New System.Drawing.Point(110, 275)
        Me.x2_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y4.Name = "x2_y4"
        Me.x2_y4.Size = New System.Drawing.Size(55, 55)
        Me.x2_y4.TabIndex = 52
        Me.x2_y4.UseVisualStyleBackColor = False
        '
        'x3_y4
        '
        Me.x3_y4.BackColor = System.Drawing.Color.White
        Me.x3_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y4.FlatAppearance.BorderSize = 3
        Me.x3_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y4.Location = New System.Drawing.Point(165, 275)
        Me.x3_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y4.Name = "x3_y4"
        Me.x3_y4.Size = New System.Drawing.Size(55, 55)
        Me.x3_y4.TabIndex = 53
        Me.x3_y4.UseVisualStyleBackColor = False
        '
        'x4_y4
        '
        Me.x4_y4.BackColor = System.Drawing.Color.White
        Me.x4_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y4.FlatAppearance.BorderSize = 3
        Me.x4_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y4.Location = New System.Drawing.Point(220, 275)
        Me.x4_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y4.Name = "x4_y4"
        Me.x4_y4.Size = New System.Drawing.Size(55, 55)
        Me.x4_y4.TabIndex = 54
        Me.x4_y4.UseVisualStyleBackColor = False
        '
        'x5_y4
        '
        Me.x5_y4.BackColor = System.Drawing.Color.White
        Me.x5_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y4.FlatAppearance.BorderSize = 3
        Me.x5_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y4.Location = New System.Drawing.Point(275, 275)
        Me.x5_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y4.Name = "x5_y4"
        Me.x5_y4.Size = New System.Drawing.Size(55, 55)
        Me.x5_y4.TabIndex = 55
        Me.x5_y4.UseVisualStyleBackColor = False
        '
        'x6_y4
        '
        Me.x6_y4.BackColor = System.Drawing.Color.White
        Me.x6_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y4.FlatAppearance.BorderSize = 3
        Me.x6_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y4.Location = New System.Drawing.Point(330, 275)
        Me.x6_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y4.Name = "x6_y4"
        Me.x6_y4.Size = New System.Drawing.Size(55, 55)
        Me.x6_y4.TabIndex = 56
        Me.x6_y4.UseVisualStyleBackColor = False
        '
        'x7_y4
        '
        Me.x7_y4.BackColor = System.Drawing.Color.White
        Me.x7_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y4.FlatAppearance.BorderSize = 3
        Me.x7_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y4.Location = New System.Drawing.Point(385, 275)
        Me.x7_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y4.Name = "x7_y4"
        Me.x7_y4.Size = New System.Drawing.Size(55, 55)
        Me.x7_y4.TabIndex = 57
        Me.x7_y4.UseVisualStyleBackColor = False
        '
        'x8_y4
        '
        Me.x8_y4.BackColor = System.Drawing.Color.White
        Me.x8_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y4.FlatAppearance.BorderSize = 3
        Me.x8_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y4.Location = New System.Drawing.Point(440, 275)
        Me.x8_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y4.Name = "x8_y4"
        Me.x8_y4.Size = New System.Drawing.Size(55, 55)
        Me.x8_y4.TabIndex = 58
        Me.x8_y4.UseVisualStyleBackColor = False
        '
        'x9_y4
        '
        Me.x9_y4.BackColor = System.Drawing.Color.White
        Me.x9_y4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y4.FlatAppearance.BorderSize = 3
        Me.x9_y4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y4.Location = New System.Drawing.Point(495, 275)
        Me.x9_y4.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y4.Name = "x9_y4"
        Me.x9_y4.Size = New System.Drawing.Size(55, 55)
        Me.x9_y4.TabIndex = 59
        Me.x9_y4.UseVisualStyleBackColor = False
        '
        'x0_y3
        '
        Me.x0_y3.BackColor = System.Drawing.Color.White
        Me.x0_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y3.FlatAppearance.BorderSize = 3
        Me.x0_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y3.Location = New System.Drawing.Point(0, 330)
        Me.x0_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y3.Name = "x0_y3"
        Me.x0_y3.Size = New System.Drawing.Size(55, 55)
        Me.x0_y3.TabIndex = 60
        Me.x0_y3.UseVisualStyleBackColor = False
        '
        'x1_y3
        '
        Me.x1_y3.BackColor = System.Drawing.Color.White
        Me.x1_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y3.FlatAppearance.BorderSize = 3
        Me.x1_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y3.Location = New System.Drawing.Point(55, 330)
        Me.x1_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y3.Name = "x1_y3"
        Me.x1_y3.Size = New System.Drawing.Size(55, 55)
        Me.x1_y3.TabIndex = 61
        Me.x1_y3.UseVisualStyleBackColor = False
        '
        'x2_y3
        '
        Me.x2_y3.BackColor = System.Drawing.Color.White
        Me.x2_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y3.FlatAppearance.BorderSize = 3
        Me.x2_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y3.Location = New System.Drawing.Point(110, 330)
        Me.x2_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y3.Name = "x2_y3"
        Me.x2_y3.Size = New System.Drawing.Size(55, 55)
        Me.x2_y3.TabIndex = 62
        Me.x2_y3.UseVisualStyleBackColor = False
        '
        'x3_y3
        '
        Me.x3_y3.BackColor = System.Drawing.Color.White
        Me.x3_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y3.FlatAppearance.BorderSize = 3
        Me.x3_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y3.Location = New System.Drawing.Point(165, 330)
        Me.x3_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y3.Name = "x3_y3"
        Me.x3_y3.Size = New System.Drawing.Size(55, 55)
        Me.x3_y3.TabIndex = 63
        Me.x3_y3.UseVisualStyleBackColor = False
        '
        'x4_y3
        '
        Me.x4_y3.BackColor = System.Drawing.Color.White
        Me.x4_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y3.FlatAppearance.BorderSize = 3
        Me.x4_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y3.Location = New System.Drawing.Point(220, 330)
        Me.x4_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y3.Name = "x4_y3"
        Me.x4_y3.Size = New System.Drawing.Size(55, 55)
        Me.x4_y3.TabIndex = 64
        Me.x4_y3.UseVisualStyleBackColor = False
        '
        'x5_y3
        '
        Me.x5_y3.BackColor = System.Drawing.Color.White
        Me.x5_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y3.FlatAppearance.BorderSize = 3
        Me.x5_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y3.Location = New System.Drawing.Point(275, 330)
        Me.x5_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y3.Name = "x5_y3"
        Me.x5_y3.Size = New System.Drawing.Size(55, 55)
        Me.x5_y3.TabIndex = 65
        Me.x5_y3.UseVisualStyleBackColor = False
        '
        'x6_y3
        '
        Me.x6_y3.BackColor = System.Drawing.Color.White
        Me.x6_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y3.FlatAppearance.BorderSize = 3
        Me.x6_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y3.Location = New System.Drawing.Point(330, 330)
        Me.x6_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y3.Name = "x6_y3"
        Me.x6_y3.Size = New System.Drawing.Size(55, 55)
        Me.x6_y3.TabIndex = 66
        Me.x6_y3.UseVisualStyleBackColor = False
        '
        'x7_y3
        '
        Me.x7_y3.BackColor = System.Drawing.Color.White
        Me.x7_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y3.FlatAppearance.BorderSize = 3
        Me.x7_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y3.Location = New System.Drawing.Point(385, 330)
        Me.x7_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y3.Name = "x7_y3"
        Me.x7_y3.Size = New System.Drawing.Size(55, 55)
        Me.x7_y3.TabIndex = 67
        Me.x7_y3.UseVisualStyleBackColor = False
        '
        'x8_y3
        '
        Me.x8_y3.BackColor = System.Drawing.Color.White
        Me.x8_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y3.FlatAppearance.BorderSize = 3
        Me.x8_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y3.Location = New System.Drawing.Point(440, 330)
        Me.x8_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y3.Name = "x8_y3"
        Me.x8_y3.Size = New System.Drawing.Size(55, 55)
        Me.x8_y3.TabIndex = 68
        Me.x8_y3.UseVisualStyleBackColor = False
        '
        'x9_y3
        '
        Me.x9_y3.BackColor = System.Drawing.Color.White
        Me.x9_y3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y3.FlatAppearance.BorderSize = 3
        Me.x9_y3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y3.Location = New System.Drawing.Point(495, 330)
        Me.x9_y3.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y3.Name = "x9_y3"
        Me.x9_y3.Size = New System.Drawing.Size(55, 55)
        Me.x9_y3.TabIndex = 69
        Me.x9_y3.UseVisualStyleBackColor = False
        '
        'x0_y2
        '
        Me.x0_y2.BackColor = System.Drawing.Color.White
        Me.x0_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y2.FlatAppearance.BorderSize = 3
        Me.x0_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y2.Location = New System.Drawing.Point(0, 385)
        Me.x0_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y2.Name = "x0_y2"
        Me.x0_y2.Size = New System.Drawing.Size(55, 55)
        Me.x0_y2.TabIndex = 70
        Me.x0_y2.UseVisualStyleBackColor = False
        '
        'x1_y2
        '
        Me.x1_y2.BackColor = System.Drawing.Color.White
        Me.x1_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y2.FlatAppearance.BorderSize = 3
        Me.x1_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y2.Location = New System.Drawing.Point(55, 385)
        Me.x1_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y2.Name = "x1_y2"
        Me.x1_y2.Size = New System.Drawing.Size(55, 55)
        Me.x1_y2.TabIndex = 71
        Me.x1_y2.UseVisualStyleBackColor = False
        '
        'x2_y2
        '
        Me.x2_y2.BackColor = System.Drawing.Color.White
        Me.x2_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y2.FlatAppearance.BorderSize = 3
        Me.x2_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y2.Location = New System.Drawing.Point(110, 385)
        Me.x2_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y2.Name = "x2_y2"
        Me.x2_y2.Size = New System.Drawing.Size(55, 55)
        Me.x2_y2.TabIndex = 72
        Me.x2_y2.UseVisualStyleBackColor = False
        '
        'x3_y2
        '
        Me.x3_y2.BackColor = System.Drawing.Color.White
        Me.x3_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y2.FlatAppearance.BorderSize = 3
        Me.x3_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y2.Location = New System.Drawing.Point(165, 385)
        Me.x3_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y2.Name = "x3_y2"
        Me.x3_y2.Size = New System.Drawing.Size(55, 55)
        Me.x3_y2.TabIndex = 73
        Me.x3_y2.UseVisualStyleBackColor = False
        '
        'x4_y2
        '
        Me.x4_y2.BackColor = System.Drawing.Color.White
        Me.x4_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y2.FlatAppearance.BorderSize = 3
        Me.x4_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y2.Location = New System.Drawing.Point(220, 385)
        Me.x4_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y2.Name = "x4_y2"
        Me.x4_y2.Size = New System.Drawing.Size(55, 55)
        Me.x4_y2.TabIndex = 74
        Me.x4_y2.UseVisualStyleBackColor = False
        '
        'x5_y2
        '
        Me.x5_y2.BackColor = System.Drawing.Color.White
        Me.x5_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y2.FlatAppearance.BorderSize = 3
        Me.x5_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y2.Location = New System.Drawing.Point(275, 385)
        Me.x5_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y2.Name = "x5_y2"
        Me.x5_y2.Size = New System.Drawing.Size(55, 55)
        Me.x5_y2.TabIndex = 75
        Me.x5_y2.UseVisualStyleBackColor = False
        '
        'x6_y2
        '
        Me.x6_y2.BackColor = System.Drawing.Color.White
        Me.x6_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y2.FlatAppearance.BorderSize = 3
        Me.x6_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y2.Location = New System.Drawing.Point(330, 385)
        Me.x6_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y2.Name = "x6_y2"
        Me.x6_y2.Size = New System.Drawing.Size(55, 55)
        Me.x6_y2.TabIndex = 76
        Me.x6_y2.UseVisualStyleBackColor = False
        '
        'x7_y2
        '
        Me.x7_y2.BackColor = System.Drawing.Color.White
        Me.x7_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y2.FlatAppearance.BorderSize = 3
        Me.x7_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y2.Location = New System.Drawing.Point(385, 385)
        Me.x7_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y2.Name = "x7_y2"
        Me.x7_y2.Size = New System.Drawing.Size(55, 55)
        Me.x7_y2.TabIndex = 77
        Me.x7_y2.UseVisualStyleBackColor = False
        '
        'x8_y2
        '
        Me.x8_y2.BackColor = System.Drawing.Color.White
        Me.x8_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y2.FlatAppearance.BorderSize = 3
        Me.x8_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y2.Location = New System.Drawing.Point(440, 385)
        Me.x8_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y2.Name = "x8_y2"
        Me.x8_y2.Size = New System.Drawing.Size(55, 55)
        Me.x8_y2.TabIndex = 78
        Me.x8_y2.UseVisualStyleBackColor = False
        '
        'x9_y2
        '
        Me.x9_y2.BackColor = System.Drawing.Color.White
        Me.x9_y2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y2.FlatAppearance.BorderSize = 3
        Me.x9_y2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y2.Location = New System.Drawing.Point(495, 385)
        Me.x9_y2.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y2.Name = "x9_y2"
        Me.x9_y2.Size = New System.Drawing.Size(55, 55)
        Me.x9_y2.TabIndex = 79
        Me.x9_y2.UseVisualStyleBackColor = False
        '
        'x0_y1
        '
        Me.x0_y1.BackColor = System.Drawing.Color.White
        Me.x0_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y1.FlatAppearance.BorderSize = 3
        Me.x0_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y1.Location = New System.Drawing.Point(0, 440)
        Me.x0_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y1.Name = "x0_y1"
        Me.x0_y1.Size = New System.Drawing.Size(55, 55)
        Me.x0_y1.TabIndex = 80
        Me.x0_y1.UseVisualStyleBackColor = False
        '
        'x1_y1
        '
        Me.x1_y1.BackColor = System.Drawing.Color.White
        Me.x1_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y1.FlatAppearance.BorderSize = 3
        Me.x1_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y1.Location = New System.Drawing.Point(55, 440)
        Me.x1_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y1.Name = "x1_y1"
        Me.x1_y1.Size = New System.Drawing.Size(55, 55)
        Me.x1_y1.TabIndex = 81
        Me.x1_y1.UseVisualStyleBackColor = False
        '
        'x2_y1
        '
        Me.x2_y1.BackColor = System.Drawing.Color.White
        Me.x2_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y1.FlatAppearance.BorderSize = 3
        Me.x2_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y1.Location = New System.Drawing.Point(110, 440)
        Me.x2_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y1.Name = "x2_y1"
        Me.x2_y1.Size = New System.Drawing.Size(55, 55)
        Me.x2_y1.TabIndex = 82
        Me.x2_y1.UseVisualStyleBackColor = False
        '
        'x3_y1
        '
        Me.x3_y1.BackColor = System.Drawing.Color.White
        Me.x3_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y1.FlatAppearance.BorderSize = 3
        Me.x3_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y1.Location = New System.Drawing.Point(165, 440)
        Me.x3_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y1.Name = "x3_y1"
        Me.x3_y1.Size = New System.Drawing.Size(55, 55)
        Me.x3_y1.TabIndex = 83
        Me.x3_y1.UseVisualStyleBackColor = False
        '
        'x4_y1
        '
        Me.x4_y1.BackColor = System.Drawing.Color.White
        Me.x4_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y1.FlatAppearance.BorderSize = 3
        Me.x4_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y1.Location = New System.Drawing.Point(220, 440)
        Me.x4_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y1.Name = "x4_y1"
        Me.x4_y1.Size = New System.Drawing.Size(55, 55)
        Me.x4_y1.TabIndex = 84
        Me.x4_y1.UseVisualStyleBackColor = False
        '
        'x5_y1
        '
        Me.x5_y1.BackColor = System.Drawing.Color.White
        Me.x5_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y1.FlatAppearance.BorderSize = 3
        Me.x5_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y1.Location = New System.Drawing.Point(275, 440)
        Me.x5_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y1.Name = "x5_y1"
        Me.x5_y1.Size = New System.Drawing.Size(55, 55)
        Me.x5_y1.TabIndex = 85
        Me.x5_y1.UseVisualStyleBackColor = False
        '
        'x6_y1
        '
        Me.x6_y1.BackColor = System.Drawing.Color.White
        Me.x6_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y1.FlatAppearance.BorderSize = 3
        Me.x6_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y1.Location = New System.Drawing.Point(330, 440)
        Me.x6_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y1.Name = "x6_y1"
        Me.x6_y1.Size = New System.Drawing.Size(55, 55)
        Me.x6_y1.TabIndex = 86
        Me.x6_y1.UseVisualStyleBackColor = False
        '
        'x7_y1
        '
        Me.x7_y1.BackColor = System.Drawing.Color.White
        Me.x7_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y1.FlatAppearance.BorderSize = 3
        Me.x7_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y1.Location = New System.Drawing.Point(385, 440)
        Me.x7_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y1.Name = "x7_y1"
        Me.x7_y1.Size = New System.Drawing.Size(55, 55)
        Me.x7_y1.TabIndex = 87
        Me.x7_y1.UseVisualStyleBackColor = False
        '
        'x8_y1
        '
        Me.x8_y1.BackColor = System.Drawing.Color.White
        Me.x8_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y1.FlatAppearance.BorderSize = 3
        Me.x8_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y1.Location = New System.Drawing.Point(440, 440)
        Me.x8_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y1.Name = "x8_y1"
        Me.x8_y1.Size = New System.Drawing.Size(55, 55)
        Me.x8_y1.TabIndex = 88
        Me.x8_y1.UseVisualStyleBackColor = False
        '
        'x9_y1
        '
        Me.x9_y1.BackColor = System.Drawing.Color.White
        Me.x9_y1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y1.FlatAppearance.BorderSize = 3
        Me.x9_y1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y1.Location = New System.Drawing.Point(495, 440)
        Me.x9_y1.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y1.Name = "x9_y1"
        Me.x9_y1.Size = New System.Drawing.Size(55, 55)
        Me.x9_y1.TabIndex = 89
        Me.x9_y1.UseVisualStyleBackColor = False
        '
        'x0_y0
        '
        Me.x0_y0.BackColor = System.Drawing.Color.White
        Me.x0_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x0_y0.FlatAppearance.BorderSize = 3
        Me.x0_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x0_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x0_y0.Location = New System.Drawing.Point(0, 495)
        Me.x0_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x0_y0.Name = "x0_y0"
        Me.x0_y0.Size = New System.Drawing.Size(55, 55)
        Me.x0_y0.TabIndex = 90
        Me.x0_y0.UseVisualStyleBackColor = False
        '
        'x1_y0
        '
        Me.x1_y0.BackColor = System.Drawing.Color.White
        Me.x1_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x1_y0.FlatAppearance.BorderSize = 3
        Me.x1_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x1_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_y0.Location = New System.Drawing.Point(55, 495)
        Me.x1_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x1_y0.Name = "x1_y0"
        Me.x1_y0.Size = New System.Drawing.Size(55, 55)
        Me.x1_y0.TabIndex = 91
        Me.x1_y0.UseVisualStyleBackColor = False
        '
        'x2_y0
        '
        Me.x2_y0.BackColor = System.Drawing.Color.White
        Me.x2_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x2_y0.FlatAppearance.BorderSize = 3
        Me.x2_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x2_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_y0.Location = New System.Drawing.Point(110, 495)
        Me.x2_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x2_y0.Name = "x2_y0"
        Me.x2_y0.Size = New System.Drawing.Size(55, 55)
        Me.x2_y0.TabIndex = 92
        Me.x2_y0.UseVisualStyleBackColor = False
        '
        'x3_y0
        '
        Me.x3_y0.BackColor = System.Drawing.Color.White
        Me.x3_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x3_y0.FlatAppearance.BorderSize = 3
        Me.x3_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x3_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3_y0.Location = New System.Drawing.Point(165, 495)
        Me.x3_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x3_y0.Name = "x3_y0"
        Me.x3_y0.Size = New System.Drawing.Size(55, 55)
        Me.x3_y0.TabIndex = 93
        Me.x3_y0.UseVisualStyleBackColor = False
        '
        'x4_y0
        '
        Me.x4_y0.BackColor = System.Drawing.Color.White
        Me.x4_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x4_y0.FlatAppearance.BorderSize = 3
        Me.x4_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x4_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4_y0.Location = New System.Drawing.Point(220, 495)
        Me.x4_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x4_y0.Name = "x4_y0"
        Me.x4_y0.Size = New System.Drawing.Size(55, 55)
        Me.x4_y0.TabIndex = 94
        Me.x4_y0.UseVisualStyleBackColor = False
        '
        'x5_y0
        '
        Me.x5_y0.BackColor = System.Drawing.Color.White
        Me.x5_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x5_y0.FlatAppearance.BorderSize = 3
        Me.x5_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x5_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5_y0.Location = New System.Drawing.Point(275, 495)
        Me.x5_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x5_y0.Name = "x5_y0"
        Me.x5_y0.Size = New System.Drawing.Size(55, 55)
        Me.x5_y0.TabIndex = 95
        Me.x5_y0.UseVisualStyleBackColor = False
        '
        'x6_y0
        '
        Me.x6_y0.BackColor = System.Drawing.Color.White
        Me.x6_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x6_y0.FlatAppearance.BorderSize = 3
        Me.x6_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x6_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6_y0.Location = New System.Drawing.Point(330, 495)
        Me.x6_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x6_y0.Name = "x6_y0"
        Me.x6_y0.Size = New System.Drawing.Size(55, 55)
        Me.x6_y0.TabIndex = 96
        Me.x6_y0.UseVisualStyleBackColor = False
        '
        'x7_y0
        '
        Me.x7_y0.BackColor = System.Drawing.Color.White
        Me.x7_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x7_y0.FlatAppearance.BorderSize = 3
        Me.x7_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x7_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x7_y0.Location = New System.Drawing.Point(385, 495)
        Me.x7_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x7_y0.Name = "x7_y0"
        Me.x7_y0.Size = New System.Drawing.Size(55, 55)
        Me.x7_y0.TabIndex = 97
        Me.x7_y0.UseVisualStyleBackColor = False
        '
        'x8_y0
        '
        Me.x8_y0.BackColor = System.Drawing.Color.White
        Me.x8_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x8_y0.FlatAppearance.BorderSize = 3
        Me.x8_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x8_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x8_y0.Location = New System.Drawing.Point(440, 495)
        Me.x8_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x8_y0.Name = "x8_y0"
        Me.x8_y0.Size = New System.Drawing.Size(55, 55)
        Me.x8_y0.TabIndex = 98
        Me.x8_y0.UseVisualStyleBackColor = False
        '
        'x9_y0
        '
        Me.x9_y0.BackColor = System.Drawing.Color.White
        Me.x9_y0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.x9_y0.FlatAppearance.BorderSize = 3
        Me.x9_y0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.x9_y0.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x9_y0.Location = New System.Drawing.Point(495, 495)
        Me.x9_y0.Margin = New System.Windows.Forms.Padding(0)
        Me.x9_y0.Name = "x9_y0"
        Me.x9_y0.Size = New System.Drawing.Size(55, 55)
        Me.x9_y0.TabIndex = 99
        Me.x9_y0.UseVisualStyleBackColor = False
        '
        'PrintButton101
        '
        Me.PrintButton101.AutoSize = True
        Me.PrintButton101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton101.Location = New System.Drawing.Point(101, 19)
        Me.PrintButton101.Name = "PrintButton101"
        Me.PrintButton101.Size = New System.Drawing.Size(75, 44)
        Me.PrintButton101.TabIndex = 2
        Me.PrintButton101.Text = "አትም"
        Me.PrintButton101.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Options_GroupBox1
        '
        Me.Options_GroupBox1.Controls.Add(Me.Beginner_CheckBox1)
        Me.Options_GroupBox1.Controls.Add(Me.expert_CheckBox2)
        Me.Options_GroupBox1.Controls.Add(Me.DIFFICULTY_Label1)
        Me.Options_GroupBox1.Controls.Add(Me.category_Label1)
        Me.Options_GroupBox1.Controls.Add(Me.category_ComboBox1)
        Me.Options_GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Options_GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.Options_GroupBox1.Name = "Options_GroupBox1"
        Me.Options_GroupBox1.Size = New System.Drawing.Size(275, 79)
        Me.Options_GroupBox1.TabIndex = 3
        Me.Options_GroupBox1.TabStop = False
        Me.Options_GroupBox1.Text = "ምርጫ"
        '
        'Beginner_CheckBox1
        '
        Me.Beginner_CheckBox1.AutoSize = True
        Me.Beginner_CheckBox1.Checked = True
        Me.Beginner_CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Beginner_CheckBox1.Location = New System.Drawing.Point(68, 50)
        Me.Beginner_CheckBox1.Name = "Beginner_CheckBox1"
        Me.Beginner_CheckBox1.Size = New System.Drawing.Size(59, 24)
        Me.Beginner_CheckBox1.TabIndex = 4
        Me.Beginner_CheckBox1.Text = "ጀማሪ"
        Me.Beginner_CheckBox1.UseVisualStyleBackColor = True
        '
        'expert_CheckBox2
        '
        Me.expert_CheckBox2.AutoSize = True
        Me.expert_CheckBox2.Location = New System.Drawing.Point(142, 50)
        Me.expert_CheckBox2.Name = "expert_CheckBox2"
        Me.expert_CheckBox2.Size = New System.Drawing.Size(54, 24)
        Me.expert_CheckBox2.TabIndex = 5
        Me.expert_CheckBox2.Text = "አዋቂ"
        Me.expert_CheckBox2.UseVisualStyleBackColor = True
        '
        'DIFFICULTY_Label1
        '
        Me.DIFFICULTY_Label1.AutoSize = True
        Me.DIFFICULTY_Label1.Location = New System.Drawing.Point(6, 51)
        Me.DIFFICULTY_Label1.Name = "DIFFICULTY_Label1"
        Me.DIFFICULTY_Label1.Size = New System.Drawing.Size(60, 20)
        Me.DIFFICULTY_Label1.TabIndex = 5
        Me.DIFFICULTY_Label1.Text = "ክብደት : "
        '
        'category_Label1
        '
        Me.category_Label1.AutoSize = True
        Me.category_Label1.Location = New System.Drawing.Point(6, 22)
        Me.category_Label1.Name = "category_Label1"
        Me.category_Label1.Size = New System.Drawing.Size(34, 20)
        Me.category_Label1.TabIndex = 4
        Me.category_Label1.Text = "ጎራ :"
        '
        'category_ComboBox1
        '
        Me.category_ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.category_ComboBox1.FormattingEnabled = True
        Me.category_ComboBox1.Items.AddRange(New Object() {"", "እንሰሳት", "የሰዉነት አካላት", "የልብስ አይነቶች", "የቀን መቁጠሪያ", "ምግብና መጠጦች", "የወጥቤት መሣሪያዎች", "አትክልትና ፍራፍሬዎች", "የትምህርት መሣሪያዎች"})
        Me.category_ComboBox1.Location = New System.Drawing.Point(69, 19)
        Me.category_ComboBox1.Name = "category_ComboBox1"
        Me.category_ComboBox1.Size = New System.Drawing.Size(151, 28)
        Me.category_ComboBox1.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SCORE_Label1)
        Me.GroupBox2.Controls.Add(Me.START_Button1)
        Me.GroupBox2.Controls.Add(Me.PrintButton101)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 92)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(275, 70)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "መረጃ"
        '
        'SCORE_Label1
        '
        Me.SCORE_Label1.AutoSize = True
        Me.SCORE_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCORE_Label1.ForeColor = System.Drawing.Color.Green
        Me.SCORE_Label1.Location = New System.Drawing.Point(196, 19)
        Me.SCORE_Label1.Name = "SCORE_Label1"
        Me.SCORE_Label1.Size = New System.Drawing.Size(0, 24)
        Me.SCORE_Label1.TabIndex = 5
        '
        'START_Button1
        '
        Me.START_Button1.AutoSize = True
        Me.START_Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.START_Button1.Location = New System.Drawing.Point(9, 19)
        Me.START_Button1.Name = "START_Button1"
        Me.START_Button1.Size = New System.Drawing.Size(75, 44)
        Me.START_Button1.TabIndex = 4
        Me.START_Button1.Text = "ጀምር"
        Me.START_Button1.UseVisualStyleBackColor = True
        '
        'words_GroupBox1
        '
        Me.words_GroupBox1.Controls.Add(Me.CheckedListBox1)
        Me.words_GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.words_GroupBox1.Location = New System.Drawing.Point(289, 12)
        Me.words_GroupBox1.Name = "words_GroupBox1"
        Me.words_GroupBox1.Size = New System.Drawing.Size(269, 150)
        Me.words_GroupBox1.TabIndex = 4
        Me.words_GroupBox1.TabStop = False
        Me.words_GroupBox1.Text = "ቃላት"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CheckedListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedListBox1.ForeColor = System.Drawing.Color.Green
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(3, 22)
        Me.CheckedListBox1.MultiColumn = True
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.CheckedListBox1.Size = New System.Drawing.Size(263, 125)
        Me.CheckedListBox1.TabIndex = 0
        '
        'by_Label1
        '
        Me.by_Label1.AutoSize = True
        Me.by_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.by_Label1.Location = New System.Drawing.Point(323, 721)
        Me.by_Label1.Name = "by_Label1"
        Me.by_Label1.Size = New System.Drawing.Size(236, 20)
        Me.by_Label1.TabIndex = 5
        Me.by_Label1.Text = "©2013 - http://wordgame.example/"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(566, 744)
        Me.Controls.Add(Me.by_Label1)
        Me.Controls.Add(Me.words_GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Options_GroupBox1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ethio WordSearch - ኢትዮ ቃል ፍለጋ"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Options_GroupBox1.ResumeLayout(False)
        Me.Options_GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.words_GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
