<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class final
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
        Me.titlu = New System.Windows.Forms.Label
        Me.versiune = New System.Windows.Forms.Label
        Me.inchide = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'titlu
        '
        Me.titlu.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.titlu.Location = New System.Drawing.Point(12, 15)
        Me.titlu.Name = "titlu"
        Me.titlu.Size = New System.Drawing.Size(300, 30)
        Me.titlu.TabIndex = 1
        Me.titlu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'versiune
        '
        Me.versiune.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.versiune.Location = New System.Drawing.Point(12, 50)
        Me.versiune.Name = "versiune"
        Me.versiune.Size = New System.Drawing.Size(300, 20)
        Me.versiune.TabIndex = 2
        Me.versiune.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'inchide
        '
        Me.inchide.Location = New System.Drawing.Point(124, 85)
        Me.inchide.Name = "inchide"
        Me.inchide.Size = New System.Drawing.Size(76, 27)
        Me.inchide.TabIndex = 0
        Me.inchide.Text = "Inchide"
        Me.inchide.UseVisualStyleBackColor = True
        '
        'final
        '
        Me.AcceptButton = Me.inchide
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 126)
        Me.Controls.Add(Me.inchide)
        Me.Controls.Add(Me.versiune)
        Me.Controls.Add(Me.titlu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "final"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Despre"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titlu As System.Windows.Forms.Label
    Friend WithEvents versiune As System.Windows.Forms.Label
    Friend WithEvents inchide As System.Windows.Forms.Button
End Class
