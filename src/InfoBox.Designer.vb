<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoBox
    Inherits System.Windows.Forms.Form

    'Form `nun üzerine birşey bırakmayı geçersiz kılarak dispose işlemini sürdürür.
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

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gerekli
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(InfoBox))
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.InfoText = New System.Windows.Forms.Label()
        Me.AppInfoLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.VersionText = New System.Windows.Forms.Label()
        Me.ButtonLabel = New System.Windows.Forms.Label()
        Me.Message = New System.Windows.Forms.Label()
        Me.UpdateButton = New System.Windows.Forms.PictureBox()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.WindowControlBox.SuspendLayout()
        CType(Me.UpdateButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WindowControlBox
        '
        Me.WindowControlBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.WindowControlBox.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.WindowControlBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseWindow, Me.MinimizeWindow, Me.WindowLabel})
        Me.WindowControlBox.Location = New System.Drawing.Point(0, 0)
        Me.WindowControlBox.Name = "WindowControlBox"
        Me.WindowControlBox.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.WindowControlBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WindowControlBox.Size = New System.Drawing.Size(675, 25)
        Me.WindowControlBox.TabIndex = 3
        Me.WindowControlBox.Text = "Pencere denetim kutusu"
        '
        'WindowLabel
        '
        Me.WindowLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.WindowLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.WindowLabel.ForeColor = System.Drawing.Color.LightGray
        Me.WindowLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.WindowLabel.Name = "WindowLabel"
        Me.WindowLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WindowLabel.Size = New System.Drawing.Size(88, 22)
        Me.WindowLabel.Text = "PADOBASRUB"
        '
        'InfoText
        '
        Me.InfoText.AutoSize = True
        Me.InfoText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.InfoText.Location = New System.Drawing.Point(12, 36)
        Me.InfoText.Name = "InfoText"
        Me.InfoText.Size = New System.Drawing.Size(663, 198)
        Me.InfoText.TabIndex = 4
        Me.InfoText.Text = resources.GetString("InfoText.Text")
        '
        'AppInfoLabel
        '
        Me.AppInfoLabel.AutoSize = True
        Me.AppInfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AppInfoLabel.Location = New System.Drawing.Point(12, 246)
        Me.AppInfoLabel.Name = "AppInfoLabel"
        Me.AppInfoLabel.Size = New System.Drawing.Size(132, 18)
        Me.AppInfoLabel.TabIndex = 6
        Me.AppInfoLabel.Text = "Uygulama Bilgisi"
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(12, 274)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(56, 36)
        Me.VersionLabel.TabIndex = 7
        Me.VersionLabel.Text = "Sürüm:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'VersionText
        '
        Me.VersionText.AutoSize = True
        Me.VersionText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VersionText.Location = New System.Drawing.Point(64, 274)
        Me.VersionText.Name = "VersionText"
        Me.VersionText.Size = New System.Drawing.Size(13, 18)
        Me.VersionText.TabIndex = 8
        Me.VersionText.Text = "-"
        '
        'ButtonLabel
        '
        Me.ButtonLabel.AutoSize = True
        Me.ButtonLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.ButtonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ButtonLabel.Location = New System.Drawing.Point(38, 307)
        Me.ButtonLabel.Name = "ButtonLabel"
        Me.ButtonLabel.Size = New System.Drawing.Size(66, 18)
        Me.ButtonLabel.TabIndex = 10
        Me.ButtonLabel.Text = "Güncelle"
        '
        'Message
        '
        Me.Message.AutoSize = True
        Me.Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Message.Location = New System.Drawing.Point(136, 307)
        Me.Message.Name = "Message"
        Me.Message.Size = New System.Drawing.Size(13, 18)
        Me.Message.TabIndex = 11
        Me.Message.Text = "-"
        '
        'UpdateButton
        '
        Me.UpdateButton.Image = My.Resources.Resources.Button
        Me.UpdateButton.Location = New System.Drawing.Point(15, 299)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(115, 32)
        Me.UpdateButton.TabIndex = 9
        Me.UpdateButton.TabStop = False
        '
        'CloseWindow
        '
        Me.CloseWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseWindow.Image = My.Resources.Resources.Close
        Me.CloseWindow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseWindow.Name = "CloseWindow"
        Me.CloseWindow.Size = New System.Drawing.Size(23, 22)
        Me.CloseWindow.Text = "Kapat"
        '
        'MinimizeWindow
        '
        Me.MinimizeWindow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MinimizeWindow.Image = My.Resources.Resources.Minimize
        Me.MinimizeWindow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MinimizeWindow.Name = "MinimizeWindow"
        Me.MinimizeWindow.Size = New System.Drawing.Size(23, 22)
        Me.MinimizeWindow.Text = "Küçült"
        '
        'InfoBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(675, 341)
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.ButtonLabel)
        Me.Controls.Add(Me.UpdateButton)
        Me.Controls.Add(Me.VersionText)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.AppInfoLabel)
        Me.Controls.Add(Me.InfoText)
        Me.Controls.Add(Me.WindowControlBox)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InfoBox"
        Me.Opacity = 0.95R
        Me.Text = "Bilgi"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        CType(Me.UpdateButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WindowControlBox As ToolStrip
    Friend WithEvents CloseWindow As ToolStripButton
    Friend WithEvents MinimizeWindow As ToolStripButton
    Friend WithEvents WindowLabel As ToolStripLabel
    Friend WithEvents InfoText As Label
    Friend WithEvents AppInfoLabel As Label
    Friend WithEvents VersionLabel As Label
    Friend WithEvents VersionText As Label
    Friend WithEvents UpdateButton As PictureBox
    Friend WithEvents ButtonLabel As Label
    Friend WithEvents Message As Label
End Class
