<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfig))
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxTrackName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxMinLap = New System.Windows.Forms.TextBox()
        Me.TextBoxMaxLap = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButtonStart = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonToday = New System.Windows.Forms.RadioButton()
        Me.TabControlConfig = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LabelIpAdd = New System.Windows.Forms.Label()
        Me.TextBoxIpAdd = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxConfigPasswd = New System.Windows.Forms.TextBox()
        Me.LabelComPort = New System.Windows.Forms.Label()
        Me.ComboBoxComPort = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckBoxILapMode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxClassResult = New System.Windows.Forms.CheckBox()
        Me.GroupBoxAddinfo = New System.Windows.Forms.GroupBox()
        Me.RadioButtonCon3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAve = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBoxRC2Mode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUseLapD = New System.Windows.Forms.CheckBox()
        Me.ComboBoxTimeReadLanguage = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxET10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxET8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxET5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxET3 = New System.Windows.Forms.CheckBox()
        Me.ButtonMailTest = New System.Windows.Forms.Button()
        Me.CheckBoxTimeRead = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLapMail = New System.Windows.Forms.CheckBox()
        Me.TabPageData = New System.Windows.Forms.TabPage()
        Me.ComboBoxAutoDelete = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonDriverListEdit = New System.Windows.Forms.Button()
        Me.CheckBoxSecretMode = New System.Windows.Forms.CheckBox()
        Me.ButtonMasterExport = New System.Windows.Forms.Button()
        Me.ButtonDelData = New System.Windows.Forms.Button()
        Me.ButtonMasterImport = New System.Windows.Forms.Button()
        Me.TabPageSecurity = New System.Windows.Forms.TabPage()
        Me.GroupBoxNeedPasswd = New System.Windows.Forms.GroupBox()
        Me.CheckBoxRegisterName = New System.Windows.Forms.CheckBox()
        Me.CheckBoxApplicationShutdown = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialogTPImport = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.TabControlConfig.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxAddinfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPageData.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPageSecurity.SuspendLayout()
        Me.GroupBoxNeedPasswd.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        resources.ApplyResources(Me.ButtonOK, "ButtonOK")
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        resources.ApplyResources(Me.ButtonCancel, "ButtonCancel")
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBoxTrackName
        '
        resources.ApplyResources(Me.TextBoxTrackName, "TextBoxTrackName")
        Me.TextBoxTrackName.Name = "TextBoxTrackName"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBoxMinLap
        '
        resources.ApplyResources(Me.TextBoxMinLap, "TextBoxMinLap")
        Me.TextBoxMinLap.Name = "TextBoxMinLap"
        '
        'TextBoxMaxLap
        '
        resources.ApplyResources(Me.TextBoxMaxLap, "TextBoxMaxLap")
        Me.TextBoxMaxLap.Name = "TextBoxMaxLap"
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
        'RadioButtonStart
        '
        resources.ApplyResources(Me.RadioButtonStart, "RadioButtonStart")
        Me.RadioButtonStart.Name = "RadioButtonStart"
        Me.RadioButtonStart.TabStop = True
        Me.RadioButtonStart.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonToday)
        Me.GroupBox1.Controls.Add(Me.RadioButtonStart)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadioButtonToday
        '
        resources.ApplyResources(Me.RadioButtonToday, "RadioButtonToday")
        Me.RadioButtonToday.Name = "RadioButtonToday"
        Me.RadioButtonToday.TabStop = True
        Me.RadioButtonToday.UseVisualStyleBackColor = True
        '
        'TabControlConfig
        '
        resources.ApplyResources(Me.TabControlConfig, "TabControlConfig")
        Me.TabControlConfig.Controls.Add(Me.TabPage1)
        Me.TabControlConfig.Controls.Add(Me.TabPage2)
        Me.TabControlConfig.Controls.Add(Me.TabPageData)
        Me.TabControlConfig.Controls.Add(Me.TabPageSecurity)
        Me.TabControlConfig.Name = "TabControlConfig"
        Me.TabControlConfig.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LabelIpAdd)
        Me.TabPage1.Controls.Add(Me.TextBoxIpAdd)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBoxConfigPasswd)
        Me.TabPage1.Controls.Add(Me.LabelComPort)
        Me.TabPage1.Controls.Add(Me.ComboBoxComPort)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TextBoxTrackName)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBoxMaxLap)
        Me.TabPage1.Controls.Add(Me.TextBoxMinLap)
        Me.TabPage1.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LabelIpAdd
        '
        resources.ApplyResources(Me.LabelIpAdd, "LabelIpAdd")
        Me.LabelIpAdd.Name = "LabelIpAdd"
        '
        'TextBoxIpAdd
        '
        resources.ApplyResources(Me.TextBoxIpAdd, "TextBoxIpAdd")
        Me.TextBoxIpAdd.Name = "TextBoxIpAdd"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBoxConfigPasswd
        '
        resources.ApplyResources(Me.TextBoxConfigPasswd, "TextBoxConfigPasswd")
        Me.TextBoxConfigPasswd.Name = "TextBoxConfigPasswd"
        '
        'LabelComPort
        '
        resources.ApplyResources(Me.LabelComPort, "LabelComPort")
        Me.LabelComPort.Name = "LabelComPort"
        '
        'ComboBoxComPort
        '
        Me.ComboBoxComPort.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxComPort, "ComboBoxComPort")
        Me.ComboBoxComPort.Name = "ComboBoxComPort"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBoxILapMode)
        Me.TabPage2.Controls.Add(Me.CheckBoxClassResult)
        Me.TabPage2.Controls.Add(Me.GroupBoxAddinfo)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.CheckBoxRC2Mode)
        Me.TabPage2.Controls.Add(Me.CheckBoxUseLapD)
        Me.TabPage2.Controls.Add(Me.ComboBoxTimeReadLanguage)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.ButtonMailTest)
        Me.TabPage2.Controls.Add(Me.CheckBoxTimeRead)
        Me.TabPage2.Controls.Add(Me.CheckBoxLapMail)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBoxILapMode
        '
        resources.ApplyResources(Me.CheckBoxILapMode, "CheckBoxILapMode")
        Me.CheckBoxILapMode.Name = "CheckBoxILapMode"
        Me.CheckBoxILapMode.UseVisualStyleBackColor = True
        '
        'CheckBoxClassResult
        '
        resources.ApplyResources(Me.CheckBoxClassResult, "CheckBoxClassResult")
        Me.CheckBoxClassResult.Name = "CheckBoxClassResult"
        Me.CheckBoxClassResult.UseVisualStyleBackColor = True
        '
        'GroupBoxAddinfo
        '
        Me.GroupBoxAddinfo.Controls.Add(Me.RadioButtonCon3)
        Me.GroupBoxAddinfo.Controls.Add(Me.RadioButtonAve)
        resources.ApplyResources(Me.GroupBoxAddinfo, "GroupBoxAddinfo")
        Me.GroupBoxAddinfo.Name = "GroupBoxAddinfo"
        Me.GroupBoxAddinfo.TabStop = False
        '
        'RadioButtonCon3
        '
        resources.ApplyResources(Me.RadioButtonCon3, "RadioButtonCon3")
        Me.RadioButtonCon3.Name = "RadioButtonCon3"
        Me.RadioButtonCon3.TabStop = True
        Me.RadioButtonCon3.UseVisualStyleBackColor = True
        '
        'RadioButtonAve
        '
        resources.ApplyResources(Me.RadioButtonAve, "RadioButtonAve")
        Me.RadioButtonAve.Name = "RadioButtonAve"
        Me.RadioButtonAve.TabStop = True
        Me.RadioButtonAve.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'CheckBoxRC2Mode
        '
        resources.ApplyResources(Me.CheckBoxRC2Mode, "CheckBoxRC2Mode")
        Me.CheckBoxRC2Mode.Name = "CheckBoxRC2Mode"
        Me.CheckBoxRC2Mode.UseVisualStyleBackColor = True
        '
        'CheckBoxUseLapD
        '
        resources.ApplyResources(Me.CheckBoxUseLapD, "CheckBoxUseLapD")
        Me.CheckBoxUseLapD.Name = "CheckBoxUseLapD"
        Me.CheckBoxUseLapD.UseVisualStyleBackColor = True
        '
        'ComboBoxTimeReadLanguage
        '
        Me.ComboBoxTimeReadLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTimeReadLanguage.FormattingEnabled = True
        Me.ComboBoxTimeReadLanguage.Items.AddRange(New Object() {resources.GetString("ComboBoxTimeReadLanguage.Items"), resources.GetString("ComboBoxTimeReadLanguage.Items1")})
        resources.ApplyResources(Me.ComboBoxTimeReadLanguage, "ComboBoxTimeReadLanguage")
        Me.ComboBoxTimeReadLanguage.Name = "ComboBoxTimeReadLanguage"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxET10)
        Me.GroupBox2.Controls.Add(Me.CheckBoxET8)
        Me.GroupBox2.Controls.Add(Me.CheckBoxET5)
        Me.GroupBox2.Controls.Add(Me.CheckBoxET3)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBoxET10
        '
        resources.ApplyResources(Me.CheckBoxET10, "CheckBoxET10")
        Me.CheckBoxET10.Name = "CheckBoxET10"
        Me.CheckBoxET10.UseVisualStyleBackColor = True
        '
        'CheckBoxET8
        '
        resources.ApplyResources(Me.CheckBoxET8, "CheckBoxET8")
        Me.CheckBoxET8.Name = "CheckBoxET8"
        Me.CheckBoxET8.UseVisualStyleBackColor = True
        '
        'CheckBoxET5
        '
        resources.ApplyResources(Me.CheckBoxET5, "CheckBoxET5")
        Me.CheckBoxET5.Name = "CheckBoxET5"
        Me.CheckBoxET5.UseVisualStyleBackColor = True
        '
        'CheckBoxET3
        '
        resources.ApplyResources(Me.CheckBoxET3, "CheckBoxET3")
        Me.CheckBoxET3.Name = "CheckBoxET3"
        Me.CheckBoxET3.UseVisualStyleBackColor = True
        '
        'ButtonMailTest
        '
        resources.ApplyResources(Me.ButtonMailTest, "ButtonMailTest")
        Me.ButtonMailTest.Name = "ButtonMailTest"
        Me.ButtonMailTest.UseVisualStyleBackColor = True
        '
        'CheckBoxTimeRead
        '
        resources.ApplyResources(Me.CheckBoxTimeRead, "CheckBoxTimeRead")
        Me.CheckBoxTimeRead.Name = "CheckBoxTimeRead"
        Me.CheckBoxTimeRead.UseVisualStyleBackColor = True
        '
        'CheckBoxLapMail
        '
        resources.ApplyResources(Me.CheckBoxLapMail, "CheckBoxLapMail")
        Me.CheckBoxLapMail.Name = "CheckBoxLapMail"
        Me.CheckBoxLapMail.UseVisualStyleBackColor = True
        '
        'TabPageData
        '
        Me.TabPageData.Controls.Add(Me.ComboBoxAutoDelete)
        Me.TabPageData.Controls.Add(Me.Label6)
        Me.TabPageData.Controls.Add(Me.GroupBox3)
        Me.TabPageData.Controls.Add(Me.ButtonMasterExport)
        Me.TabPageData.Controls.Add(Me.ButtonDelData)
        Me.TabPageData.Controls.Add(Me.ButtonMasterImport)
        resources.ApplyResources(Me.TabPageData, "TabPageData")
        Me.TabPageData.Name = "TabPageData"
        Me.TabPageData.UseVisualStyleBackColor = True
        '
        'ComboBoxAutoDelete
        '
        Me.ComboBoxAutoDelete.FormattingEnabled = True
        Me.ComboBoxAutoDelete.Items.AddRange(New Object() {resources.GetString("ComboBoxAutoDelete.Items"), resources.GetString("ComboBoxAutoDelete.Items1"), resources.GetString("ComboBoxAutoDelete.Items2"), resources.GetString("ComboBoxAutoDelete.Items3"), resources.GetString("ComboBoxAutoDelete.Items4")})
        resources.ApplyResources(Me.ComboBoxAutoDelete, "ComboBoxAutoDelete")
        Me.ComboBoxAutoDelete.Name = "ComboBoxAutoDelete"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonDriverListEdit)
        Me.GroupBox3.Controls.Add(Me.CheckBoxSecretMode)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ButtonDriverListEdit
        '
        resources.ApplyResources(Me.ButtonDriverListEdit, "ButtonDriverListEdit")
        Me.ButtonDriverListEdit.Name = "ButtonDriverListEdit"
        Me.ButtonDriverListEdit.UseVisualStyleBackColor = True
        '
        'CheckBoxSecretMode
        '
        resources.ApplyResources(Me.CheckBoxSecretMode, "CheckBoxSecretMode")
        Me.CheckBoxSecretMode.Name = "CheckBoxSecretMode"
        Me.CheckBoxSecretMode.UseVisualStyleBackColor = True
        '
        'ButtonMasterExport
        '
        resources.ApplyResources(Me.ButtonMasterExport, "ButtonMasterExport")
        Me.ButtonMasterExport.Name = "ButtonMasterExport"
        Me.ButtonMasterExport.UseVisualStyleBackColor = True
        '
        'ButtonDelData
        '
        resources.ApplyResources(Me.ButtonDelData, "ButtonDelData")
        Me.ButtonDelData.Name = "ButtonDelData"
        Me.ButtonDelData.UseVisualStyleBackColor = True
        '
        'ButtonMasterImport
        '
        resources.ApplyResources(Me.ButtonMasterImport, "ButtonMasterImport")
        Me.ButtonMasterImport.Name = "ButtonMasterImport"
        Me.ButtonMasterImport.UseVisualStyleBackColor = True
        '
        'TabPageSecurity
        '
        Me.TabPageSecurity.Controls.Add(Me.GroupBoxNeedPasswd)
        resources.ApplyResources(Me.TabPageSecurity, "TabPageSecurity")
        Me.TabPageSecurity.Name = "TabPageSecurity"
        Me.TabPageSecurity.UseVisualStyleBackColor = True
        '
        'GroupBoxNeedPasswd
        '
        Me.GroupBoxNeedPasswd.Controls.Add(Me.CheckBoxRegisterName)
        Me.GroupBoxNeedPasswd.Controls.Add(Me.CheckBoxApplicationShutdown)
        resources.ApplyResources(Me.GroupBoxNeedPasswd, "GroupBoxNeedPasswd")
        Me.GroupBoxNeedPasswd.Name = "GroupBoxNeedPasswd"
        Me.GroupBoxNeedPasswd.TabStop = False
        '
        'CheckBoxRegisterName
        '
        resources.ApplyResources(Me.CheckBoxRegisterName, "CheckBoxRegisterName")
        Me.CheckBoxRegisterName.Name = "CheckBoxRegisterName"
        Me.CheckBoxRegisterName.UseVisualStyleBackColor = True
        '
        'CheckBoxApplicationShutdown
        '
        resources.ApplyResources(Me.CheckBoxApplicationShutdown, "CheckBoxApplicationShutdown")
        Me.CheckBoxApplicationShutdown.Name = "CheckBoxApplicationShutdown"
        Me.CheckBoxApplicationShutdown.UseVisualStyleBackColor = True
        '
        'OpenFileDialogTPImport
        '
        Me.OpenFileDialogTPImport.FileName = "TPData.txt"
        '
        'FormConfig
        '
        Me.AcceptButton = Me.ButtonOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.Controls.Add(Me.TabControlConfig)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormConfig"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControlConfig.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBoxAddinfo.ResumeLayout(False)
        Me.GroupBoxAddinfo.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPageData.ResumeLayout(False)
        Me.TabPageData.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPageSecurity.ResumeLayout(False)
        Me.GroupBoxNeedPasswd.ResumeLayout(False)
        Me.GroupBoxNeedPasswd.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTrackName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMinLap As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMaxLap As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonStart As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonToday As System.Windows.Forms.RadioButton
    Friend WithEvents TabControlConfig As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxLapMail As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTimeRead As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonMailTest As System.Windows.Forms.Button
    Friend WithEvents ComboBoxComPort As System.Windows.Forms.ComboBox
    Friend WithEvents LabelComPort As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxET10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxET8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxET5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxET3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxConfigPasswd As System.Windows.Forms.TextBox
    Friend WithEvents TabPageData As System.Windows.Forms.TabPage
    Friend WithEvents ButtonMasterImport As System.Windows.Forms.Button
    Friend WithEvents ButtonDelData As System.Windows.Forms.Button
    Friend WithEvents ButtonMasterExport As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogTPImport As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPageSecurity As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxNeedPasswd As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxRegisterName As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxApplicationShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxTimeReadLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxUseLapD As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonDriverListEdit As System.Windows.Forms.Button
    Friend WithEvents CheckBoxSecretMode As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRC2Mode As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxAddinfo As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonCon3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAve As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxClassResult As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxAutoDelete As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxILapMode As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxIpAdd As System.Windows.Forms.TextBox
    Friend WithEvents LabelIpAdd As System.Windows.Forms.Label
End Class
