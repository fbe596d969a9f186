<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lblhits = New System.Windows.Forms.Label
        Me.Butstart = New System.Windows.Forms.Button
        Me.Butpress = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblhits
        '
        Me.lblhits.AutoSize = True
        Me.lblhits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhits.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblhits.Location = New System.Drawing.Point(12, 250)
        Me.lblhits.Name = "lblhits"
        Me.lblhits.Size = New System.Drawing.Size(110, 19)
        Me.lblhits.TabIndex = 0
        Me.lblhits.Text = "                         "
        Me.lblhits.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Butstart
        '
        Me.Butstart.Location = New System.Drawing.Point(239, 12)
        Me.Butstart.Name = "Butstart"
        Me.Butstart.Size = New System.Drawing.Size(58, 45)
        Me.Butstart.TabIndex = 1
        Me.Butstart.Text = "Start"
        Me.Butstart.UseVisualStyleBackColor = True
        '
        'Butpress
        '
        Me.Butpress.Location = New System.Drawing.Point(101, 111)
        Me.Butpress.Name = "Butpress"
        Me.Butpress.Size = New System.Drawing.Size(60, 54)
        Me.Butpress.TabIndex = 2
        Me.Butpress.Text = "Try To Press Me"
        Me.Butpress.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'Timer2
        '
        Me.Timer2.Interval = 15000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 278)
        Me.Controls.Add(Me.Butpress)
        Me.Controls.Add(Me.Butstart)
        Me.Controls.Add(Me.lblhits)
        Me.Name = "Form1"
        Me.Text = "Game"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblhits As System.Windows.Forms.Label
    Friend WithEvents Butstart As System.Windows.Forms.Button
    Friend WithEvents Butpress As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
