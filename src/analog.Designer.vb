<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class analog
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
        Me.components = New System.ComponentModel.Container
        Me.downNeedle = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.downNeedle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'downNeedle
        '
        Me.downNeedle.BackColor = System.Drawing.Color.Transparent
        Me.downNeedle.Image = My.Resources.Resource1.needle
        Me.downNeedle.Location = New System.Drawing.Point(39, 11)
        Me.downNeedle.Name = "downNeedle"
        Me.downNeedle.Size = New System.Drawing.Size(14, 34)
        Me.downNeedle.TabIndex = 0
        Me.downNeedle.TabStop = False
        '
        'analog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.theBackground
        Me.ClientSize = New System.Drawing.Size(171, 71)
        Me.Controls.Add(Me.downNeedle)
        Me.Name = "analog"
        Me.Text = "analog"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        CType(Me.downNeedle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents downNeedle As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
