<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Pomoc = New System.Windows.Forms.Button()
        Me.Prekini = New System.Windows.Forms.Button()
        Me.Nazad = New System.Windows.Forms.Button()
        Me.Zavrsi = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Pomoc
        '
        Me.Pomoc.Location = New System.Drawing.Point(211, 261)
        Me.Pomoc.Name = "Pomoc"
        Me.Pomoc.Size = New System.Drawing.Size(75, 23)
        Me.Pomoc.TabIndex = 7
        Me.Pomoc.Text = "Pomoc"
        Me.Pomoc.UseVisualStyleBackColor = True
        '
        'Prekini
        '
        Me.Prekini.Enabled = False
        Me.Prekini.Location = New System.Drawing.Point(292, 261)
        Me.Prekini.Name = "Prekini"
        Me.Prekini.Size = New System.Drawing.Size(75, 23)
        Me.Prekini.TabIndex = 6
        Me.Prekini.Text = "Prekini"
        Me.Prekini.UseVisualStyleBackColor = True
        '
        'Nazad
        '
        Me.Nazad.Enabled = False
        Me.Nazad.Location = New System.Drawing.Point(373, 261)
        Me.Nazad.Name = "Nazad"
        Me.Nazad.Size = New System.Drawing.Size(75, 23)
        Me.Nazad.TabIndex = 5
        Me.Nazad.Text = "< Nazad"
        Me.Nazad.UseVisualStyleBackColor = True
        '
        'Zavrsi
        '
        Me.Zavrsi.Location = New System.Drawing.Point(454, 261)
        Me.Zavrsi.Name = "Zavrsi"
        Me.Zavrsi.Size = New System.Drawing.Size(75, 23)
        Me.Zavrsi.TabIndex = 4
        Me.Zavrsi.Text = "Zavrsi"
        Me.Zavrsi.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(207, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Wizard za Setup"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(207, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Setap uspjesno zavrsen :D"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(211, 165)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "Pokreni"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(211, 188)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(131, 21)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "Procitaj ReadMe"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(541, 296)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pomoc)
        Me.Controls.Add(Me.Prekini)
        Me.Controls.Add(Me.Nazad)
        Me.Controls.Add(Me.Zavrsi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setap"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pomoc As System.Windows.Forms.Button
    Friend WithEvents Prekini As System.Windows.Forms.Button
    Friend WithEvents Nazad As System.Windows.Forms.Button
    Friend WithEvents Zavrsi As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
End Class
