<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PADOBASRUB
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PADOBASRUB))
        Me.WebPages = New System.Windows.Forms.RichTextBox()
        Me.WindowControlBox = New System.Windows.Forms.ToolStrip()
        Me.CloseWindow = New System.Windows.Forms.ToolStripButton()
        Me.MinimizeWindow = New System.Windows.Forms.ToolStripButton()
        Me.SpacerLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Info = New System.Windows.Forms.ToolStripButton()
        Me.GoToPage = New System.Windows.Forms.ToolStripButton()
        Me.WindowLabel = New System.Windows.Forms.ToolStripLabel()
        Me.AddressBox = New System.Windows.Forms.ToolStripTextBox()
        Me.WindowControlBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebPages
        '
        Me.WebPages.BackColor = System.Drawing.Color.Gray
        Me.WebPages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WebPages.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.WebPages.ForeColor = System.Drawing.Color.LightGray
        Me.WebPages.Location = New System.Drawing.Point(12, 99)
        Me.WebPages.Name = "WebPages"
        Me.WebPages.ReadOnly = True
        Me.WebPages.ShortcutsEnabled = False
        Me.WebPages.Size = New System.Drawing.Size(896, 482)
        Me.WebPages.TabIndex = 1
        Me.WebPages.Text = ""
        '
        'WindowControlBox
        '
        Me.WindowControlBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.WindowControlBox.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.WindowControlBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseWindow, Me.MinimizeWindow, Me.SpacerLabel, Me.Info, Me.GoToPage, Me.WindowLabel, Me.AddressBox})
        Me.WindowControlBox.Location = New System.Drawing.Point(0, 0)
        Me.WindowControlBox.Name = "WindowControlBox"
        Me.WindowControlBox.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.WindowControlBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WindowControlBox.Size = New System.Drawing.Size(920, 25)
        Me.WindowControlBox.TabIndex = 2
        Me.WindowControlBox.Text = "Pencere denetim kutusu"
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
        'SpacerLabel
        '
        Me.SpacerLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.SpacerLabel.Name = "SpacerLabel"
        Me.SpacerLabel.Size = New System.Drawing.Size(44, 22)
        Me.SpacerLabel.Text = "         "
        '
        'Info
        '
        Me.Info.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Info.Image = My.Resources.Resources.Info
        Me.Info.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(23, 22)
        Me.Info.Text = "Bilgi"
        Me.Info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GoToPage
        '
        Me.GoToPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GoToPage.Image = My.Resources.Resources.RunCode
        Me.GoToPage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GoToPage.Name = "GoToPage"
        Me.GoToPage.Size = New System.Drawing.Size(23, 22)
        Me.GoToPage.Text = "Sayfaya git"
        Me.GoToPage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'AddressBox
        '
        Me.AddressBox.BackColor = System.Drawing.Color.DimGray
        Me.AddressBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AddressBox.ForeColor = System.Drawing.Color.LightGray
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddressBox.Size = New System.Drawing.Size(500, 25)
        Me.AddressBox.TextBox.MinimumSize = New System.Drawing.Size(500, 0)
        '
        'PADOBASRUB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImage = My.Resources.Resources.PADOBASRUB_Background1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(920, 593)
        Me.Controls.Add(Me.WindowControlBox)
        Me.Controls.Add(Me.WebPages)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PADOBASRUB"
        Me.Opacity = 0.95R
        Me.Text = "PADOBASRUB"
        Me.WindowControlBox.ResumeLayout(False)
        Me.WindowControlBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebPages As RichTextBox
    Friend WithEvents WindowControlBox As ToolStrip
    Friend WithEvents CloseWindow As ToolStripButton
    Friend WithEvents MinimizeWindow As ToolStripButton
    Friend WithEvents SpacerLabel As ToolStripLabel
    Friend WithEvents GoToPage As ToolStripButton
    Friend WithEvents WindowLabel As ToolStripLabel
    Friend WithEvents AddressBox As ToolStripTextBox
    Friend WithEvents Info As System.Windows.Forms.ToolStripButton
End Class
