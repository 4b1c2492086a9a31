<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class usrRoutineKkeybrd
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrRoutineKkeybrd))
      Me.lblRoutineKkeybrd8 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd7 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd6 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd5 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd4 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd3 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd2 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd1 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd9 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd10 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd11 = New System.Windows.Forms.Label()
      Me.lblRoutineKkeybrd12 = New System.Windows.Forms.Label()
      Me.SuspendLayout()
      '
      'lblRoutineKkeybrd8
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd8, "lblRoutineKkeybrd8")
      Me.lblRoutineKkeybrd8.Name = "lblRoutineKkeybrd8"
      '
      'lblRoutineKkeybrd7
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd7, "lblRoutineKkeybrd7")
      Me.lblRoutineKkeybrd7.Name = "lblRoutineKkeybrd7"
      '
      'lblRoutineKkeybrd6
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd6, "lblRoutineKkeybrd6")
      Me.lblRoutineKkeybrd6.Name = "lblRoutineKkeybrd6"
      '
      'lblRoutineKkeybrd5
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd5, "lblRoutineKkeybrd5")
      Me.lblRoutineKkeybrd5.Name = "lblRoutineKkeybrd5"
      '
      'lblRoutineKkeybrd4
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd4, "lblRoutineKkeybrd4")
      Me.lblRoutineKkeybrd4.Name = "lblRoutineKkeybrd4"
      '
      'lblRoutineKkeybrd3
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd3, "lblRoutineKkeybrd3")
      Me.lblRoutineKkeybrd3.Name = "lblRoutineKkeybrd3"
      '
      'lblRoutineKkeybrd2
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd2, "lblRoutineKkeybrd2")
      Me.lblRoutineKkeybrd2.Name = "lblRoutineKkeybrd2"
      '
      'lblRoutineKkeybrd1
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd1, "lblRoutineKkeybrd1")
      Me.lblRoutineKkeybrd1.Name = "lblRoutineKkeybrd1"
      '
      'lblRoutineKkeybrd
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd, "lblRoutineKkeybrd")
      Me.lblRoutineKkeybrd.Name = "lblRoutineKkeybrd"
      '
      'lblRoutineKkeybrd9
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd9, "lblRoutineKkeybrd9")
      Me.lblRoutineKkeybrd9.Name = "lblRoutineKkeybrd9"
      '
      'lblRoutineKkeybrd10
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd10, "lblRoutineKkeybrd10")
      Me.lblRoutineKkeybrd10.Name = "lblRoutineKkeybrd10"
      '
      'lblRoutineKkeybrd11
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd11, "lblRoutineKkeybrd11")
      Me.lblRoutineKkeybrd11.Name = "lblRoutineKkeybrd11"
      '
      'lblRoutineKkeybrd12
      '
      resources.ApplyResources(Me.lblRoutineKkeybrd12, "lblRoutineKkeybrd12")
      Me.lblRoutineKkeybrd12.Name = "lblRoutineKkeybrd12"
      '
      'usrRoutineKkeybrd
      '
      resources.ApplyResources(Me, "$this")
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.White
      Me.Controls.Add(Me.lblRoutineKkeybrd12)
      Me.Controls.Add(Me.lblRoutineKkeybrd11)
      Me.Controls.Add(Me.lblRoutineKkeybrd10)
      Me.Controls.Add(Me.lblRoutineKkeybrd9)
      Me.Controls.Add(Me.lblRoutineKkeybrd8)
      Me.Controls.Add(Me.lblRoutineKkeybrd7)
      Me.Controls.Add(Me.lblRoutineKkeybrd6)
      Me.Controls.Add(Me.lblRoutineKkeybrd5)
      Me.Controls.Add(Me.lblRoutineKkeybrd4)
      Me.Controls.Add(Me.lblRoutineKkeybrd3)
      Me.Controls.Add(Me.lblRoutineKkeybrd2)
      Me.Controls.Add(Me.lblRoutineKkeybrd1)
      Me.Controls.Add(Me.lblRoutineKkeybrd)
      Me.Name = "usrRoutineKkeybrd"
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents lblRoutineKkeybrd8 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd7 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd6 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd5 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd4 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd3 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd2 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd1 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd9 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd10 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd11 As System.Windows.Forms.Label
   Friend WithEvents lblRoutineKkeybrd12 As System.Windows.Forms.Label

End Class
