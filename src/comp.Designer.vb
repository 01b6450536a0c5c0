<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class comp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(comp))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.exerc1 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.exerc3 = New System.Windows.Forms.Button()
        Me.exerc2 = New System.Windows.Forms.Button()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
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
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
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
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsTab = True
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        '
        'exerc1
        '
        Me.exerc1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.exerc1, "exerc1")
        Me.exerc1.Name = "exerc1"
        Me.exerc1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'exerc3
        '
        Me.exerc3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.exerc3, "exerc3")
        Me.exerc3.Name = "exerc3"
        Me.exerc3.UseVisualStyleBackColor = True
        '
        'exerc2
        '
        Me.exerc2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.exerc2, "exerc2")
        Me.exerc2.Name = "exerc2"
        Me.exerc2.UseVisualStyleBackColor = True
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resources.epi_ken_oli
        resources.ApplyResources(Me.PictureBox25, "PictureBox25")
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.oli_ken__ela
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.oli_ken_iso
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.ipsili
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.kei_oli
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.exempl
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.exempl22
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.kenti_oli
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.olig_ken
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.olig_kentima
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.epi_oligon
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.epi_petasti
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.oligon_penta1
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.ip_oli
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.petas_oligon
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.iso_peta
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.iso_olig
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.elafron_petas
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.ipsi_penta
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.kent_olig1
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.kent_petast
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.petasti_oligon1
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.pentasi_oligon1
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.elaf_epis1
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.kentima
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
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'comp
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.exerc3)
        Me.Controls.Add(Me.exerc2)
        Me.Controls.Add(Me.exerc1)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "comp"
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents exerc1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents exerc3 As System.Windows.Forms.Button
    Friend WithEvents exerc2 As System.Windows.Forms.Button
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
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
End Class
