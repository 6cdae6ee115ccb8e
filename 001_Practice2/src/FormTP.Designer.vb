<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTP
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTP))
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.TextBoxTPNum = New System.Windows.Forms.TextBox()
        Me.TextBoxClass = New System.Windows.Forms.TextBox()
        Me.TextBoxDriver = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxMailAdd = New System.Windows.Forms.TextBox()
        Me.CheckBoxHideData = New System.Windows.Forms.CheckBox()
        Me.LabelTeam = New System.Windows.Forms.Label()
        Me.TextBoxTeam = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxDriverSub = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'TextBoxTPNum
        '
        resources.ApplyResources(Me.TextBoxTPNum, "TextBoxTPNum")
        Me.TextBoxTPNum.Name = "TextBoxTPNum"
        Me.TextBoxTPNum.ReadOnly = True
        '
        'TextBoxClass
        '
        resources.ApplyResources(Me.TextBoxClass, "TextBoxClass")
        Me.TextBoxClass.Name = "TextBoxClass"
        '
        'TextBoxDriver
        '
        resources.ApplyResources(Me.TextBoxDriver, "TextBoxDriver")
        Me.TextBoxDriver.Name = "TextBoxDriver"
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
        'TextBoxMailAdd
        '
        resources.ApplyResources(Me.TextBoxMailAdd, "TextBoxMailAdd")
        Me.TextBoxMailAdd.Name = "TextBoxMailAdd"
        '
        'CheckBoxHideData
        '
        resources.ApplyResources(Me.CheckBoxHideData, "CheckBoxHideData")
        Me.CheckBoxHideData.Name = "CheckBoxHideData"
        Me.CheckBoxHideData.UseVisualStyleBackColor = True
        '
        'LabelTeam
        '
        resources.ApplyResources(Me.LabelTeam, "LabelTeam")
        Me.LabelTeam.Name = "LabelTeam"
        '
        'TextBoxTeam
        '
        resources.ApplyResources(Me.TextBoxTeam, "TextBoxTeam")
        Me.TextBoxTeam.Name = "TextBoxTeam"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'TextBoxDriverSub
        '
        resources.ApplyResources(Me.TextBoxDriverSub, "TextBoxDriverSub")
        Me.TextBoxDriverSub.Name = "TextBoxDriverSub"
        '
        'FormTP
        '
        Me.AcceptButton = Me.ButtonOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxDriverSub)
        Me.Controls.Add(Me.LabelTeam)
        Me.Controls.Add(Me.TextBoxTeam)
        Me.Controls.Add(Me.CheckBoxHideData)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxMailAdd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxDriver)
        Me.Controls.Add(Me.TextBoxClass)
        Me.Controls.Add(Me.TextBoxTPNum)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTP"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents TextBoxTPNum As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxClass As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDriver As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMailAdd As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxHideData As System.Windows.Forms.CheckBox
    Friend WithEvents LabelTeam As System.Windows.Forms.Label
    Friend WithEvents TextBoxTeam As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDriverSub As System.Windows.Forms.TextBox
End Class
