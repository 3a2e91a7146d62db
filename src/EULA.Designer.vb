<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EULA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EULA))
        Me.btnRunProgram = New System.Windows.Forms.Button()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.RichTextBoxEULA = New System.Windows.Forms.RichTextBox()
        Me.CheckBoxAcceptEULA = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.CheckBoxDesktopShortcut = New System.Windows.Forms.CheckBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.LogoBox = New System.Windows.Forms.PictureBox()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRunProgram
        '
        Me.btnRunProgram.Enabled = False
        Me.btnRunProgram.Location = New System.Drawing.Point(296, 266)
        Me.btnRunProgram.Name = "btnRunProgram"
        Me.btnRunProgram.Size = New System.Drawing.Size(83, 23)
        Me.btnRunProgram.TabIndex = 1
        Me.btnRunProgram.Text = "Run Program"
        Me.btnRunProgram.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(385, 266)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 2
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'RichTextBoxEULA
        '
        Me.RichTextBoxEULA.Location = New System.Drawing.Point(126, 12)
        Me.RichTextBoxEULA.Name = "RichTextBoxEULA"
        Me.RichTextBoxEULA.Size = New System.Drawing.Size(334, 248)
        Me.RichTextBoxEULA.TabIndex = 4
        Me.RichTextBoxEULA.Text = resources.GetString("RichTextBoxEULA.Text")
        '
        'CheckBoxAcceptEULA
        '
        Me.CheckBoxAcceptEULA.AutoSize = True
        Me.CheckBoxAcceptEULA.Location = New System.Drawing.Point(177, 270)
        Me.CheckBoxAcceptEULA.Name = "CheckBoxAcceptEULA"
        Me.CheckBoxAcceptEULA.Size = New System.Drawing.Size(91, 17)
        Me.CheckBoxAcceptEULA.TabIndex = 5
        Me.CheckBoxAcceptEULA.Text = "Accept EULA"
        Me.CheckBoxAcceptEULA.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CheckBoxDesktopShortcut
        '
        Me.CheckBoxDesktopShortcut.AutoSize = True
        Me.CheckBoxDesktopShortcut.Enabled = False
        Me.CheckBoxDesktopShortcut.Location = New System.Drawing.Point(12, 270)
        Me.CheckBoxDesktopShortcut.Name = "CheckBoxDesktopShortcut"
        Me.CheckBoxDesktopShortcut.Size = New System.Drawing.Size(143, 17)
        Me.CheckBoxDesktopShortcut.TabIndex = 6
        Me.CheckBoxDesktopShortcut.Text = "Create Desktop Shortcut"
        Me.CheckBoxDesktopShortcut.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Enabled = False
        Me.btnClose.Location = New System.Drawing.Point(386, 267)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'LogoBox
        '
        Me.LogoBox.Image = Global.CyneRo.My.Resources.Resources.RentaVan
        Me.LogoBox.Location = New System.Drawing.Point(12, 12)
        Me.LogoBox.Name = "LogoBox"
        Me.LogoBox.Size = New System.Drawing.Size(99, 107)
        Me.LogoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoBox.TabIndex = 3
        Me.LogoBox.TabStop = False
        '
        'EULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 301)
        Me.Controls.Add(Me.CheckBoxDesktopShortcut)
        Me.Controls.Add(Me.CheckBoxAcceptEULA)
        Me.Controls.Add(Me.RichTextBoxEULA)
        Me.Controls.Add(Me.LogoBox)
        Me.Controls.Add(Me.btnRunProgram)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnQuit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EULA"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RentaVan Soundboard EULA"
        Me.TopMost = True
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRunProgram As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBoxEULA As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBoxAcceptEULA As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckBoxDesktopShortcut As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
