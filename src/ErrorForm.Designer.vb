<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ErrorForm))
        Me.textBox1 = New System.Windows.Forms.TextBox
        Me.button_restart = New System.Windows.Forms.Button
        Me.button_exit = New System.Windows.Forms.Button
        Me.button_copy = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(15, 12)
        Me.textBox1.Multiline = True
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(516, 194)
        Me.textBox1.TabIndex = 0
        '
        'button_restart
        '
        Me.button_restart.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.button_restart.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.button_restart.Location = New System.Drawing.Point(362, 231)
        Me.button_restart.Name = "button_restart"
        Me.button_restart.Size = New System.Drawing.Size(75, 21)
        Me.button_restart.TabIndex = 6
        Me.button_restart.Text = "restart"
        Me.button_restart.UseVisualStyleBackColor = True
        '
        'button_exit
        '
        Me.button_exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.button_exit.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.button_exit.Location = New System.Drawing.Point(453, 231)
        Me.button_exit.Name = "button_exit"
        Me.button_exit.Size = New System.Drawing.Size(75, 21)
        Me.button_exit.TabIndex = 5
        Me.button_exit.Text = "exit"
        Me.button_exit.UseVisualStyleBackColor = True
        '
        'button_copy
        '
        Me.button_copy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.button_copy.Location = New System.Drawing.Point(12, 231)
        Me.button_copy.Name = "button_copy"
        Me.button_copy.Size = New System.Drawing.Size(181, 21)
        Me.button_copy.TabIndex = 4
        Me.button_copy.Text = "copy message to clipboard"
        Me.button_copy.UseVisualStyleBackColor = True
        '
        'ErrorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 263)
        Me.Controls.Add(Me.button_restart)
        Me.Controls.Add(Me.button_exit)
        Me.Controls.Add(Me.button_copy)
        Me.Controls.Add(Me.textBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ErrorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NetMeter: An error has occured."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents button_restart As System.Windows.Forms.Button
    Private WithEvents button_exit As System.Windows.Forms.Button
    Private WithEvents button_copy As System.Windows.Forms.Button
End Class
