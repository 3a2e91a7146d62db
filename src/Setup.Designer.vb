<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setup))
        Me.btnCloseSetup = New System.Windows.Forms.Button()
        Me.ListBoxSetupButtons = New System.Windows.Forms.ListBox()
        Me.lblSetupSoundboardInstructions = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBoxBtnImagesOn = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtButtonText = New System.Windows.Forms.TextBox()
        Me.btnResetBtnDefault = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnCloseSetup
        '
        Me.btnCloseSetup.Location = New System.Drawing.Point(218, 246)
        Me.btnCloseSetup.Name = "btnCloseSetup"
        Me.btnCloseSetup.Size = New System.Drawing.Size(75, 23)
        Me.btnCloseSetup.TabIndex = 4
        Me.btnCloseSetup.Text = "Close Setup"
        Me.btnCloseSetup.UseVisualStyleBackColor = True
        '
        'ListBoxSetupButtons
        '
        Me.ListBoxSetupButtons.FormattingEnabled = True
        Me.ListBoxSetupButtons.Items.AddRange(New Object() {"Play Button 1", "Play Button 2", "Play Button 3", "Play Button 4", "Play Button 5", "Play Button 6", "Play Button 7", "Play Button 8", "Play Button 9", "Play Button 10", "Play Button 11", "Play Button 12", "Intro", "Bump", "Sponsors", "Outro"})
        Me.ListBoxSetupButtons.Location = New System.Drawing.Point(78, 57)
        Me.ListBoxSetupButtons.Name = "ListBoxSetupButtons"
        Me.ListBoxSetupButtons.Size = New System.Drawing.Size(87, 212)
        Me.ListBoxSetupButtons.TabIndex = 0
        '
        'lblSetupSoundboardInstructions
        '
        Me.lblSetupSoundboardInstructions.AutoSize = True
        Me.lblSetupSoundboardInstructions.Location = New System.Drawing.Point(39, 18)
        Me.lblSetupSoundboardInstructions.Name = "lblSetupSoundboardInstructions"
        Me.lblSetupSoundboardInstructions.Size = New System.Drawing.Size(299, 26)
        Me.lblSetupSoundboardInstructions.TabIndex = 2
        Me.lblSetupSoundboardInstructions.Text = "Select an item from the button list and type the text you want" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to appe" & _
    "ar on the button. Press ENTER key to accept the text."
        Me.lblSetupSoundboardInstructions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(224, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Button Text"
        '
        'CheckBoxBtnImagesOn
        '
        Me.CheckBoxBtnImagesOn.AutoSize = True
        Me.CheckBoxBtnImagesOn.Checked = True
        Me.CheckBoxBtnImagesOn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBtnImagesOn.Location = New System.Drawing.Point(193, 57)
        Me.CheckBoxBtnImagesOn.Name = "CheckBoxBtnImagesOn"
        Me.CheckBoxBtnImagesOn.Size = New System.Drawing.Size(125, 17)
        Me.CheckBoxBtnImagesOn.TabIndex = 1
        Me.CheckBoxBtnImagesOn.Text = "All Button Images On"
        Me.CheckBoxBtnImagesOn.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.Panel1.Location = New System.Drawing.Point(76, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(91, 216)
        Me.Panel1.TabIndex = 7
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Yellow
        Me.Panel2.Location = New System.Drawing.Point(203, 138)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(104, 24)
        Me.Panel2.TabIndex = 8
        '
        'txtButtonText
        '
        Me.txtButtonText.AcceptsReturn = True
        Me.txtButtonText.AcceptsTab = True
        Me.txtButtonText.Location = New System.Drawing.Point(205, 140)
        Me.txtButtonText.Name = "txtButtonText"
        Me.txtButtonText.Size = New System.Drawing.Size(100, 20)
        Me.txtButtonText.TabIndex = 2
        Me.txtButtonText.WordWrap = False
        '
        'btnResetBtnDefault
        '
        Me.btnResetBtnDefault.Location = New System.Drawing.Point(205, 196)
        Me.btnResetBtnDefault.Name = "btnResetBtnDefault"
        Me.btnResetBtnDefault.Size = New System.Drawing.Size(100, 23)
        Me.btnResetBtnDefault.TabIndex = 3
        Me.btnResetBtnDefault.Text = "Reset to Default"
        Me.btnResetBtnDefault.UseVisualStyleBackColor = True
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(370, 304)
        Me.Controls.Add(Me.btnResetBtnDefault)
        Me.Controls.Add(Me.CheckBoxBtnImagesOn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtButtonText)
        Me.Controls.Add(Me.lblSetupSoundboardInstructions)
        Me.Controls.Add(Me.ListBoxSetupButtons)
        Me.Controls.Add(Me.btnCloseSetup)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RentaVan Soundboard Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCloseSetup As System.Windows.Forms.Button
    Friend WithEvents ListBoxSetupButtons As System.Windows.Forms.ListBox
    Friend WithEvents lblSetupSoundboardInstructions As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBtnImagesOn As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtButtonText As System.Windows.Forms.TextBox
    Friend WithEvents btnResetBtnDefault As System.Windows.Forms.Button
End Class
