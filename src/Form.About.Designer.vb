<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FloatingToolbarForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FloatingToolbarForm))
        Me.LogoBox = New System.Windows.Forms.PictureBox
        Me.DragHandle = New System.Windows.Forms.PictureBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CloseBox = New System.Windows.Forms.PictureBox
        Me.PinBox = New System.Windows.Forms.PictureBox
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DragHandle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PinBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoBox
        '
        Me.LogoBox.BackColor = System.Drawing.Color.White
        Me.LogoBox.Image = ImageResources.GetBitmap04()
        Me.LogoBox.Location = New System.Drawing.Point(1, 22)
        Me.LogoBox.Name = "LogoBox"
        Me.LogoBox.Size = New System.Drawing.Size(518, 173)
        Me.LogoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LogoBox.TabIndex = 0
        Me.LogoBox.TabStop = False
        '
        'DragHandle
        '
        Me.DragHandle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DragHandle.BackColor = System.Drawing.Color.White
        Me.DragHandle.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.DragHandle.Image = ImageResources.GetBitmap12()
        Me.DragHandle.Location = New System.Drawing.Point(130, 0)
        Me.DragHandle.Name = "DragHandle"
        Me.DragHandle.Size = New System.Drawing.Size(346, 21)
        Me.DragHandle.TabIndex = 1
        Me.DragHandle.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TitleLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(-2, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(149, 21)
        Me.TitleLabel.TabIndex = 2
        Me.TitleLabel.Text = "About KeyHelp"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseBox
        '
        Me.CloseBox.Image = ImageResources.GetBitmap03()
        Me.CloseBox.Location = New System.Drawing.Point(501, 3)
        Me.CloseBox.Name = "CloseBox"
        Me.CloseBox.Size = New System.Drawing.Size(15, 15)
        Me.CloseBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CloseBox.TabIndex = 3
        Me.CloseBox.TabStop = False
        '
        'PinBox
        '
        Me.PinBox.Image = ImageResources.GetBitmap09()
        Me.PinBox.Location = New System.Drawing.Point(482, 3)
        Me.PinBox.Name = "PinBox"
        Me.PinBox.Size = New System.Drawing.Size(15, 15)
        Me.PinBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PinBox.TabIndex = 4
        Me.PinBox.TabStop = False
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 196)
        Me.Controls.Add(Me.PinBox)
        Me.Controls.Add(Me.CloseBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.DragHandle)
        Me.Controls.Add(Me.LogoBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "About"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "About KeyHelp"
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DragHandle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PinBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents DragHandle As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CloseBox As System.Windows.Forms.PictureBox
    Friend WithEvents PinBox As System.Windows.Forms.PictureBox
End Class
