<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtRedMoveSet = New System.Windows.Forms.TextBox
        Me.TxtBlueMoveSet = New System.Windows.Forms.TextBox
        Me.TxtGreenMoveSet = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtRedHappy = New System.Windows.Forms.TextBox
        Me.TxtBlueHappy = New System.Windows.Forms.TextBox
        Me.TxtGreenHappy = New System.Windows.Forms.TextBox
        Me.CloseForm2 = New System.Windows.Forms.Button
        Me.DefaultRestore = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Agent Movement Rules"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Red Agents move"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Blue Agents move"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Green Agents move"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(169, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "percent of the time."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(169, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "percent of the time."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(169, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "percent of the time."
        '
        'TxtRedMoveSet
        '
        Me.TxtRedMoveSet.Location = New System.Drawing.Point(123, 46)
        Me.TxtRedMoveSet.Name = "TxtRedMoveSet"
        Me.TxtRedMoveSet.Size = New System.Drawing.Size(40, 20)
        Me.TxtRedMoveSet.TabIndex = 7
        Me.TxtRedMoveSet.Text = "100"
        Me.TxtRedMoveSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtBlueMoveSet
        '
        Me.TxtBlueMoveSet.Location = New System.Drawing.Point(123, 73)
        Me.TxtBlueMoveSet.Name = "TxtBlueMoveSet"
        Me.TxtBlueMoveSet.Size = New System.Drawing.Size(40, 20)
        Me.TxtBlueMoveSet.TabIndex = 8
        Me.TxtBlueMoveSet.Text = "50"
        Me.TxtBlueMoveSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtGreenMoveSet
        '
        Me.TxtGreenMoveSet.Location = New System.Drawing.Point(123, 102)
        Me.TxtGreenMoveSet.Name = "TxtGreenMoveSet"
        Me.TxtGreenMoveSet.Size = New System.Drawing.Size(40, 20)
        Me.TxtGreenMoveSet.TabIndex = 9
        Me.TxtGreenMoveSet.Text = "50"
        Me.TxtGreenMoveSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Agent Happiness Rules"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(34, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Red Agents need"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(33, 204)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Blue Agents need"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 237)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Green Agents need"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(168, 172)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "or more to be happy."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(168, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "or more to be happy."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(168, 237)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "or more to be happy."
        '
        'TxtRedHappy
        '
        Me.TxtRedHappy.Location = New System.Drawing.Point(130, 169)
        Me.TxtRedHappy.Name = "TxtRedHappy"
        Me.TxtRedHappy.Size = New System.Drawing.Size(32, 20)
        Me.TxtRedHappy.TabIndex = 17
        Me.TxtRedHappy.Text = "3"
        Me.TxtRedHappy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtBlueHappy
        '
        Me.TxtBlueHappy.Location = New System.Drawing.Point(130, 201)
        Me.TxtBlueHappy.Name = "TxtBlueHappy"
        Me.TxtBlueHappy.Size = New System.Drawing.Size(32, 20)
        Me.TxtBlueHappy.TabIndex = 18
        Me.TxtBlueHappy.Text = "3"
        Me.TxtBlueHappy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtGreenHappy
        '
        Me.TxtGreenHappy.Location = New System.Drawing.Point(130, 234)
        Me.TxtGreenHappy.Name = "TxtGreenHappy"
        Me.TxtGreenHappy.Size = New System.Drawing.Size(32, 20)
        Me.TxtGreenHappy.TabIndex = 19
        Me.TxtGreenHappy.Text = "3"
        Me.TxtGreenHappy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CloseForm2
        '
        Me.CloseForm2.Location = New System.Drawing.Point(19, 272)
        Me.CloseForm2.Name = "CloseForm2"
        Me.CloseForm2.Size = New System.Drawing.Size(247, 25)
        Me.CloseForm2.TabIndex = 20
        Me.CloseForm2.Text = "Apply new rules to the Simulation"
        Me.CloseForm2.UseVisualStyleBackColor = True
        '
        'DefaultRestore
        '
        Me.DefaultRestore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultRestore.ForeColor = System.Drawing.Color.Red
        Me.DefaultRestore.Location = New System.Drawing.Point(20, 311)
        Me.DefaultRestore.Name = "DefaultRestore"
        Me.DefaultRestore.Size = New System.Drawing.Size(247, 25)
        Me.DefaultRestore.TabIndex = 23
        Me.DefaultRestore.Text = "Apply Default Rules"
        Me.DefaultRestore.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 354)
        Me.Controls.Add(Me.DefaultRestore)
        Me.Controls.Add(Me.CloseForm2)
        Me.Controls.Add(Me.TxtGreenHappy)
        Me.Controls.Add(Me.TxtBlueHappy)
        Me.Controls.Add(Me.TxtRedHappy)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtGreenMoveSet)
        Me.Controls.Add(Me.TxtBlueMoveSet)
        Me.Controls.Add(Me.TxtRedMoveSet)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form2"
        Me.Text = "Custom Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtRedMoveSet As System.Windows.Forms.TextBox
    Friend WithEvents TxtBlueMoveSet As System.Windows.Forms.TextBox
    Friend WithEvents TxtGreenMoveSet As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtRedHappy As System.Windows.Forms.TextBox
    Friend WithEvents TxtBlueHappy As System.Windows.Forms.TextBox
    Friend WithEvents TxtGreenHappy As System.Windows.Forms.TextBox
    Friend WithEvents CloseForm2 As System.Windows.Forms.Button
    Friend WithEvents DefaultRestore As System.Windows.Forms.Button
End Class
