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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MatemáticaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdiçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubtraçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiplicaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DivisãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrincipalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SobreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(12, 44)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(742, 467)
        Me.AxShockwaveFlash1.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MatemáticaToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(766, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MatemáticaToolStripMenuItem
        '
        Me.MatemáticaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdiçãoToolStripMenuItem, Me.SubtraçãoToolStripMenuItem, Me.MultiplicaçãoToolStripMenuItem, Me.DivisãoToolStripMenuItem, Me.ToolStripSeparator2, Me.PrincipalToolStripMenuItem, Me.ToolStripSeparator1, Me.SairToolStripMenuItem})
        Me.MatemáticaToolStripMenuItem.Name = "MatemáticaToolStripMenuItem"
        Me.MatemáticaToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.MatemáticaToolStripMenuItem.Text = "Matemática"
        '
        'AdiçãoToolStripMenuItem
        '
        Me.AdiçãoToolStripMenuItem.Name = "AdiçãoToolStripMenuItem"
        Me.AdiçãoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AdiçãoToolStripMenuItem.Text = "Adição"
        '
        'SubtraçãoToolStripMenuItem
        '
        Me.SubtraçãoToolStripMenuItem.Name = "SubtraçãoToolStripMenuItem"
        Me.SubtraçãoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SubtraçãoToolStripMenuItem.Text = "Subtração"
        '
        'MultiplicaçãoToolStripMenuItem
        '
        Me.MultiplicaçãoToolStripMenuItem.Name = "MultiplicaçãoToolStripMenuItem"
        Me.MultiplicaçãoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MultiplicaçãoToolStripMenuItem.Text = "Multiplicação"
        '
        'DivisãoToolStripMenuItem
        '
        Me.DivisãoToolStripMenuItem.Name = "DivisãoToolStripMenuItem"
        Me.DivisãoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DivisãoToolStripMenuItem.Text = "Divisão"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'PrincipalToolStripMenuItem
        '
        Me.PrincipalToolStripMenuItem.Name = "PrincipalToolStripMenuItem"
        Me.PrincipalToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrincipalToolStripMenuItem.Text = "Introdução"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SobreToolStripMenuItem, Me.AutorToolStripMenuItem1})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.AjudaToolStripMenuItem.Text = "Ajuda"
        '
        'SobreToolStripMenuItem
        '
        Me.SobreToolStripMenuItem.Name = "SobreToolStripMenuItem"
        Me.SobreToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SobreToolStripMenuItem.Text = "Sobre"
        '
        'AutorToolStripMenuItem1
        '
        Me.AutorToolStripMenuItem1.Name = "AutorToolStripMenuItem1"
        Me.AutorToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AutorToolStripMenuItem1.Text = "Autor"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(766, 523)
        Me.Controls.Add(Me.AxShockwaveFlash1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aplicação Flash - Matemática"
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MatemáticaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdiçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubtraçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplicaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivisãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrincipalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
