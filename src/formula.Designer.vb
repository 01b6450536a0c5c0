<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formula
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formula))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Dig = New System.Windows.Forms.Label()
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
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.TabStop = False
        '
        'Dig
        '
        resources.ApplyResources(Me.Dig, "Dig")
        Me.Dig.Name = "Dig"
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
        'formula
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Dig)
        Me.MaximizeBox = False
        Me.Name = "formula"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Dig As System.Windows.Forms.Label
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
