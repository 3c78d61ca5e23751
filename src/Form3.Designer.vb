<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Pomoc = New System.Windows.Forms.Button()
        Me.Prekini = New System.Windows.Forms.Button()
        Me.Nazad = New System.Windows.Forms.Button()
        Me.Dalje = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        'Dalje
        '
        Me.Dalje.Enabled = False
        Me.Dalje.Location = New System.Drawing.Point(454, 261)
        Me.Dalje.Name = "Dalje"
        Me.Dalje.Size = New System.Drawing.Size(75, 23)
        Me.Dalje.TabIndex = 4
        Me.Dalje.Text = "Dalje >"
        Me.Dalje.UseVisualStyleBackColor = True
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
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(211, 94)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(237, 23)
        Me.ProgressBar1.TabIndex = 9
        '
        'Timer1
        '
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(541, 296)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pomoc)
        Me.Controls.Add(Me.Prekini)
        Me.Controls.Add(Me.Nazad)
        Me.Controls.Add(Me.Dalje)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setap"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pomoc As System.Windows.Forms.Button
    Friend WithEvents Prekini As System.Windows.Forms.Button
    Friend WithEvents Nazad As System.Windows.Forms.Button
    Friend WithEvents Dalje As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
