<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class despre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(despre))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SemneVocaliceSimpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotiuniGeneraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SemneVocaliceSimpleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SemneVocaliceCompuseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SemneTimporaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SemneTimporaleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ClasmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrogonulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArgonulSiDiargonulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DigorgonulSiTrigorgonulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PauzeleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TactulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SemneDeAlteratieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SemneConsonanteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlasurileBisericestiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TonsemitontetracordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlasurileBisericeştiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormuleleGlasurilorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScaraDiapazonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CadenţeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Galsul2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Glasul8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarturiiSiFtoraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(79, 111)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(830, 112)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(326, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 29)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Notiuni generale"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(490, 229)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(419, 233)
        Me.TextBox2.TabIndex = 34
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = Global.Psaltica.My.Resources.Resources.scara
        Me.PictureBox10.Location = New System.Drawing.Point(123, 229)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(343, 252)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 32
        Me.PictureBox10.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SemneVocaliceSimpleToolStripMenuItem, Me.SemneTimporaleToolStripMenuItem, Me.TactulToolStripMenuItem, Me.SemneDeAlteratieToolStripMenuItem, Me.SemneConsonanteToolStripMenuItem, Me.GlasurileBisericestiToolStripMenuItem, Me.MarturiiSiFtoraleToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.GlasurileBisericestiToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 28)
        Me.MenuStrip1.TabIndex = 59
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SemneVocaliceSimpleToolStripMenuItem
        '
        Me.SemneVocaliceSimpleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotiuniGeneraleToolStripMenuItem, Me.SemneVocaliceSimpleToolStripMenuItem1, Me.SemneVocaliceCompuseToolStripMenuItem})
        Me.SemneVocaliceSimpleToolStripMenuItem.Name = "SemneVocaliceSimpleToolStripMenuItem"
        Me.SemneVocaliceSimpleToolStripMenuItem.Size = New System.Drawing.Size(127, 24)
        Me.SemneVocaliceSimpleToolStripMenuItem.Text = "Semne vocalice"
        '
        'NotiuniGeneraleToolStripMenuItem
        '
        Me.NotiuniGeneraleToolStripMenuItem.Name = "NotiuniGeneraleToolStripMenuItem"
        Me.NotiuniGeneraleToolStripMenuItem.Size = New System.Drawing.Size(251, 24)
        Me.NotiuniGeneraleToolStripMenuItem.Text = "Notiuni generale"
        '
        'SemneVocaliceSimpleToolStripMenuItem1
        '
        Me.SemneVocaliceSimpleToolStripMenuItem1.Name = "SemneVocaliceSimpleToolStripMenuItem1"
        Me.SemneVocaliceSimpleToolStripMenuItem1.Size = New System.Drawing.Size(251, 24)
        Me.SemneVocaliceSimpleToolStripMenuItem1.Text = "Semne vocalice simple"
        '
        'SemneVocaliceCompuseToolStripMenuItem
        '
        Me.SemneVocaliceCompuseToolStripMenuItem.Name = "SemneVocaliceCompuseToolStripMenuItem"
        Me.SemneVocaliceCompuseToolStripMenuItem.Size = New System.Drawing.Size(251, 24)
        Me.SemneVocaliceCompuseToolStripMenuItem.Text = "Semne vocalice compuse"
        '
        'SemneTimporaleToolStripMenuItem
        '
        Me.SemneTimporaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SemneTimporaleToolStripMenuItem1, Me.ClasmaToolStripMenuItem, Me.GrogonulToolStripMenuItem, Me.ArgonulSiDiargonulToolStripMenuItem, Me.DigorgonulSiTrigorgonulToolStripMenuItem, Me.PauzeleToolStripMenuItem})
        Me.SemneTimporaleToolStripMenuItem.Name = "SemneTimporaleToolStripMenuItem"
        Me.SemneTimporaleToolStripMenuItem.Size = New System.Drawing.Size(140, 24)
        Me.SemneTimporaleToolStripMenuItem.Text = "Semne timporale"
        '
        'SemneTimporaleToolStripMenuItem1
        '
        Me.SemneTimporaleToolStripMenuItem1.Name = "SemneTimporaleToolStripMenuItem1"
        Me.SemneTimporaleToolStripMenuItem1.Size = New System.Drawing.Size(256, 24)
        Me.SemneTimporaleToolStripMenuItem1.Tag = "temporale"
        Me.SemneTimporaleToolStripMenuItem1.Text = "Semne timporale"
        '
        'ClasmaToolStripMenuItem
        '
        Me.ClasmaToolStripMenuItem.Name = "ClasmaToolStripMenuItem"
        Me.ClasmaToolStripMenuItem.Size = New System.Drawing.Size(256, 24)
        Me.ClasmaToolStripMenuItem.Text = "Clasma"
        '
        'GrogonulToolStripMenuItem
        '
        Me.GrogonulToolStripMenuItem.Name = "GrogonulToolStripMenuItem"
        Me.GrogonulToolStripMenuItem.Size = New System.Drawing.Size(256, 24)
        Me.GrogonulToolStripMenuItem.Text = "Gorgonul"
        '
        'ArgonulSiDiargonulToolStripMenuItem
        '
        Me.ArgonulSiDiargonulToolStripMenuItem.Name = "ArgonulSiDiargonulToolStripMenuItem"
        Me.ArgonulSiDiargonulToolStripMenuItem.Size = New System.Drawing.Size(256, 24)
        Me.ArgonulSiDiargonulToolStripMenuItem.Text = "Argonul si diargonul"
        '
        'DigorgonulSiTrigorgonulToolStripMenuItem
        '
        Me.DigorgonulSiTrigorgonulToolStripMenuItem.Name = "DigorgonulSiTrigorgonulToolStripMenuItem"
        Me.DigorgonulSiTrigorgonulToolStripMenuItem.Size = New System.Drawing.Size(256, 24)
        Me.DigorgonulSiTrigorgonulToolStripMenuItem.Text = "Digorgonul si trigorgonul"
        '
        'PauzeleToolStripMenuItem
        '
        Me.PauzeleToolStripMenuItem.Name = "PauzeleToolStripMenuItem"
        Me.PauzeleToolStripMenuItem.Size = New System.Drawing.Size(256, 24)
        Me.PauzeleToolStripMenuItem.Text = "Pauzele"
        '
        'TactulToolStripMenuItem
        '
        Me.TactulToolStripMenuItem.Name = "TactulToolStripMenuItem"
        Me.TactulToolStripMenuItem.Size = New System.Drawing.Size(64, 24)
        Me.TactulToolStripMenuItem.Text = "Tactul"
        '
        'SemneDeAlteratieToolStripMenuItem
        '
        Me.SemneDeAlteratieToolStripMenuItem.Name = "SemneDeAlteratieToolStripMenuItem"
        Me.SemneDeAlteratieToolStripMenuItem.Size = New System.Drawing.Size(151, 24)
        Me.SemneDeAlteratieToolStripMenuItem.Tag = "alteratie"
        Me.SemneDeAlteratieToolStripMenuItem.Text = "Semne de alteratie"
        '
        'SemneConsonanteToolStripMenuItem
        '
        Me.SemneConsonanteToolStripMenuItem.Name = "SemneConsonanteToolStripMenuItem"
        Me.SemneConsonanteToolStripMenuItem.Size = New System.Drawing.Size(153, 24)
        Me.SemneConsonanteToolStripMenuItem.Text = "Semne consonante"
        '
        'GlasurileBisericestiToolStripMenuItem
        '
        Me.GlasurileBisericestiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TonsemitontetracordToolStripMenuItem, Me.GlasurileBisericeştiToolStripMenuItem, Me.FormuleleGlasurilorToolStripMenuItem, Me.ScaraDiapazonToolStripMenuItem, Me.CadenţeToolStripMenuItem, Me.Glasul1ToolStripMenuItem, Me.Galsul2ToolStripMenuItem, Me.Glasul3ToolStripMenuItem, Me.Glasul4ToolStripMenuItem, Me.Glasul5ToolStripMenuItem, Me.Glasul6ToolStripMenuItem, Me.Glasul7ToolStripMenuItem, Me.Glasul8ToolStripMenuItem})
        Me.GlasurileBisericestiToolStripMenuItem.Name = "GlasurileBisericestiToolStripMenuItem"
        Me.GlasurileBisericestiToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.GlasurileBisericestiToolStripMenuItem.Text = "Glasurile bisericesti"
        '
        'TonsemitontetracordToolStripMenuItem
        '
        Me.TonsemitontetracordToolStripMenuItem.Name = "TonsemitontetracordToolStripMenuItem"
        Me.TonsemitontetracordToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.TonsemitontetracordToolStripMenuItem.Text = "Ton,semiton,tetracord"
        '
        'GlasurileBisericeştiToolStripMenuItem
        '
        Me.GlasurileBisericeştiToolStripMenuItem.Name = "GlasurileBisericeştiToolStripMenuItem"
        Me.GlasurileBisericeştiToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.GlasurileBisericeştiToolStripMenuItem.Text = "Glasurile bisericesti"
        '
        'FormuleleGlasurilorToolStripMenuItem
        '
        Me.FormuleleGlasurilorToolStripMenuItem.Name = "FormuleleGlasurilorToolStripMenuItem"
        Me.FormuleleGlasurilorToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.FormuleleGlasurilorToolStripMenuItem.Text = "Formulele glasurilor"
        '
        'ScaraDiapazonToolStripMenuItem
        '
        Me.ScaraDiapazonToolStripMenuItem.Name = "ScaraDiapazonToolStripMenuItem"
        Me.ScaraDiapazonToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.ScaraDiapazonToolStripMenuItem.Text = "Scara diapazon"
        '
        'CadenţeToolStripMenuItem
        '
        Me.CadenţeToolStripMenuItem.Name = "CadenţeToolStripMenuItem"
        Me.CadenţeToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.CadenţeToolStripMenuItem.Text = "Cadente"
        '
        'Glasul1ToolStripMenuItem
        '
        Me.Glasul1ToolStripMenuItem.Name = "Glasul1ToolStripMenuItem"
        Me.Glasul1ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul1ToolStripMenuItem.Text = "Glasul 1"
        '
        'Galsul2ToolStripMenuItem
        '
        Me.Galsul2ToolStripMenuItem.Name = "Galsul2ToolStripMenuItem"
        Me.Galsul2ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Galsul2ToolStripMenuItem.Text = "Glasul 2"
        '
        'Glasul3ToolStripMenuItem
        '
        Me.Glasul3ToolStripMenuItem.Name = "Glasul3ToolStripMenuItem"
        Me.Glasul3ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul3ToolStripMenuItem.Text = "Glasul 3"
        '
        'Glasul4ToolStripMenuItem
        '
        Me.Glasul4ToolStripMenuItem.Name = "Glasul4ToolStripMenuItem"
        Me.Glasul4ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul4ToolStripMenuItem.Text = "Glasul 4"
        '
        'Glasul5ToolStripMenuItem
        '
        Me.Glasul5ToolStripMenuItem.Name = "Glasul5ToolStripMenuItem"
        Me.Glasul5ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul5ToolStripMenuItem.Text = "Glasul 5"
        '
        'Glasul6ToolStripMenuItem
        '
        Me.Glasul6ToolStripMenuItem.Name = "Glasul6ToolStripMenuItem"
        Me.Glasul6ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul6ToolStripMenuItem.Text = "Glasul 6"
        '
        'Glasul7ToolStripMenuItem
        '
        Me.Glasul7ToolStripMenuItem.Name = "Glasul7ToolStripMenuItem"
        Me.Glasul7ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul7ToolStripMenuItem.Text = "Glasul 7"
        '
        'Glasul8ToolStripMenuItem
        '
        Me.Glasul8ToolStripMenuItem.Name = "Glasul8ToolStripMenuItem"
        Me.Glasul8ToolStripMenuItem.Size = New System.Drawing.Size(235, 24)
        Me.Glasul8ToolStripMenuItem.Text = "Glasul 8"
        '
        'MarturiiSiFtoraleToolStripMenuItem
        '
        Me.MarturiiSiFtoraleToolStripMenuItem.Name = "MarturiiSiFtoraleToolStripMenuItem"
        Me.MarturiiSiFtoraleToolStripMenuItem.Size = New System.Drawing.Size(144, 24)
        Me.MarturiiSiFtoraleToolStripMenuItem.Text = "Marturii si ftorale"
        '
        'despre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 519)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.TextBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "despre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Notiuni generale"
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SemneVocaliceSimpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotiuniGeneraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneVocaliceSimpleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneVocaliceCompuseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneTimporaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneTimporaleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClasmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrogonulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArgonulSiDiargonulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DigorgonulSiTrigorgonulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PauzeleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TactulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneDeAlteratieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneConsonanteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlasurileBisericestiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TonsemitontetracordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlasurileBisericeştiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormuleleGlasurilorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaraDiapazonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadenţeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Galsul2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarturiiSiFtoraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
