Option Explicit On
Option Strict On
Partial Class Led
   Inherits System.Windows.Forms.Control

   Private components As System.ComponentModel.IContainer

   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected  Overrides Sub Dispose(ByVal disposing As Boolean)
      Try
         If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
         End If
      Finally
         MyBase.Dispose(disposing)
      End Try
   End Sub


   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      '
      'Led
      '
      Me.SuspendLayout()
      Me.Cursor = System.Windows.Forms.Cursors.Hand
      Me.Size = New System.Drawing.Size(30, 30)
      Me.ResumeLayout(False)

   End Sub
End Class
