<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class exer2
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

        Me.e1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.e2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.e3 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.e4 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.e5 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.inchide = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ison
        Me.PictureBox1.Location = New System.Drawing.Point(50, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Ni", "Pa", "Vu"})
        Me.ComboBox1.Location = New System.Drawing.Point(50, 62)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 0
        '
        'e1
        '
        Me.e1.AutoSize = True
        Me.e1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e1.Location = New System.Drawing.Point(50, 100)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(13, 17)
        Me.e1.Text = " "
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.oligon
        Me.PictureBox2.Location = New System.Drawing.Point(120, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Ga", "Ni", "Pa", "Vu"})
        Me.ComboBox2.Location = New System.Drawing.Point(120, 62)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 1
        '
        'e2
        '
        Me.e2.AutoSize = True
        Me.e2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e2.Location = New System.Drawing.Point(120, 100)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(13, 17)
        Me.e2.Text = " "
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.kentime
        Me.PictureBox3.Location = New System.Drawing.Point(190, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabStop = False
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Di", "Ga", "Ni", "Vu"})
        Me.ComboBox3.Location = New System.Drawing.Point(190, 62)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox3.Sorted = True
        Me.ComboBox3.TabIndex = 2
        '
        'e3
        '
        Me.e3.AutoSize = True
        Me.e3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e3.Location = New System.Drawing.Point(190, 100)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(13, 17)
        Me.e3.Text = " "
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.oligon
        Me.PictureBox4.Location = New System.Drawing.Point(260, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabStop = False
        '
        'ComboBox4
        '
        Me.ComboBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Di", "Ga", "Ke", "Pa"})
        Me.ComboBox4.Location = New System.Drawing.Point(260, 62)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox4.Sorted = True
        Me.ComboBox4.TabIndex = 3
        '
        'e4
        '
        Me.e4.AutoSize = True
        Me.e4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e4.Location = New System.Drawing.Point(260, 100)
        Me.e4.Name = "e4"
        Me.e4.Size = New System.Drawing.Size(13, 17)
        Me.e4.Text = " "
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.elafron
        Me.PictureBox5.Location = New System.Drawing.Point(330, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabStop = False
        '
        'ComboBox5
        '
        Me.ComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Ga", "Ni", "Pa", "Vu"})
        Me.ComboBox5.Location = New System.Drawing.Point(330, 62)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(59, 26)
        Me.ComboBox5.Sorted = True
        Me.ComboBox5.TabIndex = 4
        '
        'e5
        '
        Me.e5.AutoSize = True
        Me.e5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.e5.Location = New System.Drawing.Point(330, 100)
        Me.e5.Name = "e5"
        Me.e5.Size = New System.Drawing.Size(13, 17)
        Me.e5.Text = " "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(12, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 25)
        Me.Label8.Text = "Ni"
        '
        'inchide
        '
        Me.inchide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.inchide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.inchide.Location = New System.Drawing.Point(115, 134)
        Me.inchide.Name = "inchide"
        Me.inchide.Size = New System.Drawing.Size(169, 34)
        Me.inchide.TabIndex = 5
        Me.inchide.Text = "Verificare"
        Me.inchide.UseVisualStyleBackColor = True
        '
        'exer2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 180)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.e1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.e2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.e3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.e4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.e5)
        Me.Controls.Add(Me.inchide)
        Me.Controls.Add(Me.Label8)
        Me.MaximizeBox = False
        Me.Name = "exer2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selectati variantele corecte"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents e1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents e2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents e3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents e4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents e5 As System.Windows.Forms.Label
    Friend WithEvents inchide As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
