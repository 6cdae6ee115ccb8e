<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewLap = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStripLap = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RegisterNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridViewLap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripLap.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(520, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ConfigToolStripMenuItem.Text = "Config"
        '
        'DataGridViewLap
        '
        Me.DataGridViewLap.AllowUserToAddRows = False
        Me.DataGridViewLap.AllowUserToDeleteRows = False
        Me.DataGridViewLap.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewLap.ContextMenuStrip = Me.ContextMenuStripLap
        Me.DataGridViewLap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewLap.Location = New System.Drawing.Point(0, 24)
        Me.DataGridViewLap.MultiSelect = False
        Me.DataGridViewLap.Name = "DataGridViewLap"
        Me.DataGridViewLap.ReadOnly = True
        Me.DataGridViewLap.RowHeadersVisible = False
        Me.DataGridViewLap.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewLap.Size = New System.Drawing.Size(520, 437)
        Me.DataGridViewLap.TabIndex = 1
        '
        'ContextMenuStripLap
        '
        Me.ContextMenuStripLap.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterNameToolStripMenuItem})
        Me.ContextMenuStripLap.Name = "ContextMenuStripLap"
        Me.ContextMenuStripLap.Size = New System.Drawing.Size(153, 26)
        '
        'RegisterNameToolStripMenuItem
        '
        Me.RegisterNameToolStripMenuItem.Name = "RegisterNameToolStripMenuItem"
        Me.RegisterNameToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RegisterNameToolStripMenuItem.Text = "Register name"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 461)
        Me.Controls.Add(Me.DataGridViewLap)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMain"
        Me.Text = "Practice"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridViewLap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripLap.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewLap As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStripLap As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RegisterNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
