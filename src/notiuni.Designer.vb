<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class notiuni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(notiuni))
        Me.semne = New System.Windows.Forms.Button()
        Me.compuse = New System.Windows.Forms.Button()
        Me.timp = New System.Windows.Forms.Button()
        Me.glasuri = New System.Windows.Forms.Button()
        Me.inchide = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.butonalteratie = New System.Windows.Forms.Button()
        Me.tact = New System.Windows.Forms.Button()
        Me.pauze = New System.Windows.Forms.Button()
        Me.glas2 = New System.Windows.Forms.Button()
        Me.glas3 = New System.Windows.Forms.Button()
        Me.glas6 = New System.Windows.Forms.Button()
        Me.consonant = New System.Windows.Forms.Button()
        Me.glas7 = New System.Windows.Forms.Button()
        Me.glas5 = New System.Windows.Forms.Button()
        Me.glas1 = New System.Windows.Forms.Button()
        Me.glas4 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.glas8 = New System.Windows.Forms.Button()
        Me.ftorale = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'semne
        '
        Me.semne.Cursor = System.Windows.Forms.Cursors.Hand
        Me.semne.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.semne.Location = New System.Drawing.Point(24, 156)
        Me.semne.Name = "semne"
        Me.semne.Size = New System.Drawing.Size(199, 34)
        Me.semne.TabIndex = 1
        Me.semne.Text = " Semne vocalice simple"
        Me.semne.UseVisualStyleBackColor = True
        '
        'compuse
        '
        Me.compuse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.compuse.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.compuse.Location = New System.Drawing.Point(24, 196)
        Me.compuse.Name = "compuse"
        Me.compuse.Size = New System.Drawing.Size(199, 34)
        Me.compuse.TabIndex = 2
        Me.compuse.Text = "Semne vocalice compuse  "
        Me.compuse.UseVisualStyleBackColor = True
        '
        'timp
        '
        Me.timp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.timp.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.timp.Location = New System.Drawing.Point(24, 236)
        Me.timp.Name = "timp"
        Me.timp.Size = New System.Drawing.Size(199, 34)
        Me.timp.TabIndex = 3
        Me.timp.Text = "Semne timporale"
        Me.timp.UseVisualStyleBackColor = True
        '
        'glasuri
        '
        Me.glasuri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glasuri.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glasuri.Location = New System.Drawing.Point(24, 438)
        Me.glasuri.Name = "glasuri"
        Me.glasuri.Size = New System.Drawing.Size(199, 34)
        Me.glasuri.TabIndex = 4
        Me.glasuri.Text = "Glasurile bisericeşti"
        Me.glasuri.UseVisualStyleBackColor = True
        '
        'inchide
        '
        Me.inchide.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.inchide.Location = New System.Drawing.Point(195, 496)
        Me.inchide.Name = "inchide"
        Me.inchide.Size = New System.Drawing.Size(69, 29)
        Me.inchide.TabIndex = 5
        Me.inchide.Text = "Inchide"
        Me.inchide.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(24, 116)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(199, 34)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Notiuni generale"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'butonalteratie
        '
        Me.butonalteratie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butonalteratie.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.butonalteratie.Location = New System.Drawing.Point(24, 398)
        Me.butonalteratie.Name = "butonalteratie"
        Me.butonalteratie.Size = New System.Drawing.Size(199, 34)
        Me.butonalteratie.TabIndex = 9
        Me.butonalteratie.Text = "Semne de alteraţie"
        Me.butonalteratie.UseVisualStyleBackColor = True
        '
        'tact
        '
        Me.tact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tact.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tact.Location = New System.Drawing.Point(24, 358)
        Me.tact.Name = "tact"
        Me.tact.Size = New System.Drawing.Size(199, 34)
        Me.tact.TabIndex = 8
        Me.tact.Text = "Tactul"
        Me.tact.UseVisualStyleBackColor = True
        '
        'pauze
        '
        Me.pauze.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pauze.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pauze.Location = New System.Drawing.Point(24, 278)
        Me.pauze.Name = "pauze"
        Me.pauze.Size = New System.Drawing.Size(199, 34)
        Me.pauze.TabIndex = 7
        Me.pauze.Text = "Pauzele"
        Me.pauze.UseVisualStyleBackColor = True
        '
        'glas2
        '
        Me.glas2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas2.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.glas2.Location = New System.Drawing.Point(241, 278)
        Me.glas2.Name = "glas2"
        Me.glas2.Size = New System.Drawing.Size(199, 34)
        Me.glas2.TabIndex = 19
        Me.glas2.Text = "Glasul al II-lea"
        Me.glas2.UseVisualStyleBackColor = True
        '
        'glas3
        '
        Me.glas3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glas3.Location = New System.Drawing.Point(241, 358)
        Me.glas3.Name = "glas3"
        Me.glas3.Size = New System.Drawing.Size(199, 34)
        Me.glas3.TabIndex = 18
        Me.glas3.Text = "Glasul al III-lea"
        Me.glas3.UseVisualStyleBackColor = True
        '
        'glas6
        '
        Me.glas6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glas6.Location = New System.Drawing.Point(241, 318)
        Me.glas6.Name = "glas6"
        Me.glas6.Size = New System.Drawing.Size(199, 34)
        Me.glas6.TabIndex = 17
        Me.glas6.Text = "Glasul al VI-lea"
        Me.glas6.UseVisualStyleBackColor = True
        '
        'consonant
        '
        Me.consonant.Cursor = System.Windows.Forms.Cursors.Hand
        Me.consonant.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.consonant.Location = New System.Drawing.Point(24, 318)
        Me.consonant.Name = "consonant"
        Me.consonant.Size = New System.Drawing.Size(199, 34)
        Me.consonant.TabIndex = 16
        Me.consonant.Text = "Semne consonante"
        Me.consonant.UseVisualStyleBackColor = True
        '
        'glas7
        '
        Me.glas7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glas7.Location = New System.Drawing.Point(241, 398)
        Me.glas7.Name = "glas7"
        Me.glas7.Size = New System.Drawing.Size(199, 34)
        Me.glas7.TabIndex = 15
        Me.glas7.Text = "Glasul al VII-lea"
        Me.glas7.UseVisualStyleBackColor = True
        '
        'glas5
        '
        Me.glas5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas5.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glas5.Location = New System.Drawing.Point(241, 236)
        Me.glas5.Name = "glas5"
        Me.glas5.Size = New System.Drawing.Size(199, 34)
        Me.glas5.TabIndex = 14
        Me.glas5.Text = "Glasul al V-lea"
        Me.glas5.UseVisualStyleBackColor = True
        '
        'glas1
        '
        Me.glas1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas1.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glas1.Location = New System.Drawing.Point(241, 196)
        Me.glas1.Name = "glas1"
        Me.glas1.Size = New System.Drawing.Size(199, 34)
        Me.glas1.TabIndex = 13
        Me.glas1.Text = "Glasul I"
        Me.glas1.UseVisualStyleBackColor = True
        '
        'glas4
        '
        Me.glas4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas4.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.glas4.Location = New System.Drawing.Point(241, 156)
        Me.glas4.Name = "glas4"
        Me.glas4.Size = New System.Drawing.Size(199, 34)
        Me.glas4.TabIndex = 12
        Me.glas4.Text = "Glasul al IV-lea"
        Me.glas4.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.Location = New System.Drawing.Point(108, 496)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(69, 29)
        Me.Button10.TabIndex = 20
        Me.Button10.Text = "Despre"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'glas8
        '
        Me.glas8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.glas8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.glas8.Location = New System.Drawing.Point(241, 116)
        Me.glas8.Name = "glas8"
        Me.glas8.Size = New System.Drawing.Size(199, 34)
        Me.glas8.TabIndex = 21
        Me.glas8.Text = "Glasul al VIII-lea"
        Me.glas8.UseVisualStyleBackColor = True
        '
        'ftorale
        '
        Me.ftorale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ftorale.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ftorale.Location = New System.Drawing.Point(241, 438)
        Me.ftorale.Name = "ftorale"
        Me.ftorale.Size = New System.Drawing.Size(199, 34)
        Me.ftorale.TabIndex = 22
        Me.ftorale.Text = "Marturii si ftorale"
        Me.ftorale.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(281, 496)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(69, 29)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Bibliografie"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(470, 92)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(2, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(470, 400)
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'notiuni
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 529)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ftorale)
        Me.Controls.Add(Me.glas8)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.glas2)
        Me.Controls.Add(Me.glas3)
        Me.Controls.Add(Me.glas6)
        Me.Controls.Add(Me.consonant)
        Me.Controls.Add(Me.glas7)
        Me.Controls.Add(Me.glas5)
        Me.Controls.Add(Me.glas1)
        Me.Controls.Add(Me.glas4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.butonalteratie)
        Me.Controls.Add(Me.tact)
        Me.Controls.Add(Me.pauze)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.inchide)
        Me.Controls.Add(Me.glasuri)
        Me.Controls.Add(Me.timp)
        Me.Controls.Add(Me.compuse)
        Me.Controls.Add(Me.semne)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "notiuni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gramatica muzicii psaltice "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents semne As System.Windows.Forms.Button
    Friend WithEvents compuse As System.Windows.Forms.Button
    Friend WithEvents timp As System.Windows.Forms.Button
    Friend WithEvents glasuri As System.Windows.Forms.Button
    Friend WithEvents inchide As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents butonalteratie As System.Windows.Forms.Button
    Friend WithEvents tact As System.Windows.Forms.Button
    Friend WithEvents pauze As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents glas2 As System.Windows.Forms.Button
    Friend WithEvents glas3 As System.Windows.Forms.Button
    Friend WithEvents glas6 As System.Windows.Forms.Button
    Friend WithEvents consonant As System.Windows.Forms.Button
    Friend WithEvents glas7 As System.Windows.Forms.Button
    Friend WithEvents glas5 As System.Windows.Forms.Button
    Friend WithEvents glas1 As System.Windows.Forms.Button
    Friend WithEvents glas4 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents glas8 As System.Windows.Forms.Button
    Friend WithEvents ftorale As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
