<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GUIGetalEigenschappen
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
        Me.Txtinvoer = New System.Windows.Forms.TextBox
        Me.Toon = New System.Windows.Forms.Button
        Me.even = New System.Windows.Forms.CheckBox
        Me.oneven = New System.Windows.Forms.CheckBox
        Me.priemgetal = New System.Windows.Forms.CheckBox
        Me.perfectgetal = New System.Windows.Forms.CheckBox
        Me.geluksgetal = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Txtinvoer
        '
        Me.Txtinvoer.Location = New System.Drawing.Point(34, 25)
        Me.Txtinvoer.Name = "Txtinvoer"
        Me.Txtinvoer.Size = New System.Drawing.Size(99, 20)
        Me.Txtinvoer.TabIndex = 0
        '
        'Toon
        '
        Me.Toon.Location = New System.Drawing.Point(172, 25)
        Me.Toon.Name = "Toon"
        Me.Toon.Size = New System.Drawing.Size(124, 23)
        Me.Toon.TabIndex = 6
        Me.Toon.Text = "Toon Eigenschappen"
        Me.Toon.UseVisualStyleBackColor = True
        '
        'even
        '
        Me.even.AutoSize = True
        Me.even.Location = New System.Drawing.Point(34, 68)
        Me.even.Name = "even"
        Me.even.Size = New System.Drawing.Size(51, 17)
        Me.even.TabIndex = 7
        Me.even.Text = "Even"
        Me.even.UseVisualStyleBackColor = True
        '
        'oneven
        '
        Me.oneven.AutoSize = True
        Me.oneven.Location = New System.Drawing.Point(172, 68)
        Me.oneven.Name = "oneven"
        Me.oneven.Size = New System.Drawing.Size(64, 17)
        Me.oneven.TabIndex = 8
        Me.oneven.Text = "Oneven"
        Me.oneven.UseVisualStyleBackColor = True
        '
        'priemgetal
        '
        Me.priemgetal.AutoSize = True
        Me.priemgetal.Location = New System.Drawing.Point(34, 103)
        Me.priemgetal.Name = "priemgetal"
        Me.priemgetal.Size = New System.Drawing.Size(75, 17)
        Me.priemgetal.TabIndex = 9
        Me.priemgetal.Text = "Priemgetal"
        Me.priemgetal.UseVisualStyleBackColor = True
        '
        'perfectgetal
        '
        Me.perfectgetal.AutoSize = True
        Me.perfectgetal.Location = New System.Drawing.Point(172, 103)
        Me.perfectgetal.Name = "perfectgetal"
        Me.perfectgetal.Size = New System.Drawing.Size(86, 17)
        Me.perfectgetal.TabIndex = 10
        Me.perfectgetal.Text = "Perfect getal"
        Me.perfectgetal.UseVisualStyleBackColor = True
        '
        'geluksgetal
        '
        Me.geluksgetal.AutoSize = True
        Me.geluksgetal.Location = New System.Drawing.Point(34, 140)
        Me.geluksgetal.Name = "geluksgetal"
        Me.geluksgetal.Size = New System.Drawing.Size(82, 17)
        Me.geluksgetal.TabIndex = 11
        Me.geluksgetal.Text = "Geluksgetal"
        Me.geluksgetal.UseVisualStyleBackColor = True
        '
        'GUIGetalEigenschappen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 178)
        Me.Controls.Add(Me.geluksgetal)
        Me.Controls.Add(Me.perfectgetal)
        Me.Controls.Add(Me.priemgetal)
        Me.Controls.Add(Me.oneven)
        Me.Controls.Add(Me.even)
        Me.Controls.Add(Me.Toon)
        Me.Controls.Add(Me.Txtinvoer)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GUIGetalEigenschappen"
        Me.Text = "GetalEigenschappen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txtinvoer As System.Windows.Forms.TextBox
    Friend WithEvents Toon As System.Windows.Forms.Button
    Friend WithEvents even As System.Windows.Forms.CheckBox
    Friend WithEvents oneven As System.Windows.Forms.CheckBox
    Friend WithEvents priemgetal As System.Windows.Forms.CheckBox
    Friend WithEvents perfectgetal As System.Windows.Forms.CheckBox
    Friend WithEvents geluksgetal As System.Windows.Forms.CheckBox

End Class
