<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class compuse3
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
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.e9 = New System.Windows.Forms.Label()
        Me.e8 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.inchide = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.e7 = New System.Windows.Forms.Label()
        Me.e6 = New System.Windows.Forms.Label()
        Me.e5 = New System.Windows.Forms.Label()
        Me.e4 = New System.Windows.Forms.Label()
        Me.e3 = New System.Windows.Forms.Label()
        Me.e2 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.e1 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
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
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Ga", "Ni", "Pa", "Zo"})
        Me.ComboBox3.Location = New System.Drawing.Point(191, 70)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox3.Sorted = True
        Me.ComboBox3.TabIndex = 124
        '
        'e9
        '
        Me.e9.AutoSize = True
        Me.e9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e9.Location = New System.Drawing.Point(593, 108)
        Me.e9.Name = "e9"
        Me.e9.Size = New System.Drawing.Size(13, 17)
        Me.e9.TabIndex = 123
        Me.e9.Text = " "
        Me.e9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e8
        '
        Me.e8.AutoSize = True
        Me.e8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e8.Location = New System.Drawing.Point(528, 108)
        Me.e8.Name = "e8"
        Me.e8.Size = New System.Drawing.Size(13, 17)
        Me.e8.TabIndex = 122
        Me.e8.Text = " "
        Me.e8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox9
        '
        Me.ComboBox9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Di", "Ni", "Pa", "Zo"})
        Me.ComboBox9.Location = New System.Drawing.Point(596, 70)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox9.Sorted = True
        Me.ComboBox9.TabIndex = 121
        '
        'ComboBox8
        '
        Me.ComboBox8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Di", "Ke", "Vu", "Zo"})
        Me.ComboBox8.Location = New System.Drawing.Point(531, 69)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox8.Sorted = True
        Me.ComboBox8.TabIndex = 119
        '
        'inchide
        '
        Me.inchide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.inchide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.inchide.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.inchide.Location = New System.Drawing.Point(242, 142)
        Me.inchide.Name = "inchide"
        Me.inchide.Size = New System.Drawing.Size(169, 34)
        Me.inchide.TabIndex = 117
        Me.inchide.Text = "Verificare"
        Me.inchide.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(7, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 25)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Ni"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e7
        '
        Me.e7.AutoSize = True
        Me.e7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e7.Location = New System.Drawing.Point(465, 108)
        Me.e7.Name = "e7"
        Me.e7.Size = New System.Drawing.Size(13, 17)
        Me.e7.TabIndex = 115
        Me.e7.Text = " "
        Me.e7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e6
        '
        Me.e6.AutoSize = True
        Me.e6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e6.Location = New System.Drawing.Point(399, 108)
        Me.e6.Name = "e6"
        Me.e6.Size = New System.Drawing.Size(13, 17)
        Me.e6.TabIndex = 114
        Me.e6.Text = " "
        Me.e6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e5
        '
        Me.e5.AutoSize = True
        Me.e5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e5.Location = New System.Drawing.Point(330, 108)
        Me.e5.Name = "e5"
        Me.e5.Size = New System.Drawing.Size(13, 17)
        Me.e5.TabIndex = 113
        Me.e5.Text = " "
        Me.e5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e4
        '
        Me.e4.AutoSize = True
        Me.e4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e4.Location = New System.Drawing.Point(264, 108)
        Me.e4.Name = "e4"
        Me.e4.Size = New System.Drawing.Size(13, 17)
        Me.e4.TabIndex = 112
        Me.e4.Text = " "
        Me.e4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e3
        '
        Me.e3.AutoSize = True
        Me.e3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e3.Location = New System.Drawing.Point(188, 108)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(13, 17)
        Me.e3.TabIndex = 111
        Me.e3.Text = " "
        Me.e3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'e2
        '
        Me.e2.AutoSize = True
        Me.e2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e2.Location = New System.Drawing.Point(121, 108)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(13, 17)
        Me.e2.TabIndex = 110
        Me.e2.Text = " "
        Me.e2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox7
        '
        Me.ComboBox7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Di", "Ga", "Ke", "Ni", "Vu"})
        Me.ComboBox7.Location = New System.Drawing.Point(466, 70)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox7.Sorted = True
        Me.ComboBox7.TabIndex = 108
        '
        'ComboBox5
        '
        Me.ComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Ni", "Pa", "Vu", "Zo"})
        Me.ComboBox5.Location = New System.Drawing.Point(333, 70)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(57, 26)
        Me.ComboBox5.Sorted = True
        Me.ComboBox5.TabIndex = 107
        '
        'e1
        '
        Me.e1.AutoSize = True
        Me.e1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.e1.Location = New System.Drawing.Point(42, 108)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(13, 17)
        Me.e1.TabIndex = 109
        Me.e1.Text = " "
        Me.e1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Di", "Pa", "Vu", "Zo"})
        Me.ComboBox2.Location = New System.Drawing.Point(115, 70)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(68, 26)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 100
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Di", "Ga", "Ni", "Pa"})
        Me.ComboBox1.Location = New System.Drawing.Point(45, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 97
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.hamili
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(596, 38)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 120
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.oligon_penta
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(531, 8)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 118
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.elaf_epis
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(466, 29)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(59, 36)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 106
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.elafron
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(333, 38)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(57, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 105
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.kent_olig
        Me.PictureBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox7.Location = New System.Drawing.Point(401, 29)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(58, 35)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 104
        Me.PictureBox7.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.pentasi_oligon
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(267, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(59, 35)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 102
        Me.PictureBox2.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.epistrof
        Me.PictureBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox9.Location = New System.Drawing.Point(191, 39)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox9.TabIndex = 101
        Me.PictureBox9.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ison
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(45, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 99
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.oligon
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(115, 39)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(70, 25)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 98
        Me.PictureBox4.TabStop = False
        '
        'ComboBox6
        '
        Me.ComboBox6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Di", "Ga", "Ke", "Pa", "Vu"})
        Me.ComboBox6.Location = New System.Drawing.Point(402, 70)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(57, 26)
        Me.ComboBox6.Sorted = True
        Me.ComboBox6.TabIndex = 125
        '
        'compuse3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 191)
        Me.Controls.Add(Me.ComboBox6)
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
        Me.Controls.Add(Me.e6)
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
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.ComboBox1)
        Me.MaximizeBox = False
        Me.Name = "compuse3"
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
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents e9 As System.Windows.Forms.Label
    Friend WithEvents e8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents inchide As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents e7 As System.Windows.Forms.Label
    Friend WithEvents e6 As System.Windows.Forms.Label
    Friend WithEvents e5 As System.Windows.Forms.Label
    Friend WithEvents e4 As System.Windows.Forms.Label
    Friend WithEvents e3 As System.Windows.Forms.Label
    Friend WithEvents e2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents e1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
End Class
