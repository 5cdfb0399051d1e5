<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cookiemonster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cookiemonster))
        Me.give = New System.Windows.Forms.Button
        Me.input = New System.Windows.Forms.MaskedTextBox
        Me.SuspendLayout()
        '
        'give
        '
        Me.give.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.give.Location = New System.Drawing.Point(12, 48)
        Me.give.Name = "give"
        Me.give.Size = New System.Drawing.Size(144, 37)
        Me.give.TabIndex = 1
        Me.give.Text = "Give me a Cookie!"
        Me.give.UseVisualStyleBackColor = True
        '
        'input
        '
        Me.input.BackColor = System.Drawing.Color.Black
        Me.input.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.input.ForeColor = System.Drawing.Color.White
        Me.input.Location = New System.Drawing.Point(12, 13)
        Me.input.Name = "input"
        Me.input.Size = New System.Drawing.Size(144, 26)
        Me.input.TabIndex = 3
        '
        'cookiemonster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(172, 94)
        Me.ControlBox = False
        Me.Controls.Add(Me.input)
        Me.Controls.Add(Me.give)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cookiemonster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Give me a Cookie !"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents give As System.Windows.Forms.Button
    Friend WithEvents input As System.Windows.Forms.MaskedTextBox

End Class
