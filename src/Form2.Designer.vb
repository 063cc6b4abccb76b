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
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Hour = New System.Windows.Forms.TextBox
        Me.Minute = New System.Windows.Forms.TextBox
        Me.Second = New System.Windows.Forms.TextBox
        Me.Month = New System.Windows.Forms.TextBox
        Me.Day = New System.Windows.Forms.TextBox
        Me.Year = New System.Windows.Forms.TextBox
        Me.AMPM = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Weekday = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Hour
        '
        Me.Hour.Location = New System.Drawing.Point(40, 8)
        Me.Hour.Name = "Hour"
        Me.Hour.ReadOnly = True
        Me.Hour.Size = New System.Drawing.Size(32, 20)
        Me.Hour.TabIndex = 0
        Me.Hour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minute
        '
        Me.Minute.Location = New System.Drawing.Point(72, 8)
        Me.Minute.Name = "Minute"
        Me.Minute.ReadOnly = True
        Me.Minute.Size = New System.Drawing.Size(32, 20)
        Me.Minute.TabIndex = 1
        Me.Minute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Second
        '
        Me.Second.Location = New System.Drawing.Point(104, 8)
        Me.Second.Name = "Second"
        Me.Second.ReadOnly = True
        Me.Second.Size = New System.Drawing.Size(32, 20)
        Me.Second.TabIndex = 2
        Me.Second.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Month
        '
        Me.Month.Location = New System.Drawing.Point(72, 28)
        Me.Month.Name = "Month"
        Me.Month.ReadOnly = True
        Me.Month.Size = New System.Drawing.Size(32, 20)
        Me.Month.TabIndex = 5
        Me.Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Day
        '
        Me.Day.Location = New System.Drawing.Point(104, 28)
        Me.Day.Name = "Day"
        Me.Day.ReadOnly = True
        Me.Day.Size = New System.Drawing.Size(32, 20)
        Me.Day.TabIndex = 6
        Me.Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Year
        '
        Me.Year.Location = New System.Drawing.Point(136, 28)
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        Me.Year.Size = New System.Drawing.Size(32, 20)
        Me.Year.TabIndex = 7
        Me.Year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AMPM
        '
        Me.AMPM.Location = New System.Drawing.Point(136, 8)
        Me.AMPM.Name = "AMPM"
        Me.AMPM.ReadOnly = True
        Me.AMPM.Size = New System.Drawing.Size(32, 20)
        Me.AMPM.TabIndex = 3
        Me.AMPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Time:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date:"
        '
        'Weekday
        '
        Me.Weekday.Location = New System.Drawing.Point(40, 28)
        Me.Weekday.Name = "Weekday"
        Me.Weekday.ReadOnly = True
        Me.Weekday.Size = New System.Drawing.Size(32, 20)
        Me.Weekday.TabIndex = 4
        Me.Weekday.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(56, 88)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(172, 53)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AMPM)
        Me.Controls.Add(Me.Year)
        Me.Controls.Add(Me.Day)
        Me.Controls.Add(Me.Weekday)
        Me.Controls.Add(Me.Month)
        Me.Controls.Add(Me.Second)
        Me.Controls.Add(Me.Minute)
        Me.Controls.Add(Me.Hour)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Clock"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Hour As System.Windows.Forms.TextBox
    Friend WithEvents Minute As System.Windows.Forms.TextBox
    Friend WithEvents Second As System.Windows.Forms.TextBox
    Friend WithEvents Month As System.Windows.Forms.TextBox
    Friend WithEvents Day As System.Windows.Forms.TextBox
    Friend WithEvents Year As System.Windows.Forms.TextBox
    Friend WithEvents AMPM As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Weekday As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
