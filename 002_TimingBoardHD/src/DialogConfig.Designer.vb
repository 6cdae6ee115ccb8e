<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogConfig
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TextBoxTrackName = New System.Windows.Forms.TextBox()
        Me.TextBoxLength = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonMile = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKm = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonSpeed = New System.Windows.Forms.RadioButton()
        Me.RadioButtonC3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAve = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelUnit = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(101, 221)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'TextBoxTrackName
        '
        Me.TextBoxTrackName.Location = New System.Drawing.Point(12, 24)
        Me.TextBoxTrackName.Name = "TextBoxTrackName"
        Me.TextBoxTrackName.Size = New System.Drawing.Size(235, 19)
        Me.TextBoxTrackName.TabIndex = 1
        '
        'TextBoxLength
        '
        Me.TextBoxLength.Location = New System.Drawing.Point(12, 67)
        Me.TextBoxLength.Name = "TextBoxLength"
        Me.TextBoxLength.Size = New System.Drawing.Size(100, 19)
        Me.TextBoxLength.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonMile)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKm)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 45)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Unit of Speed"
        '
        'RadioButtonMile
        '
        Me.RadioButtonMile.AutoSize = True
        Me.RadioButtonMile.Location = New System.Drawing.Point(62, 18)
        Me.RadioButtonMile.Name = "RadioButtonMile"
        Me.RadioButtonMile.Size = New System.Drawing.Size(47, 16)
        Me.RadioButtonMile.TabIndex = 1
        Me.RadioButtonMile.Text = "MPH"
        Me.RadioButtonMile.UseVisualStyleBackColor = True
        '
        'RadioButtonKm
        '
        Me.RadioButtonKm.AutoSize = True
        Me.RadioButtonKm.Checked = True
        Me.RadioButtonKm.Location = New System.Drawing.Point(6, 18)
        Me.RadioButtonKm.Name = "RadioButtonKm"
        Me.RadioButtonKm.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonKm.TabIndex = 0
        Me.RadioButtonKm.TabStop = True
        Me.RadioButtonKm.Text = "km/h"
        Me.RadioButtonKm.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonSpeed)
        Me.GroupBox2.Controls.Add(Me.RadioButtonC3)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAve)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 149)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 45)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Additional Info"
        '
        'RadioButtonSpeed
        '
        Me.RadioButtonSpeed.AutoSize = True
        Me.RadioButtonSpeed.Location = New System.Drawing.Point(178, 18)
        Me.RadioButtonSpeed.Name = "RadioButtonSpeed"
        Me.RadioButtonSpeed.Size = New System.Drawing.Size(54, 16)
        Me.RadioButtonSpeed.TabIndex = 2
        Me.RadioButtonSpeed.Text = "Speed"
        Me.RadioButtonSpeed.UseVisualStyleBackColor = True
        '
        'RadioButtonC3
        '
        Me.RadioButtonC3.AutoSize = True
        Me.RadioButtonC3.Location = New System.Drawing.Point(82, 18)
        Me.RadioButtonC3.Name = "RadioButtonC3"
        Me.RadioButtonC3.Size = New System.Drawing.Size(90, 16)
        Me.RadioButtonC3.TabIndex = 1
        Me.RadioButtonC3.Text = "Best LAP C3"
        Me.RadioButtonC3.UseVisualStyleBackColor = True
        '
        'RadioButtonAve
        '
        Me.RadioButtonAve.AutoSize = True
        Me.RadioButtonAve.Checked = True
        Me.RadioButtonAve.Location = New System.Drawing.Point(6, 18)
        Me.RadioButtonAve.Name = "RadioButtonAve"
        Me.RadioButtonAve.Size = New System.Drawing.Size(70, 16)
        Me.RadioButtonAve.TabIndex = 0
        Me.RadioButtonAve.TabStop = True
        Me.RadioButtonAve.Text = "Ave. LAP"
        Me.RadioButtonAve.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Track Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Track Length"
        '
        'LabelUnit
        '
        Me.LabelUnit.AutoSize = True
        Me.LabelUnit.Location = New System.Drawing.Point(118, 70)
        Me.LabelUnit.Name = "LabelUnit"
        Me.LabelUnit.Size = New System.Drawing.Size(14, 12)
        Me.LabelUnit.TabIndex = 7
        Me.LabelUnit.Text = "m"
        '
        'DialogConfig
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(259, 259)
        Me.Controls.Add(Me.LabelUnit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBoxLength)
        Me.Controls.Add(Me.TextBoxTrackName)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Config"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TextBoxTrackName As TextBox
    Friend WithEvents TextBoxLength As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMile As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKm As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonSpeed As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonC3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAve As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelUnit As System.Windows.Forms.Label

End Class
