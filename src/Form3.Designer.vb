<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(404, 157)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 15)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "g/mol"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(319, 154)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(79, 21)
        Me.TextBox38.TabIndex = 52
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(218, 69)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 30)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Enter Formula" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(e.g. Fe3O4, CaCl2):"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(221, 113)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(177, 21)
        Me.TextBox37.TabIndex = 50
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.MediumBlue
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(199, 147)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 35)
        Me.Button7.TabIndex = 49
        Me.Button7.Text = "Calculate"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReturnToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(656, 24)
        Me.MenuStrip1.TabIndex = 92
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ReturnToolStripMenuItem
        '
        Me.ReturnToolStripMenuItem.Name = "ReturnToolStripMenuItem"
        Me.ReturnToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ReturnToolStripMenuItem.Text = "Go Back"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(586, 209)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 40)
        Me.PictureBox1.TabIndex = 95
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(404, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 19)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "WAND CALCULATOR"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"#1. H (1.00794)", "#2. He (4.0026)", "#3. Li (6.941)", "#4. Be (9.01218)", "#5.  B (10.81)", "#6.  C (12.0111)", "#7.  N (14.0067)", "#8.  O (15.9994)", "#9.  F (18.998403)", "#10. Ne (20.179)", "#11. Na (22.98977)", "#12. Mg (24.305)", "#13. Al (26.98154)", "#14. Si (28.0855)", "#15.  P (30.97376)", "#16.  S (32.06)", "#17. Cl (35.453)", "#18. Ar (39.948)", "#19.  K (39.0983)", "#20. Ca (40.08)", "#21. Sc (44.9559)", "#22. Ti (47.88)", "#23.  V (50.9415)", "#24. Cr (51.996)", "#25. Mn (54.938)", "#26. Fe (55.847)", "#27. Co (58.9332)", "#28. Ni (58.69)", "#29. Cu (63.546)", "#30. Zn (65.39)", "#31. Ga (69.72)", "#32. Ge (72.59)", "#33. As (74.9216)", "#34. Se (78.96)", "#35. Br (79.904)", "#36. Kr (83.8)", "#37. Rb (85.4678)", "#38. Sr (87.62)", "#39.  Y (88.9059)", "#40. Zr (91.224)", "#41. Nb (92.9064)", "#42. Mo (95.94)", "#43. Tc (98)", "#44. Ru (101.07)", "#45. Rh (102.906)", "#46. Pd (106.42)", "#47. Ag (107.868)", "#48. Cd (112.41)", "#49. In (114.82)", "#50. Sn (118.71)", "#51. Sb (121.75)", "#52. Te (127.6)", "#53.  I (126.905)", "#54. Xe (131.293)", "#55. Cs (132.905)", "#56. Ba (137.33)", "#57. La (138.906)", "#58. Ce (140.12)", "#59. Pr (140.908)", "#60. Nd (144.24)", "#61. Pm (145)", "#62. Sm (150.36)", "#63. Eu (151.96)", "#64. Gd (157.25)", "#65. Tb (158.925)", "#66. Dy (162.5)", "#67. Ho (164.93)", "#68. Er (167.26)", "#69. Tm (168.934)", "#70. Yb (173.04)", "#71. Lu (174.967)", "#72. Hf (178.49)", "#73. Ta (180.948)", "#74.  W (183.85)", "#75. Re (186.207)", "#76. Os (190.2)", "#77. Ir (192.22)", "#78. Pt (195.08)", "#79. Au (196.967)", "#80. Hg (200.59)", "#81. Tl (204.383)", "#82. Pb (207.2)", "#83. Bi (208.98)", "#84. Po (209)", "#85. At (210)", "#86. Rn (222)", "#87. Fr (223)", "#88. Ra (226.025)", "#89. Ac (227.028)", "#90. Th (232.038)", "#91. Pa (231.036)", "#92.  U (238.029)", "#93. Np (237.048)", "#94. Pu (244.06)", "#95. Am (243)", "#96. Cm (247)", "#97. Bk (247)", "#98. Cf (251)", "#99. Es (252)", "#100. Fm (257)", "#101. Md (258)", "#102. No (259)", "#103. Lr (260)", "#104. Rf (267)", "#105. Db (268)", "#106. Sg (271)", "#107. Bh (272)", "#108. Hs (270)", "#109. Mt (276)", "#110. Ds (281)", "#111. Rg (280)", "#112. Cn (285)", "#113. Uut (284)", "#114. Fl (289)", "#115. Uup (288)", "#116. Lv (293)", "#117. Uus (294)", "#118. Uuo (294)"})
        Me.ListBox1.Location = New System.Drawing.Point(38, 93)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(117, 82)
        Me.ListBox1.TabIndex = 96
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Known Elements:"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(656, 261)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Button7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "Molecular Weight"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
