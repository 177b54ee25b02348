<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.Button_OK = New System.Windows.Forms.Button
        Me.LinkLabel_LanreRio = New System.Windows.Forms.LinkLabel
        Me.Label_About = New System.Windows.Forms.Label
        Me.GroupBox_About = New System.Windows.Forms.GroupBox
        Me.Label_Copyright = New System.Windows.Forms.Label
        Me.Label_LanreRio_Info = New System.Windows.Forms.Label
        Me.PictureBox_Donate = New System.Windows.Forms.PictureBox
        Me.Label_AboutMore = New System.Windows.Forms.Label
        Me.Label_WebSite = New System.Windows.Forms.Label
        Me.Label_Version = New System.Windows.Forms.Label
        Me.LinkLabel_Icons = New System.Windows.Forms.LinkLabel
        Me.Label_Icons = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.GroupBox_About.SuspendLayout()
        CType(Me.PictureBox_Donate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_OK
        '
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_OK.Location = New System.Drawing.Point(178, 229)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(80, 25)
        Me.Button_OK.TabIndex = 2
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'LinkLabel_LanreRio
        '
        Me.LinkLabel_LanreRio.AutoSize = True
        Me.LinkLabel_LanreRio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_LanreRio.Location = New System.Drawing.Point(83, 199)
        Me.LinkLabel_LanreRio.Name = "LinkLabel_LanreRio"
        Me.LinkLabel_LanreRio.Size = New System.Drawing.Size(116, 13)
        Me.LinkLabel_LanreRio.TabIndex = 3
        Me.LinkLabel_LanreRio.TabStop = True
        Me.LinkLabel_LanreRio.Text = "Example Studio"
        '
        'Label_About
        '
        Me.Label_About.AutoSize = True
        Me.Label_About.Location = New System.Drawing.Point(6, 20)
        Me.Label_About.Name = "Label_About"
        Me.Label_About.Size = New System.Drawing.Size(76, 13)
        Me.Label_About.TabIndex = 4
        Me.Label_About.Text = "LanreRio Directions"
        '
        'GroupBox_About
        '
        Me.GroupBox_About.Controls.Add(Me.Label_Copyright)
        Me.GroupBox_About.Controls.Add(Me.Label_LanreRio_Info)
        Me.GroupBox_About.Controls.Add(Me.LinkLabel_LanreRio)
        Me.GroupBox_About.Controls.Add(Me.Button_OK)
        Me.GroupBox_About.Controls.Add(Me.PictureBox_Donate)
        Me.GroupBox_About.Controls.Add(Me.Label_AboutMore)
        Me.GroupBox_About.Controls.Add(Me.Label_WebSite)
        Me.GroupBox_About.Controls.Add(Me.Label_Version)
        Me.GroupBox_About.Controls.Add(Me.LinkLabel_Icons)
        Me.GroupBox_About.Controls.Add(Me.Label_Icons)
        Me.GroupBox_About.Controls.Add(Me.Label_About)
        Me.GroupBox_About.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_About.Location = New System.Drawing.Point(131, 5)
        Me.GroupBox_About.Name = "GroupBox_About"
        Me.GroupBox_About.Size = New System.Drawing.Size(264, 260)
        Me.GroupBox_About.TabIndex = 5
        Me.GroupBox_About.TabStop = False
        Me.GroupBox_About.Text = "About"
        '
        'Label_Copyright
        '
        Me.Label_Copyright.AutoSize = True
        Me.Label_Copyright.Location = New System.Drawing.Point(6, 63)
        Me.Label_Copyright.Name = "Label_Copyright"
        Me.Label_Copyright.Size = New System.Drawing.Size(94, 13)
        Me.Label_Copyright.TabIndex = 27
        Me.Label_Copyright.Text = "Copyright © 2007"
        '
        'Label_LanreRio_Info
        '
        Me.Label_LanreRio_Info.AutoSize = True
        Me.Label_LanreRio_Info.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LanreRio_Info.Location = New System.Drawing.Point(6, 33)
        Me.Label_LanreRio_Info.Name = "Label_LanreRio_Info"
        Me.Label_LanreRio_Info.Size = New System.Drawing.Size(151, 13)
        Me.Label_LanreRio_Info.TabIndex = 26
        Me.Label_LanreRio_Info.Text = "Powered by Google Maps!"
        '
        'PictureBox_Donate
        '
        Me.PictureBox_Donate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Donate.Image = CType(resources.GetObject("PictureBox_Donate.Image"), System.Drawing.Image)
        Me.PictureBox_Donate.Location = New System.Drawing.Point(6, 223)
        Me.PictureBox_Donate.Name = "PictureBox_Donate"
        Me.PictureBox_Donate.Size = New System.Drawing.Size(62, 31)
        Me.PictureBox_Donate.TabIndex = 25
        Me.PictureBox_Donate.TabStop = False
        '
        'Label_AboutMore
        '
        Me.Label_AboutMore.AutoSize = True
        Me.Label_AboutMore.Location = New System.Drawing.Point(6, 91)
        Me.Label_AboutMore.Name = "Label_AboutMore"
        Me.Label_AboutMore.Size = New System.Drawing.Size(190, 26)
        Me.Label_AboutMore.TabIndex = 5
        Me.Label_AboutMore.Text = "Concept, design and programming by:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alex Sample."
        '
        'Label_WebSite
        '
        Me.Label_WebSite.AutoSize = True
        Me.Label_WebSite.Location = New System.Drawing.Point(6, 199)
        Me.Label_WebSite.Name = "Label_WebSite"
        Me.Label_WebSite.Size = New System.Drawing.Size(68, 13)
        Me.Label_WebSite.TabIndex = 6
        Me.Label_WebSite.Text = "My web site:"
        '
        'Label_Version
        '
        Me.Label_Version.AutoSize = True
        Me.Label_Version.Location = New System.Drawing.Point(159, 20)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(49, 13)
        Me.Label_Version.TabIndex = 3
        Me.Label_Version.Text = "Version: "
        '
        'LinkLabel_Icons
        '
        Me.LinkLabel_Icons.AutoSize = True
        Me.LinkLabel_Icons.Location = New System.Drawing.Point(6, 162)
        Me.LinkLabel_Icons.Name = "LinkLabel_Icons"
        Me.LinkLabel_Icons.Size = New System.Drawing.Size(104, 13)
        Me.LinkLabel_Icons.TabIndex = 4
        Me.LinkLabel_Icons.TabStop = True
        Me.LinkLabel_Icons.Text = "www.iconaholic.com"
        '
        'Label_Icons
        '
        Me.Label_Icons.AutoSize = True
        Me.Label_Icons.Location = New System.Drawing.Point(6, 136)
        Me.Label_Icons.Name = "Label_Icons"
        Me.Label_Icons.Size = New System.Drawing.Size(160, 26)
        Me.Label_Icons.TabIndex = 5
        Me.Label_Icons.Text = "Icons used with permission from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Iconaholic Design Ltd."
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(5, 5)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(120, 260)
        Me.LogoPictureBox.TabIndex = 7
        Me.LogoPictureBox.TabStop = False
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.Button_OK
        Me.ClientSize = New System.Drawing.Size(400, 270)
        Me.Controls.Add(Me.GroupBox_About)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About LanreRio Directions"
        Me.GroupBox_About.ResumeLayout(False)
        Me.GroupBox_About.PerformLayout()
        CType(Me.PictureBox_Donate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents LinkLabel_LanreRio As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_About As System.Windows.Forms.Label
    Friend WithEvents GroupBox_About As System.Windows.Forms.GroupBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_Icons As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_WebSite As System.Windows.Forms.Label
    Friend WithEvents Label_Icons As System.Windows.Forms.Label
    Friend WithEvents Label_AboutMore As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Donate As System.Windows.Forms.PictureBox
    Friend WithEvents Label_LanreRio_Info As System.Windows.Forms.Label
    Friend WithEvents Label_Copyright As System.Windows.Forms.Label

End Class
