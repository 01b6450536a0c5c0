<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class compuse2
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
        Me.e9 = New System.Windows.Forms.Label
        Me.e8 = New System.Windows.Forms.Label
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.inchide = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.e7 = New System.Windows.Forms.Label
        Me.e5 = New System.Windows.Forms.Label
        Me.e4 = New System.Windows.Forms.Label
        Me.e3 = New System.Windows.Forms.Label
        Me.e2 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.e1 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'e9
        '
        Me.e9.AutoSize = True
        Me.e9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e9.Location = New System.Drawing.Point(598, 100)
        Me.e9.Name = "e9"
        Me.e9.Size = New System.Drawing.Size(13, 17)
        Me.e9.TabIndex = 95
        Me.e9.Text = " "
        Me.e9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e8
        '
        Me.e8.AutoSize = True
        Me.e8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e8.Location = New System.Drawing.Point(533, 100)
        Me.e8.Name = "e8"
        Me.e8.Size = New System.Drawing.Size(13, 17)
        Me.e8.TabIndex = 94
        Me.e8.Text = " "
        Me.e8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox9
        '
        Me.ComboBox9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Di", "Ke", "Ni'", "Zo"})
        Me.ComboBox9.Location = New System.Drawing.Point(601, 62)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox9.Sorted = True
        Me.ComboBox9.TabIndex = 93
        '
        'ComboBox8
        '
        Me.ComboBox8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Di", "Ni'", "Vu", "Zo"})
        Me.ComboBox8.Location = New System.Drawing.Point(536, 61)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox8.Sorted = True
        Me.ComboBox8.TabIndex = 91
        '
        'inchide
        '
        Me.inchide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.inchide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.inchide.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.inchide.Location = New System.Drawing.Point(247, 134)
        Me.inchide.Name = "inchide"
        Me.inchide.Size = New System.Drawing.Size(169, 34)
        Me.inchide.TabIndex = 89
        Me.inchide.Text = "Verificare"
        Me.inchide.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(12, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 25)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Ni"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e7
        '
        Me.e7.AutoSize = True
        Me.e7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e7.Location = New System.Drawing.Point(470, 100)
        Me.e7.Name = "e7"
        Me.e7.Size = New System.Drawing.Size(13, 17)
        Me.e7.TabIndex = 87
        Me.e7.Text = " "
        Me.e7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e5
        '
        Me.e5.AutoSize = True
        Me.e5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e5.Location = New System.Drawing.Point(335, 100)
        Me.e5.Name = "e5"
        Me.e5.Size = New System.Drawing.Size(13, 17)
        Me.e5.TabIndex = 85
        Me.e5.Text = " "
        Me.e5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e4
        '
        Me.e4.AutoSize = True
        Me.e4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e4.Location = New System.Drawing.Point(269, 100)
        Me.e4.Name = "e4"
        Me.e4.Size = New System.Drawing.Size(13, 17)
        Me.e4.TabIndex = 84
        Me.e4.Text = " "
        Me.e4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e3
        '
        Me.e3.AutoSize = True
        Me.e3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e3.Location = New System.Drawing.Point(193, 100)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(13, 17)
        Me.e3.TabIndex = 83
        Me.e3.Text = " "
        Me.e3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e2
        '
        Me.e2.AutoSize = True
        Me.e2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e2.Location = New System.Drawing.Point(126, 100)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(13, 17)
        Me.e2.TabIndex = 82
        Me.e2.Text = " "
        Me.e2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox7
        '
        Me.ComboBox7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Di", "Ga", "Ke", "Zo"})
        Me.ComboBox7.Location = New System.Drawing.Point(471, 62)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox7.Sorted = True
        Me.ComboBox7.TabIndex = 80
        '
        'ComboBox5
        '
        Me.ComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Ke", "Ni", "Pa", "Vu"})
        Me.ComboBox5.Location = New System.Drawing.Point(338, 62)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(57, 26)
        Me.ComboBox5.Sorted = True
        Me.ComboBox5.TabIndex = 79
        '
        'e1
        '
        Me.e1.AutoSize = True
        Me.e1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e1.Location = New System.Drawing.Point(47, 100)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(13, 17)
        Me.e1.TabIndex = 81
        Me.e1.Text = " "
        Me.e1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Ga", "Ke", "Ni", "Pa", "Vu"})
        Me.ComboBox4.Location = New System.Drawing.Point(272, 62)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox4.Sorted = True
        Me.ComboBox4.TabIndex = 75
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Di", "Ke", "Vu", "Zo"})
        Me.ComboBox2.Location = New System.Drawing.Point(120, 62)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(68, 26)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 72
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Di", "Ga", "Ni", "Pa", "Vu"})
        Me.ComboBox1.Location = New System.Drawing.Point(50, 62)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 69
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Ga", "Pa", "Vu", "Zo"})
        Me.ComboBox3.Location = New System.Drawing.Point(196, 62)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox3.Sorted = True
        Me.ComboBox3.TabIndex = 96
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.ison
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(601, 30)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 92
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.ip_oli
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(536, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 90
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.epistrof
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(471, 32)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 78
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.epistrof
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(338, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 25)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 77
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.pentasi_oligon2
        Me.PictureBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox7.Location = New System.Drawing.Point(406, 31)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(58, 25)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 76
        Me.PictureBox7.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.olig_kentima
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(272, 31)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 74
        Me.PictureBox2.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.epistrof
        Me.PictureBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox9.Location = New System.Drawing.Point(196, 31)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 73
        Me.PictureBox9.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ison
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(50, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 71
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.olig_ken
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(120, 31)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(70, 25)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 70
        Me.PictureBox4.TabStop = False
        '
        'compuse2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 202)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.e9)
        Me.Controls.Add(Me.e8)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.inchide)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.e7)
        Me.Controls.Add(Me.e5)
        Me.Controls.Add(Me.e4)
        Me.Controls.Add(Me.e3)
        Me.Controls.Add(Me.e2)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.e1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.ComboBox1)
        Me.MaximizeBox = False
        Me.Name = "compuse2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sevectati variantele corecte"
        Me.TopMost = True
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents e9 As System.Windows.Forms.Label
    Friend WithEvents e8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents inchide As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents e7 As System.Windows.Forms.Label
    Friend WithEvents e5 As System.Windows.Forms.Label
    Friend WithEvents e4 As System.Windows.Forms.Label
    Friend WithEvents e3 As System.Windows.Forms.Label
    Friend WithEvents e2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents e1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
End Class
