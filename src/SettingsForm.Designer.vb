<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Pairing List", "Pairing ListCtrl+N"}, "list.png")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.HotKeyFootnoteLabel = New System.Windows.Forms.Label
        Me.CtrlCheck = New System.Windows.Forms.CheckBox
        Me.ShiftCheck = New System.Windows.Forms.CheckBox
        Me.AltCheck = New System.Windows.Forms.CheckBox
        Me.KeyCombo = New System.Windows.Forms.ComboBox
        Me.NasalisedCheck = New System.Windows.Forms.CheckBox
        Me.NasalisedFootnoteLabel = New System.Windows.Forms.Label
        Me.BalloonEnabledCheck = New System.Windows.Forms.CheckBox
        Me.Tabs = New System.Windows.Forms.TabControl
        Me.HotKeyPage = New System.Windows.Forms.TabPage
        Me.PictureIcon = New System.Windows.Forms.PictureBox
        Me.HotKeyIsCheck = New System.Windows.Forms.CheckBox
        Me.BalloonFootnoteLabel = New System.Windows.Forms.Label
        Me.BalloonDisplayCheck = New System.Windows.Forms.CheckBox
        Me.DictionaryPage = New System.Windows.Forms.TabPage
        Me.NameListGroup = New System.Windows.Forms.GroupBox
        Me.FilterValueLabel = New System.Windows.Forms.Label
        Me.FilterLabel = New System.Windows.Forms.Label
        Me.SwitchValueLabel = New System.Windows.Forms.Label
        Me.LanguageValueLabel = New System.Windows.Forms.Label
        Me.DocumentValueLabel = New System.Windows.Forms.Label
        Me.SwitchLabel = New System.Windows.Forms.Label
        Me.LanguageLabel = New System.Windows.Forms.Label
        Me.DocumentLabel = New System.Windows.Forms.Label
        Me.PropertiesButton = New System.Windows.Forms.Button
        Me.AddNewButton = New System.Windows.Forms.Button
        Me.DocumentList = New System.Windows.Forms.ListView
        Me.DocumentColumn = New System.Windows.Forms.ColumnHeader
        Me.DictionaryColumn = New System.Windows.Forms.ColumnHeader
        Me.LanguageColumn = New System.Windows.Forms.ColumnHeader
        Me.IconList = New System.Windows.Forms.ImageList(Me.components)
        Me.DismissButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.Tabs.SuspendLayout()
        Me.HotKeyPage.SuspendLayout()
        CType(Me.PictureIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DictionaryPage.SuspendLayout()
        Me.NameListGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'HotKeyFootnoteLabel
        '
        Me.HotKeyFootnoteLabel.AutoSize = True
        Me.HotKeyFootnoteLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.HotKeyFootnoteLabel.Location = New System.Drawing.Point(30, 69)
        Me.HotKeyFootnoteLabel.Name = "Label1"
        Me.HotKeyFootnoteLabel.Size = New System.Drawing.Size(166, 13)
        Me.HotKeyFootnoteLabel.TabIndex = 0
        Me.HotKeyFootnoteLabel.Text = "Invocation Requires Administrator"
        '
        'CtrlCheck
        '
        Me.CtrlCheck.AutoSize = True
        Me.CtrlCheck.Location = New System.Drawing.Point(33, 49)
        Me.CtrlCheck.Name = "CheckBox1"
        Me.CtrlCheck.Size = New System.Drawing.Size(44, 17)
        Me.CtrlCheck.TabIndex = 1
        Me.CtrlCheck.Text = "Ctrl"
        Me.CtrlCheck.UseVisualStyleBackColor = True
        '
        'ShiftCheck
        '
        Me.ShiftCheck.AutoSize = True
        Me.ShiftCheck.Location = New System.Drawing.Point(82, 49)
        Me.ShiftCheck.Name = "CheckBox2"
        Me.ShiftCheck.Size = New System.Drawing.Size(50, 17)
        Me.ShiftCheck.TabIndex = 2
        Me.ShiftCheck.Text = "Shift"
        Me.ShiftCheck.UseVisualStyleBackColor = True
        '
        'AltCheck
        '
        Me.AltCheck.AutoSize = True
        Me.AltCheck.Location = New System.Drawing.Point(133, 49)
        Me.AltCheck.Name = "CheckBox3"
        Me.AltCheck.Size = New System.Drawing.Size(40, 17)
        Me.AltCheck.TabIndex = 3
        Me.AltCheck.Text = "Alt"
        Me.AltCheck.UseVisualStyleBackColor = True
        '
        'KeyCombo
        '
        Me.KeyCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KeyCombo.FormattingEnabled = True
        Me.KeyCombo.Items.AddRange(New Object() {"F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "F17", "F18", "F19", "F20", "F21", "F22", "F23", "F24", ResourceStrings.GetString(-812104214), ResourceStrings.GetString(-812104222)})
        Me.KeyCombo.Location = New System.Drawing.Point(178, 45)
        Me.KeyCombo.Name = "ComboBox1"
        Me.KeyCombo.Size = New System.Drawing.Size(96, 21)
        Me.KeyCombo.Sorted = True
        Me.KeyCombo.TabIndex = 4
        '
        'NasalisedCheck
        '
        Me.NasalisedCheck.AutoSize = True
        Me.NasalisedCheck.Location = New System.Drawing.Point(19, 123)
        Me.NasalisedCheck.Name = "CheckBox4"
        Me.NasalisedCheck.Size = New System.Drawing.Size(113, 17)
        Me.NasalisedCheck.TabIndex = 6
        Me.NasalisedCheck.Text = "Intelligent Mapping"
        Me.NasalisedCheck.UseVisualStyleBackColor = True
        '
        'NasalisedFootnoteLabel
        '
        Me.NasalisedFootnoteLabel.AutoSize = True
        Me.NasalisedFootnoteLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.NasalisedFootnoteLabel.Location = New System.Drawing.Point(30, 143)
        Me.NasalisedFootnoteLabel.Name = "Label2"
        Me.NasalisedFootnoteLabel.Size = New System.Drawing.Size(198, 13)
        Me.NasalisedFootnoteLabel.TabIndex = 9
        Me.NasalisedFootnoteLabel.Text = "Allow Nasalised Characters on Hotkeys"
        '
        'BalloonEnabledCheck
        '
        Me.BalloonEnabledCheck.AutoSize = True
        Me.BalloonEnabledCheck.Location = New System.Drawing.Point(19, 256)
        Me.BalloonEnabledCheck.Name = "CheckBox5"
        Me.BalloonEnabledCheck.Size = New System.Drawing.Size(233, 17)
        Me.BalloonEnabledCheck.TabIndex = 10
        Me.BalloonEnabledCheck.Text = "Show Balloon Tooltips (can activate crashes)"
        Me.BalloonEnabledCheck.UseVisualStyleBackColor = True
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.HotKeyPage)
        Me.Tabs.Controls.Add(Me.DictionaryPage)
        Me.Tabs.Location = New System.Drawing.Point(12, 12)
        Me.Tabs.Name = "TabControl1"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(338, 393)
        Me.Tabs.TabIndex = 12
        '
        'HotKeyPage
        '
        Me.HotKeyPage.Controls.Add(Me.PictureIcon)
        Me.HotKeyPage.Controls.Add(Me.HotKeyIsCheck)
        Me.HotKeyPage.Controls.Add(Me.BalloonFootnoteLabel)
        Me.HotKeyPage.Controls.Add(Me.BalloonDisplayCheck)
        Me.HotKeyPage.Controls.Add(Me.KeyCombo)
        Me.HotKeyPage.Controls.Add(Me.HotKeyFootnoteLabel)
        Me.HotKeyPage.Controls.Add(Me.BalloonEnabledCheck)
        Me.HotKeyPage.Controls.Add(Me.CtrlCheck)
        Me.HotKeyPage.Controls.Add(Me.NasalisedFootnoteLabel)
        Me.HotKeyPage.Controls.Add(Me.ShiftCheck)
        Me.HotKeyPage.Controls.Add(Me.AltCheck)
        Me.HotKeyPage.Controls.Add(Me.NasalisedCheck)
        Me.HotKeyPage.Location = New System.Drawing.Point(4, 22)
        Me.HotKeyPage.Name = "TabPage1"
        Me.HotKeyPage.Padding = New System.Windows.Forms.Padding(3)
        Me.HotKeyPage.Size = New System.Drawing.Size(330, 367)
        Me.HotKeyPage.TabIndex = 0
        Me.HotKeyPage.Text = "Main Window"
        Me.HotKeyPage.UseVisualStyleBackColor = True
        '
        'PictureIcon
        '
        Me.PictureIcon.Image = ImageResources.GetBitmap05()
        Me.PictureIcon.Location = New System.Drawing.Point(33, 164)
        Me.PictureIcon.Name = "PictureBox1"
        Me.PictureIcon.Size = New System.Drawing.Size(106, 31)
        Me.PictureIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureIcon.TabIndex = 16
        Me.PictureIcon.TabStop = False
        '
        'HotKeyIsCheck
        '
        Me.HotKeyIsCheck.AutoSize = True
        Me.HotKeyIsCheck.Location = New System.Drawing.Point(19, 26)
        Me.HotKeyIsCheck.Name = "CheckBox7"
        Me.HotKeyIsCheck.Size = New System.Drawing.Size(161, 17)
        Me.HotKeyIsCheck.TabIndex = 15
        Me.HotKeyIsCheck.Text = "Enable Hotkey (Ins At Screen)"
        Me.HotKeyIsCheck.UseVisualStyleBackColor = True
        '
        'BalloonFootnoteLabel
        '
        Me.BalloonFootnoteLabel.AutoSize = True
        Me.BalloonFootnoteLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.BalloonFootnoteLabel.Location = New System.Drawing.Point(30, 299)
        Me.BalloonFootnoteLabel.Name = "Label8"
        Me.BalloonFootnoteLabel.Size = New System.Drawing.Size(155, 13)
        Me.BalloonFootnoteLabel.TabIndex = 14
        Me.BalloonFootnoteLabel.Text = "Balloon Timeout (Milliseconds)"
        '
        'BalloonDisplayCheck
        '
        Me.BalloonDisplayCheck.AutoSize = True
        Me.BalloonDisplayCheck.Location = New System.Drawing.Point(19, 279)
        Me.BalloonDisplayCheck.Name = "CheckBox6"
        Me.BalloonDisplayCheck.Size = New System.Drawing.Size(236, 17)
        Me.BalloonDisplayCheck.TabIndex = 12
        Me.BalloonDisplayCheck.Text = "Show Balloon Tooltips (can activate crashes)"
        Me.BalloonDisplayCheck.UseVisualStyleBackColor = True
        '
        'DictionaryPage
        '
        Me.DictionaryPage.Controls.Add(Me.NameListGroup)
        Me.DictionaryPage.Controls.Add(Me.PropertiesButton)
        Me.DictionaryPage.Controls.Add(Me.AddNewButton)
        Me.DictionaryPage.Controls.Add(Me.DocumentList)
        Me.DictionaryPage.Location = New System.Drawing.Point(4, 22)
        Me.DictionaryPage.Name = "TabPage2"
        Me.DictionaryPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DictionaryPage.Size = New System.Drawing.Size(330, 367)
        Me.DictionaryPage.TabIndex = 1
        Me.DictionaryPage.Text = "Dictionary Edit"
        Me.DictionaryPage.UseVisualStyleBackColor = True
        '
        'NameListGroup
        '
        Me.NameListGroup.Controls.Add(Me.FilterValueLabel)
        Me.NameListGroup.Controls.Add(Me.FilterLabel)
        Me.NameListGroup.Controls.Add(Me.SwitchValueLabel)
        Me.NameListGroup.Controls.Add(Me.LanguageValueLabel)
        Me.NameListGroup.Controls.Add(Me.DocumentValueLabel)
        Me.NameListGroup.Controls.Add(Me.SwitchLabel)
        Me.NameListGroup.Controls.Add(Me.LanguageLabel)
        Me.NameListGroup.Controls.Add(Me.DocumentLabel)
        Me.NameListGroup.Location = New System.Drawing.Point(6, 233)
        Me.NameListGroup.Name = "GroupBox1"
        Me.NameListGroup.Size = New System.Drawing.Size(318, 129)
        Me.NameListGroup.TabIndex = 3
        Me.NameListGroup.TabStop = False
        Me.NameListGroup.Text = "Name List"
        '
        'FilterValueLabel
        '
        Me.FilterValueLabel.AutoSize = True
        Me.FilterValueLabel.Location = New System.Drawing.Point(78, 103)
        Me.FilterValueLabel.Name = "Label14"
        Me.FilterValueLabel.Size = New System.Drawing.Size(62, 13)
        Me.FilterValueLabel.TabIndex = 7
        Me.FilterValueLabel.Text = "Search For"
        '
        'FilterLabel
        '
        Me.FilterLabel.AutoSize = True
        Me.FilterLabel.Location = New System.Drawing.Point(14, 103)
        Me.FilterLabel.Name = "Label13"
        Me.FilterLabel.Size = New System.Drawing.Size(31, 13)
        Me.FilterLabel.TabIndex = 6
        Me.FilterLabel.Text = "Filter"
        '
        'SwitchValueLabel
        '
        Me.SwitchValueLabel.AutoSize = True
        Me.SwitchValueLabel.Location = New System.Drawing.Point(78, 77)
        Me.SwitchValueLabel.Name = "Label6"
        Me.SwitchValueLabel.Size = New System.Drawing.Size(22, 13)
        Me.SwitchValueLabel.TabIndex = 5
        Me.SwitchValueLabel.Text = "Yes"
        '
        'LanguageValueLabel
        '
        Me.LanguageValueLabel.AutoSize = True
        Me.LanguageValueLabel.Location = New System.Drawing.Point(78, 53)
        Me.LanguageValueLabel.Name = "Label5"
        Me.LanguageValueLabel.Size = New System.Drawing.Size(31, 13)
        Me.LanguageValueLabel.TabIndex = 4
        Me.LanguageValueLabel.Text = "Text"
        '
        'DocumentValueLabel
        '
        Me.DocumentValueLabel.AutoSize = True
        Me.DocumentValueLabel.Location = New System.Drawing.Point(78, 27)
        Me.DocumentValueLabel.Name = "Label4"
        Me.DocumentValueLabel.Size = New System.Drawing.Size(88, 13)
        Me.DocumentValueLabel.TabIndex = 3
        Me.DocumentValueLabel.Text = "Pairing ListCtrl+N"
        '
        'SwitchLabel
        '
        Me.SwitchLabel.AutoSize = True
        Me.SwitchLabel.Location = New System.Drawing.Point(14, 77)
        Me.SwitchLabel.Name = "Label3"
        Me.SwitchLabel.Size = New System.Drawing.Size(47, 13)
        Me.SwitchLabel.TabIndex = 2
        Me.SwitchLabel.Text = "Switch:"
        '
        'LanguageLabel
        '
        Me.LanguageLabel.AutoSize = True
        Me.LanguageLabel.Location = New System.Drawing.Point(14, 53)
        Me.LanguageLabel.Name = "Label10"
        Me.LanguageLabel.Size = New System.Drawing.Size(62, 13)
        Me.LanguageLabel.TabIndex = 1
        Me.LanguageLabel.Text = "Language:"
        '
        'DocumentLabel
        '
        Me.DocumentLabel.AutoSize = True
        Me.DocumentLabel.Location = New System.Drawing.Point(14, 27)
        Me.DocumentLabel.Name = "Label11"
        Me.DocumentLabel.Size = New System.Drawing.Size(61, 13)
        Me.DocumentLabel.TabIndex = 0
        Me.DocumentLabel.Text = "Document"
        '
        'PropertiesButton
        '
        Me.PropertiesButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.PropertiesButton.Enabled = False
        Me.PropertiesButton.Location = New System.Drawing.Point(87, 191)
        Me.PropertiesButton.Name = "Button1"
        Me.PropertiesButton.Size = New System.Drawing.Size(75, 23)
        Me.PropertiesButton.TabIndex = 2
        Me.PropertiesButton.Text = "Properties"
        Me.PropertiesButton.UseVisualStyleBackColor = True
        '
        'AddNewButton
        '
        Me.AddNewButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AddNewButton.Enabled = False
        Me.AddNewButton.Location = New System.Drawing.Point(6, 191)
        Me.AddNewButton.Name = "Button2"
        Me.AddNewButton.Size = New System.Drawing.Size(75, 23)
        Me.AddNewButton.TabIndex = 1
        Me.AddNewButton.Text = "Add New"
        Me.AddNewButton.UseVisualStyleBackColor = True
        '
        'DocumentList
        '
        Me.DocumentList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.DocumentColumn, Me.DictionaryColumn, Me.LanguageColumn})
        Me.DocumentList.HideSelection = False
        Me.DocumentList.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.DocumentList.Location = New System.Drawing.Point(6, 6)
        Me.DocumentList.Name = "ListView1"
        Me.DocumentList.Size = New System.Drawing.Size(318, 179)
        Me.DocumentList.SmallImageList = Me.IconList
        Me.DocumentList.StateImageList = Me.IconList
        Me.DocumentList.TabIndex = 0
        Me.DocumentList.UseCompatibleStateImageBehavior = False
        Me.DocumentList.View = System.Windows.Forms.View.Details
        '
        'DocumentColumn
        '
        Me.DocumentColumn.Text = "Document Path/Name"
        Me.DocumentColumn.Width = 110
        '
        'DictionaryColumn
        '
        Me.DictionaryColumn.Text = "Dictionary Edit"
        Me.DictionaryColumn.Width = 110
        '
        'LanguageColumn
        '
        Me.LanguageColumn.Text = "Language"
        Me.LanguageColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LanguageColumn.Width = 90
        '
        'IconList
        '
        Me.IconList.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconList.TransparentColor = System.Drawing.Color.Transparent
        Me.IconList.Images.SetKeyName(0, "list.png")
        '
        'DismissButton
        '
        Me.DismissButton.Location = New System.Drawing.Point(275, 417)
        Me.DismissButton.Name = "Button3"
        Me.DismissButton.Size = New System.Drawing.Size(75, 23)
        Me.DismissButton.TabIndex = 13
        Me.DismissButton.Text = "Cancel"
        Me.DismissButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(194, 417)
        Me.SaveButton.Name = "Button4"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 14
        Me.SaveButton.Text = "Accept"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 452)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.DismissButton)
        Me.Controls.Add(Me.Tabs)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AboutBox1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.Tabs.ResumeLayout(False)
        Me.HotKeyPage.ResumeLayout(False)
        Me.HotKeyPage.PerformLayout()
        CType(Me.PictureIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DictionaryPage.ResumeLayout(False)
        Me.NameListGroup.ResumeLayout(False)
        Me.NameListGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HotKeyFootnoteLabel As System.Windows.Forms.Label
    Friend WithEvents CtrlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ShiftCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AltCheck As System.Windows.Forms.CheckBox
    Friend WithEvents KeyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NasalisedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NasalisedFootnoteLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonEnabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents HotKeyPage As System.Windows.Forms.TabPage
    Friend WithEvents DictionaryPage As System.Windows.Forms.TabPage
    Friend WithEvents PropertiesButton As System.Windows.Forms.Button
    Friend WithEvents AddNewButton As System.Windows.Forms.Button
    Friend WithEvents DocumentList As System.Windows.Forms.ListView
    Friend WithEvents DocumentColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents DictionaryColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents LanguageColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents NameListGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FilterValueLabel As System.Windows.Forms.Label
    Friend WithEvents FilterLabel As System.Windows.Forms.Label
    Friend WithEvents SwitchValueLabel As System.Windows.Forms.Label
    Friend WithEvents LanguageValueLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentValueLabel As System.Windows.Forms.Label
    Friend WithEvents SwitchLabel As System.Windows.Forms.Label
    Friend WithEvents LanguageLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentLabel As System.Windows.Forms.Label
    Friend WithEvents DismissButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents IconList As System.Windows.Forms.ImageList
    Friend WithEvents BalloonDisplayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BalloonFootnoteLabel As System.Windows.Forms.Label
    Friend WithEvents HotKeyIsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PictureIcon As System.Windows.Forms.PictureBox

End Class
