<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.weapon = New System.Windows.Forms.TextBox
        Me.handling = New System.Windows.Forms.TextBox
        Me.carmods = New System.Windows.Forms.TextBox
        Me.vehicles = New System.Windows.Forms.TextBox
        Me.carcols = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.univ = New System.Windows.Forms.TextBox
        Me.unic = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 121)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Restore your files with a clean copy."
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(95, 87)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(82, 24)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Restore All"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(7, 87)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(82, 24)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Weapon"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(95, 57)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(82, 24)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Carcols"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(94, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Carmods"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(7, 57)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Handling"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Vehicles"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'weapon
        '
        Me.weapon.Location = New System.Drawing.Point(278, 213)
        Me.weapon.MaxLength = 0
        Me.weapon.Multiline = True
        Me.weapon.Name = "weapon"
        Me.weapon.Size = New System.Drawing.Size(119, 101)
        Me.weapon.TabIndex = 1
        Me.weapon.Text = resources.GetString("weapon.Text")
        Me.weapon.Visible = False
        Me.weapon.WordWrap = False
        '
        'handling
        '
        Me.handling.Location = New System.Drawing.Point(403, 213)
        Me.handling.MaxLength = 0
        Me.handling.Multiline = True
        Me.handling.Name = "handling"
        Me.handling.Size = New System.Drawing.Size(114, 76)
        Me.handling.TabIndex = 2
        Me.handling.Text = resources.GetString("handling.Text")
        Me.handling.Visible = False
        Me.handling.WordWrap = False
        '
        'carmods
        '
        Me.carmods.Location = New System.Drawing.Point(433, 333)
        Me.carmods.MaxLength = 0
        Me.carmods.Multiline = True
        Me.carmods.Name = "carmods"
        Me.carmods.Size = New System.Drawing.Size(84, 63)
        Me.carmods.TabIndex = 3
        Me.carmods.Text = resources.GetString("carmods.Text")
        Me.carmods.Visible = False
        Me.carmods.WordWrap = False
        '
        'vehicles
        '
        Me.vehicles.Location = New System.Drawing.Point(272, 333)
        Me.vehicles.MaxLength = 0
        Me.vehicles.Multiline = True
        Me.vehicles.Name = "vehicles"
        Me.vehicles.Size = New System.Drawing.Size(63, 71)
        Me.vehicles.TabIndex = 4
        Me.vehicles.Text = resources.GetString("vehicles.Text")
        Me.vehicles.Visible = False
        Me.vehicles.WordWrap = False
        '
        'carcols
        '
        Me.carcols.Location = New System.Drawing.Point(162, 369)
        Me.carcols.MaxLength = 0
        Me.carcols.Multiline = True
        Me.carcols.Name = "carcols"
        Me.carcols.Size = New System.Drawing.Size(50, 35)
        Me.carcols.TabIndex = 5
        Me.carcols.Text = resources.GetString("carcols.Text")
        Me.carcols.Visible = False
        Me.carcols.WordWrap = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Location = New System.Drawing.Point(218, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 121)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Restore a file from a previous backup."
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(13, 27)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(82, 24)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Vehicles"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(13, 56)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(82, 24)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Handling"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(112, 27)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(82, 24)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Carmods"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(13, 86)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(181, 24)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Weapon"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(112, 57)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(82, 24)
        Me.Button11.TabIndex = 4
        Me.Button11.Text = "Carcols"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'univ
        '
        Me.univ.Location = New System.Drawing.Point(72, 186)
        Me.univ.Name = "univ"
        Me.univ.Size = New System.Drawing.Size(115, 20)
        Me.univ.TabIndex = 7
        Me.univ.Visible = False
        '
        'unic
        '
        Me.unic.Location = New System.Drawing.Point(35, 254)
        Me.unic.MaxLength = 0
        Me.unic.Name = "unic"
        Me.unic.Size = New System.Drawing.Size(110, 20)
        Me.unic.TabIndex = 8
        Me.unic.Visible = False
        Me.unic.WordWrap = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 139)
        Me.Controls.Add(Me.unic)
        Me.Controls.Add(Me.univ)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.carcols)
        Me.Controls.Add(Me.vehicles)
        Me.Controls.Add(Me.carmods)
        Me.Controls.Add(Me.handling)
        Me.Controls.Add(Me.weapon)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form5"
        Me.Text = "DIC Recovery Menu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents weapon As System.Windows.Forms.TextBox
    Friend WithEvents handling As System.Windows.Forms.TextBox
    Friend WithEvents carmods As System.Windows.Forms.TextBox
    Friend WithEvents vehicles As System.Windows.Forms.TextBox
    Friend WithEvents carcols As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents univ As System.Windows.Forms.TextBox
    Friend WithEvents unic As System.Windows.Forms.TextBox
End Class
