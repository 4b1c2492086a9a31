<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrRoutineKsen
   Inherits System.Windows.Forms.UserControl

   'UserControl overrides dispose to clean up the component list.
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrRoutineKsen))
      Me.lblRoutineKsen11 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen10 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen9 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen8 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen7 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen6 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen3 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen5 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen4 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen1 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen2 = New System.Windows.Forms.Label()
      Me.lblRoutineKsen = New System.Windows.Forms.Label()
      Me.SuspendLayout()
      '
      'lblRoutineKsen11
      '
      Me.lblRoutineKsen11.AccessibleDescription = Nothing
      Me.lblRoutineKsen11.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen11, "lblRoutineKsen11")
      Me.lblRoutineKsen11.Font = Nothing
      Me.lblRoutineKsen11.Name = "lblRoutineKsen11"
      '
      'lblRoutineKsen10
      '
      Me.lblRoutineKsen10.AccessibleDescription = Nothing
      Me.lblRoutineKsen10.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen10, "lblRoutineKsen10")
      Me.lblRoutineKsen10.Font = Nothing
      Me.lblRoutineKsen10.Name = "lblRoutineKsen10"
      '
      'lblRoutineKsen9
      '
      Me.lblRoutineKsen9.AccessibleDescription = Nothing
      Me.lblRoutineKsen9.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen9, "lblRoutineKsen9")
      Me.lblRoutineKsen9.Font = Nothing
      Me.lblRoutineKsen9.Name = "lblRoutineKsen9"
      '
      'lblRoutineKsen8
      '
      Me.lblRoutineKsen8.AccessibleDescription = Nothing
      Me.lblRoutineKsen8.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen8, "lblRoutineKsen8")
      Me.lblRoutineKsen8.Font = Nothing
      Me.lblRoutineKsen8.Name = "lblRoutineKsen8"
      '
      'lblRoutineKsen7
      '
      Me.lblRoutineKsen7.AccessibleDescription = Nothing
      Me.lblRoutineKsen7.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen7, "lblRoutineKsen7")
      Me.lblRoutineKsen7.Font = Nothing
      Me.lblRoutineKsen7.Name = "lblRoutineKsen7"
      '
      'lblRoutineKsen6
      '
      Me.lblRoutineKsen6.AccessibleDescription = Nothing
      Me.lblRoutineKsen6.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen6, "lblRoutineKsen6")
      Me.lblRoutineKsen6.Font = Nothing
      Me.lblRoutineKsen6.Name = "lblRoutineKsen6"
      '
      'lblRoutineKsen3
      '
      Me.lblRoutineKsen3.AccessibleDescription = Nothing
      Me.lblRoutineKsen3.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen3, "lblRoutineKsen3")
      Me.lblRoutineKsen3.Font = Nothing
      Me.lblRoutineKsen3.Name = "lblRoutineKsen3"
      '
      'lblRoutineKsen5
      '
      Me.lblRoutineKsen5.AccessibleDescription = Nothing
      Me.lblRoutineKsen5.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen5, "lblRoutineKsen5")
      Me.lblRoutineKsen5.Font = Nothing
      Me.lblRoutineKsen5.Name = "lblRoutineKsen5"
      '
      'lblRoutineKsen4
      '
      Me.lblRoutineKsen4.AccessibleDescription = Nothing
      Me.lblRoutineKsen4.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen4, "lblRoutineKsen4")
      Me.lblRoutineKsen4.Font = Nothing
      Me.lblRoutineKsen4.Name = "lblRoutineKsen4"
      '
      'lblRoutineKsen1
      '
      Me.lblRoutineKsen1.AccessibleDescription = Nothing
      Me.lblRoutineKsen1.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen1, "lblRoutineKsen1")
      Me.lblRoutineKsen1.Font = Nothing
      Me.lblRoutineKsen1.Name = "lblRoutineKsen1"
      '
      'lblRoutineKsen2
      '
      Me.lblRoutineKsen2.AccessibleDescription = Nothing
      Me.lblRoutineKsen2.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen2, "lblRoutineKsen2")
      Me.lblRoutineKsen2.Font = Nothing
      Me.lblRoutineKsen2.Name = "lblRoutineKsen2"
      '
      'lblRoutineKsen
      '
      Me.lblRoutineKsen.AccessibleDescription = Nothing
      Me.lblRoutineKsen.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineKsen, "lblRoutineKsen")
      Me.lblRoutineKsen.Name = "lblRoutineKsen"
      '
      'usrRoutineKsen
      '
      Me.AccessibleDescription = Nothing
      Me.AccessibleName = Nothing
      resources.ApplyResources(Me, "$this")
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.White
      Me.BackgroundImage = Nothing
      Me.Controls.Add(Me.lblRoutineKsen11)
      Me.Controls.Add(Me.lblRoutineKsen10)
      Me.Controls.Add(Me.lblRoutineKsen9)
      Me.Controls.Add(Me.lblRoutineKsen8)
      Me.Controls.Add(Me.lblRoutineKsen7)
      Me.Controls.Add(Me.lblRoutineKsen6)
      Me.Controls.Add(Me.lblRoutineKsen3)
      Me.Controls.Add(Me.lblRoutineKsen5)
      Me.Controls.Add(Me.lblRoutineKsen4)
      Me.Controls.Add(Me.lblRoutineKsen1)
      Me.Controls.Add(Me.lblRoutineKsen2)
      Me.Controls.Add(Me.lblRoutineKsen)
      Me.Font = Nothing
      Me.Name = "usrRoutineKsen"
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents lblRoutineKsen11 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen10 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen9 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen8 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen7 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen6 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen3 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen5 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen4 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen1 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen2 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKsen As System.Windows.Forms.Label

End Class
