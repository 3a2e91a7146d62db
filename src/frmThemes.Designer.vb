<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmThemes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmThemes))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lightTheme = New System.Windows.Forms.RadioButton()
        Me.darkTheme = New System.Windows.Forms.RadioButton()
        Me.labelDefaultThemes = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(105, 235)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.labelDefaultThemes)
        Me.Panel1.Controls.Add(Me.darkTheme)
        Me.Panel1.Controls.Add(Me.lightTheme)
        Me.Panel1.Location = New System.Drawing.Point(14, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(108, 98)
        Me.Panel1.TabIndex = 1
        '
        'lightTheme
        '
        Me.lightTheme.AutoSize = True
        Me.lightTheme.Checked = True
        Me.lightTheme.Location = New System.Drawing.Point(14, 40)
        Me.lightTheme.Name = "lightTheme"
        Me.lightTheme.Size = New System.Drawing.Size(84, 17)
        Me.lightTheme.TabIndex = 0
        Me.lightTheme.TabStop = True
        Me.lightTheme.Text = "Light Theme"
        Me.lightTheme.UseVisualStyleBackColor = True
        '
        'darkTheme
        '
        Me.darkTheme.AutoSize = True
        Me.darkTheme.Location = New System.Drawing.Point(14, 63)
        Me.darkTheme.Name = "darkTheme"
        Me.darkTheme.Size = New System.Drawing.Size(84, 17)
        Me.darkTheme.TabIndex = 1
        Me.darkTheme.Text = "Dark Theme"
        Me.darkTheme.UseVisualStyleBackColor = True
        '
        'labelDefaultThemes
        '
        Me.labelDefaultThemes.AutoSize = True
        Me.labelDefaultThemes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDefaultThemes.Location = New System.Drawing.Point(14, 12)
        Me.labelDefaultThemes.Name = "labelDefaultThemes"
        Me.labelDefaultThemes.Size = New System.Drawing.Size(82, 13)
        Me.labelDefaultThemes.TabIndex = 2
        Me.labelDefaultThemes.Text = "Default Themes"
        '
        'frmThemes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmThemes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Themes"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents darkTheme As System.Windows.Forms.RadioButton
    Friend WithEvents lightTheme As System.Windows.Forms.RadioButton
    Friend WithEvents labelDefaultThemes As System.Windows.Forms.Label
End Class
