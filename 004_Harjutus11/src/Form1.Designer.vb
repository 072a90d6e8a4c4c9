<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TegevusedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoeTunniplaanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LõpetamineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PäevadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaigutusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KõrvutiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KaskaadinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TegevusedToolStripMenuItem, Me.PäevadToolStripMenuItem, Me.PaigutusToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.PäevadToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(534, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TegevusedToolStripMenuItem
        '
        Me.TegevusedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoeTunniplaanToolStripMenuItem, Me.ToolStripSeparator1, Me.LõpetamineToolStripMenuItem})
        Me.TegevusedToolStripMenuItem.Name = "TegevusedToolStripMenuItem"
        Me.TegevusedToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.TegevusedToolStripMenuItem.Text = "Tegevused"
        '
        'LoeTunniplaanToolStripMenuItem
        '
        Me.LoeTunniplaanToolStripMenuItem.Name = "LoeTunniplaanToolStripMenuItem"
        Me.LoeTunniplaanToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.LoeTunniplaanToolStripMenuItem.Text = "Loe tunniplaan"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(152, 6)
        '
        'LõpetamineToolStripMenuItem
        '
        Me.LõpetamineToolStripMenuItem.Name = "LõpetamineToolStripMenuItem"
        Me.LõpetamineToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.LõpetamineToolStripMenuItem.Text = "Lõpetamine"
        '
        'PäevadToolStripMenuItem
        '
        Me.PäevadToolStripMenuItem.Name = "PäevadToolStripMenuItem"
        Me.PäevadToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.PäevadToolStripMenuItem.Text = "Päevad"
        '
        'PaigutusToolStripMenuItem
        '
        Me.PaigutusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KõrvutiToolStripMenuItem, Me.KaskaadinaToolStripMenuItem})
        Me.PaigutusToolStripMenuItem.Name = "PaigutusToolStripMenuItem"
        Me.PaigutusToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.PaigutusToolStripMenuItem.Text = "Paigutus"
        '
        'KõrvutiToolStripMenuItem
        '
        Me.KõrvutiToolStripMenuItem.Name = "KõrvutiToolStripMenuItem"
        Me.KõrvutiToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KõrvutiToolStripMenuItem.Text = "Kõrvuti"
        '
        'KaskaadinaToolStripMenuItem
        '
        Me.KaskaadinaToolStripMenuItem.Name = "KaskaadinaToolStripMenuItem"
        Me.KaskaadinaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KaskaadinaToolStripMenuItem.Text = "Kaskaadina"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 414)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "TUNNIPLAAN"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TegevusedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoeTunniplaanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LõpetamineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PäevadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaigutusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KõrvutiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaskaadinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
