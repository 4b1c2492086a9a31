<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrRoutineALVONIX
   Inherits System.Windows.Forms.UserControl

   'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

   'Richiesto da Progettazione Windows Form
   Private components As System.ComponentModel.IContainer

   'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
   'Può essere modificata in Progettazione Windows Form.  
   'Non modificarla nell'editor del codice.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrRoutineALVONIX))
      Me.lblRoutineALVONIX15 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX14 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX13 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX8 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX7 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX6 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX5 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX4 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX3 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX2 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX1 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX11 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX10 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX9 = New System.Windows.Forms.Label
      Me.lblRoutineALVONIX12 = New System.Windows.Forms.Label
      Me.SuspendLayout()
      '
      'lblRoutineALVONIX15
      '
      Me.lblRoutineALVONIX15.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX15.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX15, "lblRoutineALVONIX15")
      Me.lblRoutineALVONIX15.Font = Nothing
      Me.lblRoutineALVONIX15.Name = "lblRoutineALVONIX15"
      '
      'lblRoutineALVONIX14
      '
      Me.lblRoutineALVONIX14.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX14.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX14, "lblRoutineALVONIX14")
      Me.lblRoutineALVONIX14.Font = Nothing
      Me.lblRoutineALVONIX14.Name = "lblRoutineALVONIX14"
      '
      'lblRoutineALVONIX13
      '
      Me.lblRoutineALVONIX13.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX13.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX13, "lblRoutineALVONIX13")
      Me.lblRoutineALVONIX13.Font = Nothing
      Me.lblRoutineALVONIX13.Name = "lblRoutineALVONIX13"
      '
      'lblRoutineALVONIX8
      '
      Me.lblRoutineALVONIX8.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX8.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX8, "lblRoutineALVONIX8")
      Me.lblRoutineALVONIX8.Font = Nothing
      Me.lblRoutineALVONIX8.Name = "lblRoutineALVONIX8"
      '
      'lblRoutineALVONIX7
      '
      Me.lblRoutineALVONIX7.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX7.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX7, "lblRoutineALVONIX7")
      Me.lblRoutineALVONIX7.Font = Nothing
      Me.lblRoutineALVONIX7.Name = "lblRoutineALVONIX7"
      '
      'lblRoutineALVONIX6
      '
      Me.lblRoutineALVONIX6.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX6.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX6, "lblRoutineALVONIX6")
      Me.lblRoutineALVONIX6.Font = Nothing
      Me.lblRoutineALVONIX6.Name = "lblRoutineALVONIX6"
      '
      'lblRoutineALVONIX5
      '
      Me.lblRoutineALVONIX5.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX5.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX5, "lblRoutineALVONIX5")
      Me.lblRoutineALVONIX5.Font = Nothing
      Me.lblRoutineALVONIX5.Name = "lblRoutineALVONIX5"
      '
      'lblRoutineALVONIX4
      '
      Me.lblRoutineALVONIX4.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX4.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX4, "lblRoutineALVONIX4")
      Me.lblRoutineALVONIX4.Font = Nothing
      Me.lblRoutineALVONIX4.Name = "lblRoutineALVONIX4"
      '
      'lblRoutineALVONIX3
      '
      Me.lblRoutineALVONIX3.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX3.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX3, "lblRoutineALVONIX3")
      Me.lblRoutineALVONIX3.Font = Nothing
      Me.lblRoutineALVONIX3.Name = "lblRoutineALVONIX3"
      '
      'lblRoutineALVONIX2
      '
      Me.lblRoutineALVONIX2.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX2.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX2, "lblRoutineALVONIX2")
      Me.lblRoutineALVONIX2.Font = Nothing
      Me.lblRoutineALVONIX2.Name = "lblRoutineALVONIX2"
      '
      'lblRoutineALVONIX1
      '
      Me.lblRoutineALVONIX1.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX1.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX1, "lblRoutineALVONIX1")
      Me.lblRoutineALVONIX1.Font = Nothing
      Me.lblRoutineALVONIX1.Name = "lblRoutineALVONIX1"
      '
      'lblRoutineALVONIX
      '
      Me.lblRoutineALVONIX.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX, "lblRoutineALVONIX")
      Me.lblRoutineALVONIX.Name = "lblRoutineALVONIX"
      '
      'lblRoutineALVONIX11
      '
      Me.lblRoutineALVONIX11.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX11.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX11, "lblRoutineALVONIX11")
      Me.lblRoutineALVONIX11.Font = Nothing
      Me.lblRoutineALVONIX11.Name = "lblRoutineALVONIX11"
      '
      'lblRoutineALVONIX10
      '
      Me.lblRoutineALVONIX10.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX10.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX10, "lblRoutineALVONIX10")
      Me.lblRoutineALVONIX10.Font = Nothing
      Me.lblRoutineALVONIX10.Name = "lblRoutineALVONIX10"
      '
      'lblRoutineALVONIX9
      '
      Me.lblRoutineALVONIX9.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX9.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX9, "lblRoutineALVONIX9")
      Me.lblRoutineALVONIX9.Font = Nothing
      Me.lblRoutineALVONIX9.Name = "lblRoutineALVONIX9"
      '
      'lblRoutineALVONIX12
      '
      Me.lblRoutineALVONIX12.AccessibleDescription = Nothing
      Me.lblRoutineALVONIX12.AccessibleName = Nothing
      resources.ApplyResources(Me.lblRoutineALVONIX12, "lblRoutineALVONIX12")
      Me.lblRoutineALVONIX12.Font = Nothing
      Me.lblRoutineALVONIX12.Name = "lblRoutineALVONIX12"
      '
      'usrRoutineALVONIX
      '
      Me.AccessibleDescription = Nothing
      Me.AccessibleName = Nothing
      resources.ApplyResources(Me, "$this")
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.White
      Me.BackgroundImage = Nothing
      Me.Controls.Add(Me.lblRoutineALVONIX12)
      Me.Controls.Add(Me.lblRoutineALVONIX11)
      Me.Controls.Add(Me.lblRoutineALVONIX10)
      Me.Controls.Add(Me.lblRoutineALVONIX9)
      Me.Controls.Add(Me.lblRoutineALVONIX15)
      Me.Controls.Add(Me.lblRoutineALVONIX14)
      Me.Controls.Add(Me.lblRoutineALVONIX13)
      Me.Controls.Add(Me.lblRoutineALVONIX8)
      Me.Controls.Add(Me.lblRoutineALVONIX7)
      Me.Controls.Add(Me.lblRoutineALVONIX6)
      Me.Controls.Add(Me.lblRoutineALVONIX5)
      Me.Controls.Add(Me.lblRoutineALVONIX4)
      Me.Controls.Add(Me.lblRoutineALVONIX3)
      Me.Controls.Add(Me.lblRoutineALVONIX2)
      Me.Controls.Add(Me.lblRoutineALVONIX1)
      Me.Controls.Add(Me.lblRoutineALVONIX)
      Me.Font = Nothing
      Me.Name = "usrRoutineALVONIX"
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents lblRoutineALVONIX15 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX14 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX13 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX8 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX7 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX6 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX5 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX4 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX3 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX2 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX1 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX11 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX10 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX9 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineALVONIX12 As System.Windows.Forms.Label

End Class
