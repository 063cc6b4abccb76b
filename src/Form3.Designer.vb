<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Day = New System.Windows.Forms.TextBox
        Me.Second = New System.Windows.Forms.TextBox
        Me.Minute = New System.Windows.Forms.TextBox
        Me.Hour = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.ms = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Day
        '
        Me.Day.Location = New System.Drawing.Point(8, 8)
        Me.Day.Name = "Day"
        Me.Day.ReadOnly = True
        Me.Day.Size = New System.Drawing.Size(32, 20)
        Me.Day.TabIndex = 2
        Me.Day.Text = "0"
        Me.Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Second
        '
        Me.Second.Location = New System.Drawing.Point(104, 8)
        Me.Second.Name = "Second"
        Me.Second.ReadOnly = True
        Me.Second.Size = New System.Drawing.Size(32, 20)
        Me.Second.TabIndex = 5
        Me.Second.Text = "00"
        Me.Second.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute
        '
        Me.Minute.Location = New System.Drawing.Point(72, 8)
        Me.Minute.Name = "Minute"
        Me.Minute.ReadOnly = True
        Me.Minute.Size = New System.Drawing.Size(32, 20)
        Me.Minute.TabIndex = 4
        Me.Minute.Text = "00"
        Me.Minute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hour
        '
        Me.Hour.Location = New System.Drawing.Point(40, 8)
        Me.Hour.Name = "Hour"
        Me.Hour.ReadOnly = True
        Me.Hour.Size = New System.Drawing.Size(32, 20)
        Me.Hour.TabIndex = 3
        Me.Hour.Text = "00"
        Me.Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(64, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Stop"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 13
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Location = New System.Drawing.Point(48, 88)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ms
        '
        Me.ms.Location = New System.Drawing.Point(136, 8)
        Me.ms.Name = "ms"
        Me.ms.ReadOnly = True
        Me.ms.Size = New System.Drawing.Size(32, 20)
        Me.ms.TabIndex = 6
        Me.ms.Text = "000"
        Me.ms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(120, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AcceptButton = Me.Button3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(175, 58)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Day)
        Me.Controls.Add(Me.ms)
        Me.Controls.Add(Me.Second)
        Me.Controls.Add(Me.Minute)
        Me.Controls.Add(Me.Hour)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Timer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Day As System.Windows.Forms.TextBox
    Friend WithEvents Second As System.Windows.Forms.TextBox
    Friend WithEvents Minute As System.Windows.Forms.TextBox
    Friend WithEvents Hour As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ms As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
