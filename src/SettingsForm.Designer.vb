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
        Me.HeadingLabel = New System.Windows.Forms.Label
        Me.CtrlCheck = New System.Windows.Forms.CheckBox
        Me.ShiftCheck = New System.Windows.Forms.CheckBox
        Me.AltCheck = New System.Windows.Forms.CheckBox
        Me.KeyCombo = New System.Windows.Forms.ComboBox
        Me.NasalisedCheck = New System.Windows.Forms.CheckBox
        Me.SecondHeadingLabel = New System.Windows.Forms.Label
        Me.BalloonEnabledCheck = New System.Windows.Forms.CheckBox
        Me.Tabs = New System.Windows.Forms.TabControl
        Me.HotKeyPage = New System.Windows.Forms.TabPage
        Me.PictureIcon = New System.Windows.Forms.PictureBox
        Me.HotKeyIsCheck = New System.Windows.Forms.CheckBox
        Me.BalloonFootnoteLabel = New System.Windows.Forms.Label
        Me.BalloonDisplayCheck = New System.Windows.Forms.CheckBox
        Me.BalloonPage = New System.Windows.Forms.TabPage
        Me.BalloonGroup = New System.Windows.Forms.GroupBox
        Me.BalloonSizeLabel = New System.Windows.Forms.Label
        Me.BalloonUnitsLabel = New System.Windows.Forms.Label
        Me.BalloonTitleLabel = New System.Windows.Forms.Label
        Me.BalloonBodyLabel = New System.Windows.Forms.Label
        Me.BalloonHeaderLabel = New System.Windows.Forms.Label
        Me.BalloonLabelC = New System.Windows.Forms.Label
        Me.BalloonLabelB = New System.Windows.Forms.Label
        Me.BalloonLabelA = New System.Windows.Forms.Label
        Me.HotKeyCancelButton = New System.Windows.Forms.Button
        Me.BalloonCancelButton = New System.Windows.Forms.Button
        Me.MessageList = New System.Windows.Forms.ListView
        Me.FirstColumn = New System.Windows.Forms.ColumnHeader
        Me.SecondColumn = New System.Windows.Forms.ColumnHeader
        Me.ThirdColumn = New System.Windows.Forms.ColumnHeader
        Me.IconList = New System.Windows.Forms.ImageList(Me.components)
        Me.DismissButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.Tabs.SuspendLayout()
        Me.HotKeyPage.SuspendLayout()
        CType(Me.PictureIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BalloonPage.SuspendLayout()
        Me.BalloonGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.HeadingLabel.Location = New System.Drawing.Point(30, 69)
        Me.HeadingLabel.Name = "Label1"
        Me.HeadingLabel.Size = New System.Drawing.Size(166, 13)
        Me.HeadingLabel.TabIndex = 0
        Me.HeadingLabel.Text = "Invocation Requires Administrator"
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
        'SecondHeadingLabel
        '
        Me.SecondHeadingLabel.AutoSize = True
        Me.SecondHeadingLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.SecondHeadingLabel.Location = New System.Drawing.Point(30, 143)
        Me.SecondHeadingLabel.Name = "Label2"
        Me.SecondHeadingLabel.Size = New System.Drawing.Size(198, 13)
        Me.SecondHeadingLabel.TabIndex = 9
        Me.SecondHeadingLabel.Text = "Allow Nasalised Characters on Hotkeys"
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
        Me.Tabs.Controls.Add(Me.BalloonPage)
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
        Me.HotKeyPage.Controls.Add(Me.HeadingLabel)
        Me.HotKeyPage.Controls.Add(Me.BalloonEnabledCheck)
        Me.HotKeyPage.Controls.Add(Me.CtrlCheck)
        Me.HotKeyPage.Controls.Add(Me.SecondHeadingLabel)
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
        'BalloonPage
        '
        Me.BalloonPage.Controls.Add(Me.BalloonGroup)
        Me.BalloonPage.Controls.Add(Me.HotKeyCancelButton)
        Me.BalloonPage.Controls.Add(Me.BalloonCancelButton)
        Me.BalloonPage.Controls.Add(Me.MessageList)
        Me.BalloonPage.Location = New System.Drawing.Point(4, 22)
        Me.BalloonPage.Name = "TabPage2"
        Me.BalloonPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BalloonPage.Size = New System.Drawing.Size(330, 367)
        Me.BalloonPage.TabIndex = 1
        Me.BalloonPage.Text = "Dictionary Edit"
        Me.BalloonPage.UseVisualStyleBackColor = True
        '
        'BalloonGroup
        '
        Me.BalloonGroup.Controls.Add(Me.BalloonSizeLabel)
        Me.BalloonGroup.Controls.Add(Me.BalloonUnitsLabel)
        Me.BalloonGroup.Controls.Add(Me.BalloonTitleLabel)
        Me.BalloonGroup.Controls.Add(Me.BalloonBodyLabel)
        Me.BalloonGroup.Controls.Add(Me.BalloonHeaderLabel)
        Me.BalloonGroup.Controls.Add(Me.BalloonLabelC)
        Me.BalloonGroup.Controls.Add(Me.BalloonLabelB)
        Me.BalloonGroup.Controls.Add(Me.BalloonLabelA)
        Me.BalloonGroup.Location = New System.Drawing.Point(6, 233)
        Me.BalloonGroup.Name = "GroupBox1"
        Me.BalloonGroup.Size = New System.Drawing.Size(318, 129)
        Me.BalloonGroup.TabIndex = 3
        Me.BalloonGroup.TabStop = False
        Me.BalloonGroup.Text = "Name List"
        '
        'BalloonSizeLabel
        '
        Me.BalloonSizeLabel.AutoSize = True
        Me.BalloonSizeLabel.Location = New System.Drawing.Point(78, 103)
        Me.BalloonSizeLabel.Name = "Label14"
        Me.BalloonSizeLabel.Size = New System.Drawing.Size(62, 13)
        Me.BalloonSizeLabel.TabIndex = 7
        Me.BalloonSizeLabel.Text = "Search For"
        '
        'BalloonUnitsLabel
        '
        Me.BalloonUnitsLabel.AutoSize = True
        Me.BalloonUnitsLabel.Location = New System.Drawing.Point(14, 103)
        Me.BalloonUnitsLabel.Name = "Label13"
        Me.BalloonUnitsLabel.Size = New System.Drawing.Size(31, 13)
        Me.BalloonUnitsLabel.TabIndex = 6
        Me.BalloonUnitsLabel.Text = "Filter"
        '
        'BalloonTitleLabel
        '
        Me.BalloonTitleLabel.AutoSize = True
        Me.BalloonTitleLabel.Location = New System.Drawing.Point(78, 77)
        Me.BalloonTitleLabel.Name = "Label6"
        Me.BalloonTitleLabel.Size = New System.Drawing.Size(22, 13)
        Me.BalloonTitleLabel.TabIndex = 5
        Me.BalloonTitleLabel.Text = "Yes"
        '
        'BalloonBodyLabel
        '
        Me.BalloonBodyLabel.AutoSize = True
        Me.BalloonBodyLabel.Location = New System.Drawing.Point(78, 53)
        Me.BalloonBodyLabel.Name = "Label5"
        Me.BalloonBodyLabel.Size = New System.Drawing.Size(31, 13)
        Me.BalloonBodyLabel.TabIndex = 4
        Me.BalloonBodyLabel.Text = "Text"
        '
        'BalloonHeaderLabel
        '
        Me.BalloonHeaderLabel.AutoSize = True
        Me.BalloonHeaderLabel.Location = New System.Drawing.Point(78, 27)
        Me.BalloonHeaderLabel.Name = "Label4"
        Me.BalloonHeaderLabel.Size = New System.Drawing.Size(88, 13)
        Me.BalloonHeaderLabel.TabIndex = 3
        Me.BalloonHeaderLabel.Text = "Pairing ListCtrl+N"
        '
        'BalloonLabelC
        '
        Me.BalloonLabelC.AutoSize = True
        Me.BalloonLabelC.Location = New System.Drawing.Point(14, 77)
        Me.BalloonLabelC.Name = "Label3"
        Me.BalloonLabelC.Size = New System.Drawing.Size(47, 13)
        Me.BalloonLabelC.TabIndex = 2
        Me.BalloonLabelC.Text = "Switch:"
        '
        'BalloonLabelB
        '
        Me.BalloonLabelB.AutoSize = True
        Me.BalloonLabelB.Location = New System.Drawing.Point(14, 53)
        Me.BalloonLabelB.Name = "Label10"
        Me.BalloonLabelB.Size = New System.Drawing.Size(62, 13)
        Me.BalloonLabelB.TabIndex = 1
        Me.BalloonLabelB.Text = "Language:"
        '
        'BalloonLabelA
        '
        Me.BalloonLabelA.AutoSize = True
        Me.BalloonLabelA.Location = New System.Drawing.Point(14, 27)
        Me.BalloonLabelA.Name = "Label11"
        Me.BalloonLabelA.Size = New System.Drawing.Size(61, 13)
        Me.BalloonLabelA.TabIndex = 0
        Me.BalloonLabelA.Text = "Document"
        '
        'HotKeyCancelButton
        '
        Me.HotKeyCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.HotKeyCancelButton.Enabled = False
        Me.HotKeyCancelButton.Location = New System.Drawing.Point(87, 191)
        Me.HotKeyCancelButton.Name = "Button1"
        Me.HotKeyCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.HotKeyCancelButton.TabIndex = 2
        Me.HotKeyCancelButton.Text = "Properties"
        Me.HotKeyCancelButton.UseVisualStyleBackColor = True
        '
        'BalloonCancelButton
        '
        Me.BalloonCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BalloonCancelButton.Enabled = False
        Me.BalloonCancelButton.Location = New System.Drawing.Point(6, 191)
        Me.BalloonCancelButton.Name = "Button2"
        Me.BalloonCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.BalloonCancelButton.TabIndex = 1
        Me.BalloonCancelButton.Text = "Add New"
        Me.BalloonCancelButton.UseVisualStyleBackColor = True
        '
        'MessageList
        '
        Me.MessageList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn})
        Me.MessageList.HideSelection = False
        Me.MessageList.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.MessageList.Location = New System.Drawing.Point(6, 6)
        Me.MessageList.Name = "ListView1"
        Me.MessageList.Size = New System.Drawing.Size(318, 179)
        Me.MessageList.SmallImageList = Me.IconList
        Me.MessageList.StateImageList = Me.IconList
        Me.MessageList.TabIndex = 0
        Me.MessageList.UseCompatibleStateImageBehavior = False
        Me.MessageList.View = System.Windows.Forms.View.Details
        '
        'FirstColumn
        '
        Me.FirstColumn.Text = "Document Path/Name"
        Me.FirstColumn.Width = 110
        '
        'SecondColumn
        '
        Me.SecondColumn.Text = "Dictionary Edit"
        Me.SecondColumn.Width = 110
        '
        'ThirdColumn
        '
        Me.ThirdColumn.Text = "Language"
        Me.ThirdColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ThirdColumn.Width = 90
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
        Me.BalloonPage.ResumeLayout(False)
        Me.BalloonGroup.ResumeLayout(False)
        Me.BalloonGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents CtrlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ShiftCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AltCheck As System.Windows.Forms.CheckBox
    Friend WithEvents KeyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NasalisedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SecondHeadingLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonEnabledCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents HotKeyPage As System.Windows.Forms.TabPage
    Friend WithEvents BalloonPage As System.Windows.Forms.TabPage
    Friend WithEvents HotKeyCancelButton As System.Windows.Forms.Button
    Friend WithEvents BalloonCancelButton As System.Windows.Forms.Button
    Friend WithEvents MessageList As System.Windows.Forms.ListView
    Friend WithEvents FirstColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SecondColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ThirdColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents BalloonGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BalloonSizeLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonUnitsLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonTitleLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonBodyLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents BalloonLabelC As System.Windows.Forms.Label
    Friend WithEvents BalloonLabelB As System.Windows.Forms.Label
    Friend WithEvents BalloonLabelA As System.Windows.Forms.Label
    Friend WithEvents DismissButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents IconList As System.Windows.Forms.ImageList
    Friend WithEvents BalloonDisplayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BalloonFootnoteLabel As System.Windows.Forms.Label
    Friend WithEvents HotKeyIsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PictureIcon As System.Windows.Forms.PictureBox

End Class
