<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Directions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Directions))
        Me.Button_About = New System.Windows.Forms.Button
        Me.Button_HideClear = New System.Windows.Forms.Button
        Me.TextBox_Start_Address = New System.Windows.Forms.TextBox
        Me.TextBox_Start_City = New System.Windows.Forms.TextBox
        Me.TextBox_Dest_Address = New System.Windows.Forms.TextBox
        Me.TextBox_Dest_City = New System.Windows.Forms.TextBox
        Me.Button_Clear_Start = New System.Windows.Forms.Button
        Me.Button_Clear_Finish = New System.Windows.Forms.Button
        Me.Button_Get_Directions = New System.Windows.Forms.Button
        Me.Button_Quit = New System.Windows.Forms.Button
        Me.Button_Hide = New System.Windows.Forms.Button
        Me.Label_PriteRix = New System.Windows.Forms.Label
        Me.Label_StartStreet = New System.Windows.Forms.Label
        Me.Label_StartCity = New System.Windows.Forms.Label
        Me.Label_DestStreet = New System.Windows.Forms.Label
        Me.Label_DestCity = New System.Windows.Forms.Label
        Me.Label_Note = New System.Windows.Forms.Label
        Me.Label_Version = New System.Windows.Forms.Label
        Me.GroupBox_Start = New System.Windows.Forms.GroupBox
        Me.GroupBox_Destination = New System.Windows.Forms.GroupBox
        Me.GroupBox_Start.SuspendLayout()
        Me.GroupBox_Destination.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_About
        '
        Me.Button_About.Location = New System.Drawing.Point(71, 176)
        Me.Button_About.Name = "Button_About"
        Me.Button_About.Size = New System.Drawing.Size(60, 25)
        Me.Button_About.TabIndex = 7
        Me.Button_About.TabStop = False
        Me.Button_About.Text = "About"
        Me.Button_About.UseVisualStyleBackColor = True
        '
        'Button_HideClear
        '
        Me.Button_HideClear.Location = New System.Drawing.Point(352, 5)
        Me.Button_HideClear.Name = "Button_HideClear"
        Me.Button_HideClear.Size = New System.Drawing.Size(100, 25)
        Me.Button_HideClear.TabIndex = 8
        Me.Button_HideClear.TabStop = False
        Me.Button_HideClear.Text = "Clear and Hide"
        Me.Button_HideClear.UseVisualStyleBackColor = True
        '
        'TextBox_Start_Address
        '
        Me.TextBox_Start_Address.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Start_Address.Location = New System.Drawing.Point(6, 45)
        Me.TextBox_Start_Address.Name = "TextBox_Start_Address"
        Me.TextBox_Start_Address.Size = New System.Drawing.Size(258, 21)
        Me.TextBox_Start_Address.TabIndex = 1
        '
        'TextBox_Start_City
        '
        Me.TextBox_Start_City.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Start_City.Location = New System.Drawing.Point(6, 87)
        Me.TextBox_Start_City.Name = "TextBox_Start_City"
        Me.TextBox_Start_City.Size = New System.Drawing.Size(258, 21)
        Me.TextBox_Start_City.TabIndex = 2
        '
        'TextBox_Dest_Address
        '
        Me.TextBox_Dest_Address.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Dest_Address.Location = New System.Drawing.Point(6, 45)
        Me.TextBox_Dest_Address.Name = "TextBox_Dest_Address"
        Me.TextBox_Dest_Address.Size = New System.Drawing.Size(258, 21)
        Me.TextBox_Dest_Address.TabIndex = 3
        '
        'TextBox_Dest_City
        '
        Me.TextBox_Dest_City.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Dest_City.Location = New System.Drawing.Point(6, 87)
        Me.TextBox_Dest_City.Name = "TextBox_Dest_City"
        Me.TextBox_Dest_City.Size = New System.Drawing.Size(258, 21)
        Me.TextBox_Dest_City.TabIndex = 4
        '
        'Button_Clear_Start
        '
        Me.Button_Clear_Start.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clear_Start.Location = New System.Drawing.Point(214, 14)
        Me.Button_Clear_Start.Name = "Button_Clear_Start"
        Me.Button_Clear_Start.Size = New System.Drawing.Size(50, 25)
        Me.Button_Clear_Start.TabIndex = 90
        Me.Button_Clear_Start.TabStop = False
        Me.Button_Clear_Start.Text = "Clear:"
        Me.Button_Clear_Start.UseVisualStyleBackColor = True
        '
        'Button_Clear_Finish
        '
        Me.Button_Clear_Finish.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clear_Finish.Location = New System.Drawing.Point(214, 14)
        Me.Button_Clear_Finish.Name = "Button_Clear_Finish"
        Me.Button_Clear_Finish.Size = New System.Drawing.Size(50, 25)
        Me.Button_Clear_Finish.TabIndex = 100
        Me.Button_Clear_Finish.TabStop = False
        Me.Button_Clear_Finish.Text = "Clear:"
        Me.Button_Clear_Finish.UseVisualStyleBackColor = True
        '
        'Button_Get_Directions
        '
        Me.Button_Get_Directions.Location = New System.Drawing.Point(444, 176)
        Me.Button_Get_Directions.Name = "Button_Get_Directions"
        Me.Button_Get_Directions.Size = New System.Drawing.Size(114, 25)
        Me.Button_Get_Directions.TabIndex = 5
        Me.Button_Get_Directions.TabStop = False
        Me.Button_Get_Directions.Text = "Get Directions!"
        Me.Button_Get_Directions.UseVisualStyleBackColor = True
        '
        'Button_Quit
        '
        Me.Button_Quit.Location = New System.Drawing.Point(5, 176)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(60, 25)
        Me.Button_Quit.TabIndex = 11
        Me.Button_Quit.TabStop = False
        Me.Button_Quit.Text = "Quit"
        Me.Button_Quit.UseVisualStyleBackColor = True
        '
        'Button_Hide
        '
        Me.Button_Hide.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Hide.Location = New System.Drawing.Point(458, 5)
        Me.Button_Hide.Name = "Button_Hide"
        Me.Button_Hide.Size = New System.Drawing.Size(100, 25)
        Me.Button_Hide.TabIndex = 6
        Me.Button_Hide.TabStop = False
        Me.Button_Hide.Text = "Hide"
        Me.Button_Hide.UseVisualStyleBackColor = True
        '
        'Label_PriteRix
        '
        Me.Label_PriteRix.AutoSize = True
        Me.Label_PriteRix.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PriteRix.Location = New System.Drawing.Point(5, 5)
        Me.Label_PriteRix.Name = "Label_PriteRix"
        Me.Label_PriteRix.Size = New System.Drawing.Size(191, 29)
        Me.Label_PriteRix.TabIndex = 12
        Me.Label_PriteRix.Text = "LanreRio Directions"
        '
        'Label_StartStreet
        '
        Me.Label_StartStreet.AutoSize = True
        Me.Label_StartStreet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StartStreet.Location = New System.Drawing.Point(6, 29)
        Me.Label_StartStreet.Name = "Label_StartStreet"
        Me.Label_StartStreet.Size = New System.Drawing.Size(83, 13)
        Me.Label_StartStreet.TabIndex = 14
        Me.Label_StartStreet.Text = "Street Address:"
        '
        'Label_StartCity
        '
        Me.Label_StartCity.AutoSize = True
        Me.Label_StartCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StartCity.Location = New System.Drawing.Point(6, 71)
        Me.Label_StartCity.Name = "Label_StartCity"
        Me.Label_StartCity.Size = New System.Drawing.Size(121, 13)
        Me.Label_StartCity.TabIndex = 15
        Me.Label_StartCity.Text = "City, State or Zip Code:"
        '
        'Label_DestStreet
        '
        Me.Label_DestStreet.AutoSize = True
        Me.Label_DestStreet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DestStreet.Location = New System.Drawing.Point(6, 29)
        Me.Label_DestStreet.Name = "Label_DestStreet"
        Me.Label_DestStreet.Size = New System.Drawing.Size(83, 13)
        Me.Label_DestStreet.TabIndex = 14
        Me.Label_DestStreet.Text = "Street Address:"
        '
        'Label_DestCity
        '
        Me.Label_DestCity.AutoSize = True
        Me.Label_DestCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DestCity.Location = New System.Drawing.Point(6, 71)
        Me.Label_DestCity.Name = "Label_DestCity"
        Me.Label_DestCity.Size = New System.Drawing.Size(121, 13)
        Me.Label_DestCity.TabIndex = 15
        Me.Label_DestCity.Text = "City, State or Zip Code:"
        '
        'Label_Note
        '
        Me.Label_Note.AutoSize = True
        Me.Label_Note.Location = New System.Drawing.Point(137, 173)
        Me.Label_Note.Name = "Label_Note"
        Me.Label_Note.Size = New System.Drawing.Size(238, 26)
        Me.Label_Note.TabIndex = 16
        Me.Label_Note.Text = "Note: Insufficient information will cause the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program to open the default G" & _
            "oogle Maps page."
        '
        'Label_Version
        '
        Me.Label_Version.AutoSize = True
        Me.Label_Version.Location = New System.Drawing.Point(257, 17)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(58, 13)
        Me.Label_Version.TabIndex = 17
        Me.Label_Version.Text = "<Version>"
        '
        'GroupBox_Start
        '
        Me.GroupBox_Start.Controls.Add(Me.TextBox_Start_City)
        Me.GroupBox_Start.Controls.Add(Me.Label_StartCity)
        Me.GroupBox_Start.Controls.Add(Me.TextBox_Start_Address)
        Me.GroupBox_Start.Controls.Add(Me.Label_StartStreet)
        Me.GroupBox_Start.Controls.Add(Me.Button_Clear_Start)
        Me.GroupBox_Start.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Start.Location = New System.Drawing.Point(5, 45)
        Me.GroupBox_Start.Name = "GroupBox_Start"
        Me.GroupBox_Start.Size = New System.Drawing.Size(270, 125)
        Me.GroupBox_Start.TabIndex = 18
        Me.GroupBox_Start.TabStop = False
        Me.GroupBox_Start.Text = "Starting Location:"
        '
        'GroupBox_Destination
        '
        Me.GroupBox_Destination.Controls.Add(Me.TextBox_Dest_City)
        Me.GroupBox_Destination.Controls.Add(Me.Label_DestCity)
        Me.GroupBox_Destination.Controls.Add(Me.TextBox_Dest_Address)
        Me.GroupBox_Destination.Controls.Add(Me.Label_DestStreet)
        Me.GroupBox_Destination.Controls.Add(Me.Button_Clear_Finish)
        Me.GroupBox_Destination.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Destination.Location = New System.Drawing.Point(288, 45)
        Me.GroupBox_Destination.Name = "GroupBox_Destination"
        Me.GroupBox_Destination.Size = New System.Drawing.Size(270, 125)
        Me.GroupBox_Destination.TabIndex = 19
        Me.GroupBox_Destination.TabStop = False
        Me.GroupBox_Destination.Text = "Destination Location:"
        '
        'Directions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CancelButton = Me.Button_Hide
        Me.ClientSize = New System.Drawing.Size(563, 214)
        Me.Controls.Add(Me.GroupBox_Destination)
        Me.Controls.Add(Me.GroupBox_Start)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.Label_Note)
        Me.Controls.Add(Me.Label_PriteRix)
        Me.Controls.Add(Me.Button_Hide)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Button_Get_Directions)
        Me.Controls.Add(Me.Button_HideClear)
        Me.Controls.Add(Me.Button_About)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Directions"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanreRio Directions"
        Me.GroupBox_Start.ResumeLayout(False)
        Me.GroupBox_Start.PerformLayout()
        Me.GroupBox_Destination.ResumeLayout(False)
        Me.GroupBox_Destination.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_About As System.Windows.Forms.Button
    Friend WithEvents Button_HideClear As System.Windows.Forms.Button
    Friend WithEvents TextBox_Start_Address As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Start_City As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Dest_Address As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Dest_City As System.Windows.Forms.TextBox
    Friend WithEvents Button_Clear_Start As System.Windows.Forms.Button
    Friend WithEvents Button_Clear_Finish As System.Windows.Forms.Button
    Friend WithEvents Button_Get_Directions As System.Windows.Forms.Button
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
    Friend WithEvents Button_Hide As System.Windows.Forms.Button
    Friend WithEvents Label_PriteRix As System.Windows.Forms.Label
    Friend WithEvents Label_StartStreet As System.Windows.Forms.Label
    Friend WithEvents Label_StartCity As System.Windows.Forms.Label
    Friend WithEvents Label_DestStreet As System.Windows.Forms.Label
    Friend WithEvents Label_DestCity As System.Windows.Forms.Label
    Friend WithEvents Label_Note As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Start As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Destination As System.Windows.Forms.GroupBox

End Class
