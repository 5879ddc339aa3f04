<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Slider
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Regulator As System.Windows.Forms.PictureBox
    Friend WithEvents TimerLight As System.Windows.Forms.Timer
    Friend WithEvents ctrlToolTip As System.Windows.Forms.ToolTip

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Regulator = New System.Windows.Forms.PictureBox
        Me.TimerLight = New System.Windows.Forms.Timer(Me.components)
        Me.ctrlToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Regulator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 150)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Regulator
        '
        Me.Regulator.BackColor = System.Drawing.Color.Transparent
        Me.Regulator.Cursor = System.Windows.Forms.Cursors.Default
        Me.Regulator.Location = New System.Drawing.Point(3, 63)
        Me.Regulator.Margin = New System.Windows.Forms.Padding(0)
        Me.Regulator.Name = "Regulator"
        Me.Regulator.Size = New System.Drawing.Size(14, 20)
        Me.Regulator.TabIndex = 1
        Me.Regulator.TabStop = False
        '
        'TimerLight
        '
        Me.TimerLight.Interval = 10
        '
        'ctrlToolTip
        '
        Me.ctrlToolTip.AutomaticDelay = 200
        Me.ctrlToolTip.AutoPopDelay = 5000
        Me.ctrlToolTip.InitialDelay = 20
        Me.ctrlToolTip.ReshowDelay = 40
        '
        'Slider
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Regulator)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Slider"
        Me.Size = New System.Drawing.Size(20, 150)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Regulator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
