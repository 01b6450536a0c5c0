<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class simple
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(simple))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.exerc1 = New System.Windows.Forms.Button()
        Me.exerc2 = New System.Windows.Forms.Button()
        Me.exerc3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SemneVocaliceSimpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotiuniGeneraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SemneVocaliceSimpleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SemneVocaliceCompuseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SemneTimporaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SemneTimporaleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClasmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrogonulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArgonulSiDiargonulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigorgonulSiTrigorgonulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PauzeleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TactulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SemneDeAlteratieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SemneConsonanteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlasurileBisericestiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TonsemitontetracordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlasurileBisericeştiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormuleleGlasurilorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaraDiapazonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadenţeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Galsul2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Glasul8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarturiiSiFtoraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'exerc1
        '
        Me.exerc1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.exerc1, "exerc1")
        Me.exerc1.Name = "exerc1"
        Me.exerc1.UseVisualStyleBackColor = True
        '
        'exerc2
        '
        Me.exerc2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.exerc2, "exerc2")
        Me.exerc2.Name = "exerc2"
        Me.exerc2.UseVisualStyleBackColor = True
        '
        'exerc3
        '
        Me.exerc3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.exerc3, "exerc3")
        Me.exerc3.Name = "exerc3"
        Me.exerc3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.scara
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.exem
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.petasti
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.kentime
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.oligon
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.iporoi
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.elafron
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.hamili
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.epistrof
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ison
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SemneVocaliceSimpleToolStripMenuItem, Me.SemneTimporaleToolStripMenuItem, Me.TactulToolStripMenuItem, Me.SemneDeAlteratieToolStripMenuItem, Me.SemneConsonanteToolStripMenuItem, Me.GlasurileBisericestiToolStripMenuItem, Me.MarturiiSiFtoraleToolStripMenuItem})
        Me.MenuStrip1.MdiWindowListItem = Me.GlasurileBisericestiToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        '
        'SemneVocaliceSimpleToolStripMenuItem
        '
        Me.SemneVocaliceSimpleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotiuniGeneraleToolStripMenuItem, Me.SemneVocaliceSimpleToolStripMenuItem1, Me.SemneVocaliceCompuseToolStripMenuItem})
        Me.SemneVocaliceSimpleToolStripMenuItem.Name = "SemneVocaliceSimpleToolStripMenuItem"
        resources.ApplyResources(Me.SemneVocaliceSimpleToolStripMenuItem, "SemneVocaliceSimpleToolStripMenuItem")
        '
        'NotiuniGeneraleToolStripMenuItem
        '
        Me.NotiuniGeneraleToolStripMenuItem.Name = "NotiuniGeneraleToolStripMenuItem"
        resources.ApplyResources(Me.NotiuniGeneraleToolStripMenuItem, "NotiuniGeneraleToolStripMenuItem")
        '
        'SemneVocaliceSimpleToolStripMenuItem1
        '
        Me.SemneVocaliceSimpleToolStripMenuItem1.Name = "SemneVocaliceSimpleToolStripMenuItem1"
        resources.ApplyResources(Me.SemneVocaliceSimpleToolStripMenuItem1, "SemneVocaliceSimpleToolStripMenuItem1")
        '
        'SemneVocaliceCompuseToolStripMenuItem
        '
        Me.SemneVocaliceCompuseToolStripMenuItem.Name = "SemneVocaliceCompuseToolStripMenuItem"
        resources.ApplyResources(Me.SemneVocaliceCompuseToolStripMenuItem, "SemneVocaliceCompuseToolStripMenuItem")
        '
        'SemneTimporaleToolStripMenuItem
        '
        Me.SemneTimporaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SemneTimporaleToolStripMenuItem1, Me.ClasmaToolStripMenuItem, Me.GrogonulToolStripMenuItem, Me.ArgonulSiDiargonulToolStripMenuItem, Me.DigorgonulSiTrigorgonulToolStripMenuItem, Me.PauzeleToolStripMenuItem})
        Me.SemneTimporaleToolStripMenuItem.Name = "SemneTimporaleToolStripMenuItem"
        resources.ApplyResources(Me.SemneTimporaleToolStripMenuItem, "SemneTimporaleToolStripMenuItem")
        '
        'SemneTimporaleToolStripMenuItem1
        '
        Me.SemneTimporaleToolStripMenuItem1.Name = "SemneTimporaleToolStripMenuItem1"
        resources.ApplyResources(Me.SemneTimporaleToolStripMenuItem1, "SemneTimporaleToolStripMenuItem1")
        Me.SemneTimporaleToolStripMenuItem1.Tag = "temporale"
        '
        'ClasmaToolStripMenuItem
        '
        Me.ClasmaToolStripMenuItem.Name = "ClasmaToolStripMenuItem"
        resources.ApplyResources(Me.ClasmaToolStripMenuItem, "ClasmaToolStripMenuItem")
        '
        'GrogonulToolStripMenuItem
        '
        Me.GrogonulToolStripMenuItem.Name = "GrogonulToolStripMenuItem"
        resources.ApplyResources(Me.GrogonulToolStripMenuItem, "GrogonulToolStripMenuItem")
        '
        'ArgonulSiDiargonulToolStripMenuItem
        '
        Me.ArgonulSiDiargonulToolStripMenuItem.Name = "ArgonulSiDiargonulToolStripMenuItem"
        resources.ApplyResources(Me.ArgonulSiDiargonulToolStripMenuItem, "ArgonulSiDiargonulToolStripMenuItem")
        '
        'DigorgonulSiTrigorgonulToolStripMenuItem
        '
        Me.DigorgonulSiTrigorgonulToolStripMenuItem.Name = "DigorgonulSiTrigorgonulToolStripMenuItem"
        resources.ApplyResources(Me.DigorgonulSiTrigorgonulToolStripMenuItem, "DigorgonulSiTrigorgonulToolStripMenuItem")
        '
        'PauzeleToolStripMenuItem
        '
        Me.PauzeleToolStripMenuItem.Name = "PauzeleToolStripMenuItem"
        resources.ApplyResources(Me.PauzeleToolStripMenuItem, "PauzeleToolStripMenuItem")
        '
        'TactulToolStripMenuItem
        '
        Me.TactulToolStripMenuItem.Name = "TactulToolStripMenuItem"
        resources.ApplyResources(Me.TactulToolStripMenuItem, "TactulToolStripMenuItem")
        '
        'SemneDeAlteratieToolStripMenuItem
        '
        Me.SemneDeAlteratieToolStripMenuItem.Name = "SemneDeAlteratieToolStripMenuItem"
        resources.ApplyResources(Me.SemneDeAlteratieToolStripMenuItem, "SemneDeAlteratieToolStripMenuItem")
        Me.SemneDeAlteratieToolStripMenuItem.Tag = "alteratie"
        '
        'SemneConsonanteToolStripMenuItem
        '
        Me.SemneConsonanteToolStripMenuItem.Name = "SemneConsonanteToolStripMenuItem"
        resources.ApplyResources(Me.SemneConsonanteToolStripMenuItem, "SemneConsonanteToolStripMenuItem")
        '
        'GlasurileBisericestiToolStripMenuItem
        '
        Me.GlasurileBisericestiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TonsemitontetracordToolStripMenuItem, Me.GlasurileBisericeştiToolStripMenuItem, Me.FormuleleGlasurilorToolStripMenuItem, Me.ScaraDiapazonToolStripMenuItem, Me.CadenţeToolStripMenuItem, Me.Glasul1ToolStripMenuItem, Me.Galsul2ToolStripMenuItem, Me.Glasul3ToolStripMenuItem, Me.Glasul4ToolStripMenuItem, Me.Glasul5ToolStripMenuItem, Me.Glasul6ToolStripMenuItem, Me.Glasul7ToolStripMenuItem, Me.Glasul8ToolStripMenuItem})
        Me.GlasurileBisericestiToolStripMenuItem.Name = "GlasurileBisericestiToolStripMenuItem"
        resources.ApplyResources(Me.GlasurileBisericestiToolStripMenuItem, "GlasurileBisericestiToolStripMenuItem")
        '
        'TonsemitontetracordToolStripMenuItem
        '
        Me.TonsemitontetracordToolStripMenuItem.Name = "TonsemitontetracordToolStripMenuItem"
        resources.ApplyResources(Me.TonsemitontetracordToolStripMenuItem, "TonsemitontetracordToolStripMenuItem")
        '
        'GlasurileBisericeştiToolStripMenuItem
        '
        Me.GlasurileBisericeştiToolStripMenuItem.Name = "GlasurileBisericeştiToolStripMenuItem"
        resources.ApplyResources(Me.GlasurileBisericeştiToolStripMenuItem, "GlasurileBisericeştiToolStripMenuItem")
        '
        'FormuleleGlasurilorToolStripMenuItem
        '
        Me.FormuleleGlasurilorToolStripMenuItem.Name = "FormuleleGlasurilorToolStripMenuItem"
        resources.ApplyResources(Me.FormuleleGlasurilorToolStripMenuItem, "FormuleleGlasurilorToolStripMenuItem")
        '
        'ScaraDiapazonToolStripMenuItem
        '
        Me.ScaraDiapazonToolStripMenuItem.Name = "ScaraDiapazonToolStripMenuItem"
        resources.ApplyResources(Me.ScaraDiapazonToolStripMenuItem, "ScaraDiapazonToolStripMenuItem")
        '
        'CadenţeToolStripMenuItem
        '
        Me.CadenţeToolStripMenuItem.Name = "CadenţeToolStripMenuItem"
        resources.ApplyResources(Me.CadenţeToolStripMenuItem, "CadenţeToolStripMenuItem")
        '
        'Glasul1ToolStripMenuItem
        '
        Me.Glasul1ToolStripMenuItem.Name = "Glasul1ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul1ToolStripMenuItem, "Glasul1ToolStripMenuItem")
        '
        'Galsul2ToolStripMenuItem
        '
        Me.Galsul2ToolStripMenuItem.Name = "Galsul2ToolStripMenuItem"
        resources.ApplyResources(Me.Galsul2ToolStripMenuItem, "Galsul2ToolStripMenuItem")
        '
        'Glasul3ToolStripMenuItem
        '
        Me.Glasul3ToolStripMenuItem.Name = "Glasul3ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul3ToolStripMenuItem, "Glasul3ToolStripMenuItem")
        '
        'Glasul4ToolStripMenuItem
        '
        Me.Glasul4ToolStripMenuItem.Name = "Glasul4ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul4ToolStripMenuItem, "Glasul4ToolStripMenuItem")
        '
        'Glasul5ToolStripMenuItem
        '
        Me.Glasul5ToolStripMenuItem.Name = "Glasul5ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul5ToolStripMenuItem, "Glasul5ToolStripMenuItem")
        '
        'Glasul6ToolStripMenuItem
        '
        Me.Glasul6ToolStripMenuItem.Name = "Glasul6ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul6ToolStripMenuItem, "Glasul6ToolStripMenuItem")
        '
        'Glasul7ToolStripMenuItem
        '
        Me.Glasul7ToolStripMenuItem.Name = "Glasul7ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul7ToolStripMenuItem, "Glasul7ToolStripMenuItem")
        '
        'Glasul8ToolStripMenuItem
        '
        Me.Glasul8ToolStripMenuItem.Name = "Glasul8ToolStripMenuItem"
        resources.ApplyResources(Me.Glasul8ToolStripMenuItem, "Glasul8ToolStripMenuItem")
        '
        'MarturiiSiFtoraleToolStripMenuItem
        '
        Me.MarturiiSiFtoraleToolStripMenuItem.Name = "MarturiiSiFtoraleToolStripMenuItem"
        resources.ApplyResources(Me.MarturiiSiFtoraleToolStripMenuItem, "MarturiiSiFtoraleToolStripMenuItem")
        '
        'simple
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.exerc3)
        Me.Controls.Add(Me.exerc2)
        Me.Controls.Add(Me.exerc1)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "simple"
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents exerc1 As System.Windows.Forms.Button
    Friend WithEvents exerc2 As System.Windows.Forms.Button
    Friend WithEvents exerc3 As System.Windows.Forms.Button
    Protected WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Protected WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SemneVocaliceSimpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents GlasurileBisericestiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlasurileBisericeştiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormuleleGlasurilorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadenţeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Galsul2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Glasul8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneDeAlteratieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SemneConsonanteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarturiiSiFtoraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TonsemitontetracordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaraDiapazonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotiuniGeneraleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
