<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrRoutineKclk
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrRoutineKclk))
        Me.lblRoutineKclk8 = New System.Windows.Forms.Label
        Me.lblRoutineKclk7 = New System.Windows.Forms.Label
        Me.lblRoutineKclk6 = New System.Windows.Forms.Label
        Me.lblRoutineKclk5 = New System.Windows.Forms.Label
        Me.lblRoutineKclk4 = New System.Windows.Forms.Label
        Me.lblRoutineKclk3 = New System.Windows.Forms.Label
        Me.lblRoutineKclk2 = New System.Windows.Forms.Label
        Me.lblRoutineKclk1 = New System.Windows.Forms.Label
        Me.lblRoutineKclk = New System.Windows.Forms.Label
        Me.lblRoutineKclk9 = New System.Windows.Forms.Label
        Me.lblRoutineKclk10 = New System.Windows.Forms.Label
        Me.lblRoutineKclk11 = New System.Windows.Forms.Label
        Me.lblRoutineKclk12 = New System.Windows.Forms.Label
        Me.lblRoutineKclk13 = New System.Windows.Forms.Label
        Me.lblRoutineKclk14 = New System.Windows.Forms.Label
        Me.lblRoutineKclk15 = New System.Windows.Forms.Label
        Me.lblRoutineKclk17 = New System.Windows.Forms.Label
        Me.lblRoutineKclk16 = New System.Windows.Forms.Label
        Me.lblRoutineKclk25 = New System.Windows.Forms.Label
        Me.lblRoutineKclk24 = New System.Windows.Forms.Label
        Me.lblRoutineKclk23 = New System.Windows.Forms.Label
        Me.lblRoutineKclk22 = New System.Windows.Forms.Label
        Me.lblRoutineKclk21 = New System.Windows.Forms.Label
        Me.lblRoutineKclk20 = New System.Windows.Forms.Label
        Me.lblRoutineKclk19 = New System.Windows.Forms.Label
        Me.lblRoutineKclk18 = New System.Windows.Forms.Label
        Me.lblRoutineKclk26 = New System.Windows.Forms.Label
        Me.lblRoutineKclk35 = New System.Windows.Forms.Label
        Me.lblRoutineKclk34 = New System.Windows.Forms.Label
        Me.lblRoutineKclk33 = New System.Windows.Forms.Label
        Me.lblRoutineKclk32 = New System.Windows.Forms.Label
        Me.lblRoutineKclk31 = New System.Windows.Forms.Label
        Me.lblRoutineKclk30 = New System.Windows.Forms.Label
        Me.lblRoutineKclk29 = New System.Windows.Forms.Label
        Me.lblRoutineKclk28 = New System.Windows.Forms.Label
        Me.lblRoutineKclk27 = New System.Windows.Forms.Label
        Me.lblRoutineKclk36 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblRoutineKclk8
        '
        Me.lblRoutineKclk8.AccessibleDescription = Nothing
        Me.lblRoutineKclk8.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk8, "lblRoutineKclk8")
        Me.lblRoutineKclk8.Font = Nothing
        Me.lblRoutineKclk8.Name = "lblRoutineKclk8"
        '
        'lblRoutineKclk7
        '
        Me.lblRoutineKclk7.AccessibleDescription = Nothing
        Me.lblRoutineKclk7.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk7, "lblRoutineKclk7")
        Me.lblRoutineKclk7.Font = Nothing
        Me.lblRoutineKclk7.Name = "lblRoutineKclk7"
        '
        'lblRoutineKclk6
        '
        Me.lblRoutineKclk6.AccessibleDescription = Nothing
        Me.lblRoutineKclk6.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk6, "lblRoutineKclk6")
        Me.lblRoutineKclk6.Font = Nothing
        Me.lblRoutineKclk6.Name = "lblRoutineKclk6"
        '
        'lblRoutineKclk5
        '
        Me.lblRoutineKclk5.AccessibleDescription = Nothing
        Me.lblRoutineKclk5.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk5, "lblRoutineKclk5")
        Me.lblRoutineKclk5.Font = Nothing
        Me.lblRoutineKclk5.Name = "lblRoutineKclk5"
        '
        'lblRoutineKclk4
        '
        Me.lblRoutineKclk4.AccessibleDescription = Nothing
        Me.lblRoutineKclk4.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk4, "lblRoutineKclk4")
        Me.lblRoutineKclk4.Font = Nothing
        Me.lblRoutineKclk4.Name = "lblRoutineKclk4"
        '
        'lblRoutineKclk3
        '
        Me.lblRoutineKclk3.AccessibleDescription = Nothing
        Me.lblRoutineKclk3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk3, "lblRoutineKclk3")
        Me.lblRoutineKclk3.Font = Nothing
        Me.lblRoutineKclk3.Name = "lblRoutineKclk3"
        '
        'lblRoutineKclk2
        '
        Me.lblRoutineKclk2.AccessibleDescription = Nothing
        Me.lblRoutineKclk2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk2, "lblRoutineKclk2")
        Me.lblRoutineKclk2.Font = Nothing
        Me.lblRoutineKclk2.Name = "lblRoutineKclk2"
        '
        'lblRoutineKclk1
        '
        Me.lblRoutineKclk1.AccessibleDescription = Nothing
        Me.lblRoutineKclk1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk1, "lblRoutineKclk1")
        Me.lblRoutineKclk1.Font = Nothing
        Me.lblRoutineKclk1.Name = "lblRoutineKclk1"
        '
        'lblRoutineKclk
        '
        Me.lblRoutineKclk.AccessibleDescription = Nothing
        Me.lblRoutineKclk.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk, "lblRoutineKclk")
        Me.lblRoutineKclk.Name = "lblRoutineKclk"
        '
        'lblRoutineKclk9
        '
        Me.lblRoutineKclk9.AccessibleDescription = Nothing
        Me.lblRoutineKclk9.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk9, "lblRoutineKclk9")
        Me.lblRoutineKclk9.Font = Nothing
        Me.lblRoutineKclk9.Name = "lblRoutineKclk9"
        '
        'lblRoutineKclk10
        '
        Me.lblRoutineKclk10.AccessibleDescription = Nothing
        Me.lblRoutineKclk10.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk10, "lblRoutineKclk10")
        Me.lblRoutineKclk10.Font = Nothing
        Me.lblRoutineKclk10.Name = "lblRoutineKclk10"
        '
        'lblRoutineKclk11
        '
        Me.lblRoutineKclk11.AccessibleDescription = Nothing
        Me.lblRoutineKclk11.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk11, "lblRoutineKclk11")
        Me.lblRoutineKclk11.Font = Nothing
        Me.lblRoutineKclk11.Name = "lblRoutineKclk11"
        '
        'lblRoutineKclk12
        '
        Me.lblRoutineKclk12.AccessibleDescription = Nothing
        Me.lblRoutineKclk12.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk12, "lblRoutineKclk12")
        Me.lblRoutineKclk12.Font = Nothing
        Me.lblRoutineKclk12.Name = "lblRoutineKclk12"
        '
        'lblRoutineKclk13
        '
        Me.lblRoutineKclk13.AccessibleDescription = Nothing
        Me.lblRoutineKclk13.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk13, "lblRoutineKclk13")
        Me.lblRoutineKclk13.Font = Nothing
        Me.lblRoutineKclk13.Name = "lblRoutineKclk13"
        '
        'lblRoutineKclk14
        '
        Me.lblRoutineKclk14.AccessibleDescription = Nothing
        Me.lblRoutineKclk14.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk14, "lblRoutineKclk14")
        Me.lblRoutineKclk14.Font = Nothing
        Me.lblRoutineKclk14.Name = "lblRoutineKclk14"
        '
        'lblRoutineKclk15
        '
        Me.lblRoutineKclk15.AccessibleDescription = Nothing
        Me.lblRoutineKclk15.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk15, "lblRoutineKclk15")
        Me.lblRoutineKclk15.Font = Nothing
        Me.lblRoutineKclk15.Name = "lblRoutineKclk15"
        '
        'lblRoutineKclk17
        '
        Me.lblRoutineKclk17.AccessibleDescription = Nothing
        Me.lblRoutineKclk17.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk17, "lblRoutineKclk17")
        Me.lblRoutineKclk17.Font = Nothing
        Me.lblRoutineKclk17.Name = "lblRoutineKclk17"
        '
        'lblRoutineKclk16
        '
        Me.lblRoutineKclk16.AccessibleDescription = Nothing
        Me.lblRoutineKclk16.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk16, "lblRoutineKclk16")
        Me.lblRoutineKclk16.Font = Nothing
        Me.lblRoutineKclk16.Name = "lblRoutineKclk16"
        '
        'lblRoutineKclk25
        '
        Me.lblRoutineKclk25.AccessibleDescription = Nothing
        Me.lblRoutineKclk25.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk25, "lblRoutineKclk25")
        Me.lblRoutineKclk25.Font = Nothing
        Me.lblRoutineKclk25.Name = "lblRoutineKclk25"
        '
        'lblRoutineKclk24
        '
        Me.lblRoutineKclk24.AccessibleDescription = Nothing
        Me.lblRoutineKclk24.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk24, "lblRoutineKclk24")
        Me.lblRoutineKclk24.Font = Nothing
        Me.lblRoutineKclk24.Name = "lblRoutineKclk24"
        '
        'lblRoutineKclk23
        '
        Me.lblRoutineKclk23.AccessibleDescription = Nothing
        Me.lblRoutineKclk23.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk23, "lblRoutineKclk23")
        Me.lblRoutineKclk23.Font = Nothing
        Me.lblRoutineKclk23.Name = "lblRoutineKclk23"
        '
        'lblRoutineKclk22
        '
        Me.lblRoutineKclk22.AccessibleDescription = Nothing
        Me.lblRoutineKclk22.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk22, "lblRoutineKclk22")
        Me.lblRoutineKclk22.Font = Nothing
        Me.lblRoutineKclk22.Name = "lblRoutineKclk22"
        '
        'lblRoutineKclk21
        '
        Me.lblRoutineKclk21.AccessibleDescription = Nothing
        Me.lblRoutineKclk21.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk21, "lblRoutineKclk21")
        Me.lblRoutineKclk21.Font = Nothing
        Me.lblRoutineKclk21.Name = "lblRoutineKclk21"
        '
        'lblRoutineKclk20
        '
        Me.lblRoutineKclk20.AccessibleDescription = Nothing
        Me.lblRoutineKclk20.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk20, "lblRoutineKclk20")
        Me.lblRoutineKclk20.Font = Nothing
        Me.lblRoutineKclk20.Name = "lblRoutineKclk20"
        '
        'lblRoutineKclk19
        '
        Me.lblRoutineKclk19.AccessibleDescription = Nothing
        Me.lblRoutineKclk19.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk19, "lblRoutineKclk19")
        Me.lblRoutineKclk19.Font = Nothing
        Me.lblRoutineKclk19.Name = "lblRoutineKclk19"
        '
        'lblRoutineKclk18
        '
        Me.lblRoutineKclk18.AccessibleDescription = Nothing
        Me.lblRoutineKclk18.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk18, "lblRoutineKclk18")
        Me.lblRoutineKclk18.Font = Nothing
        Me.lblRoutineKclk18.Name = "lblRoutineKclk18"
        '
        'lblRoutineKclk26
        '
        Me.lblRoutineKclk26.AccessibleDescription = Nothing
        Me.lblRoutineKclk26.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk26, "lblRoutineKclk26")
        Me.lblRoutineKclk26.Font = Nothing
        Me.lblRoutineKclk26.Name = "lblRoutineKclk26"
        '
        'lblRoutineKclk35
        '
        Me.lblRoutineKclk35.AccessibleDescription = Nothing
        Me.lblRoutineKclk35.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk35, "lblRoutineKclk35")
        Me.lblRoutineKclk35.Font = Nothing
        Me.lblRoutineKclk35.Name = "lblRoutineKclk35"
        '
        'lblRoutineKclk34
        '
        Me.lblRoutineKclk34.AccessibleDescription = Nothing
        Me.lblRoutineKclk34.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk34, "lblRoutineKclk34")
        Me.lblRoutineKclk34.Font = Nothing
        Me.lblRoutineKclk34.Name = "lblRoutineKclk34"
        '
        'lblRoutineKclk33
        '
        Me.lblRoutineKclk33.AccessibleDescription = Nothing
        Me.lblRoutineKclk33.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk33, "lblRoutineKclk33")
        Me.lblRoutineKclk33.Font = Nothing
        Me.lblRoutineKclk33.Name = "lblRoutineKclk33"
        '
        'lblRoutineKclk32
        '
        Me.lblRoutineKclk32.AccessibleDescription = Nothing
        Me.lblRoutineKclk32.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk32, "lblRoutineKclk32")
        Me.lblRoutineKclk32.Font = Nothing
        Me.lblRoutineKclk32.Name = "lblRoutineKclk32"
        '
        'lblRoutineKclk31
        '
        Me.lblRoutineKclk31.AccessibleDescription = Nothing
        Me.lblRoutineKclk31.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk31, "lblRoutineKclk31")
        Me.lblRoutineKclk31.Font = Nothing
        Me.lblRoutineKclk31.Name = "lblRoutineKclk31"
        '
        'lblRoutineKclk30
        '
        Me.lblRoutineKclk30.AccessibleDescription = Nothing
        Me.lblRoutineKclk30.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk30, "lblRoutineKclk30")
        Me.lblRoutineKclk30.Font = Nothing
        Me.lblRoutineKclk30.Name = "lblRoutineKclk30"
        '
        'lblRoutineKclk29
        '
        Me.lblRoutineKclk29.AccessibleDescription = Nothing
        Me.lblRoutineKclk29.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk29, "lblRoutineKclk29")
        Me.lblRoutineKclk29.Font = Nothing
        Me.lblRoutineKclk29.Name = "lblRoutineKclk29"
        '
        'lblRoutineKclk28
        '
        Me.lblRoutineKclk28.AccessibleDescription = Nothing
        Me.lblRoutineKclk28.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk28, "lblRoutineKclk28")
        Me.lblRoutineKclk28.Font = Nothing
        Me.lblRoutineKclk28.Name = "lblRoutineKclk28"
        '
        'lblRoutineKclk27
        '
        Me.lblRoutineKclk27.AccessibleDescription = Nothing
        Me.lblRoutineKclk27.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk27, "lblRoutineKclk27")
        Me.lblRoutineKclk27.Font = Nothing
        Me.lblRoutineKclk27.Name = "lblRoutineKclk27"
        '
        'lblRoutineKclk36
        '
        Me.lblRoutineKclk36.AccessibleDescription = Nothing
        Me.lblRoutineKclk36.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRoutineKclk36, "lblRoutineKclk36")
        Me.lblRoutineKclk36.Font = Nothing
        Me.lblRoutineKclk36.Name = "lblRoutineKclk36"
        '
        'usrRoutineKclk
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.lblRoutineKclk36)
        Me.Controls.Add(Me.lblRoutineKclk35)
        Me.Controls.Add(Me.lblRoutineKclk34)
        Me.Controls.Add(Me.lblRoutineKclk33)
        Me.Controls.Add(Me.lblRoutineKclk32)
        Me.Controls.Add(Me.lblRoutineKclk31)
        Me.Controls.Add(Me.lblRoutineKclk30)
        Me.Controls.Add(Me.lblRoutineKclk29)
        Me.Controls.Add(Me.lblRoutineKclk28)
        Me.Controls.Add(Me.lblRoutineKclk27)
        Me.Controls.Add(Me.lblRoutineKclk26)
        Me.Controls.Add(Me.lblRoutineKclk25)
        Me.Controls.Add(Me.lblRoutineKclk24)
        Me.Controls.Add(Me.lblRoutineKclk23)
        Me.Controls.Add(Me.lblRoutineKclk22)
        Me.Controls.Add(Me.lblRoutineKclk21)
        Me.Controls.Add(Me.lblRoutineKclk20)
        Me.Controls.Add(Me.lblRoutineKclk19)
        Me.Controls.Add(Me.lblRoutineKclk18)
        Me.Controls.Add(Me.lblRoutineKclk16)
        Me.Controls.Add(Me.lblRoutineKclk17)
        Me.Controls.Add(Me.lblRoutineKclk15)
        Me.Controls.Add(Me.lblRoutineKclk14)
        Me.Controls.Add(Me.lblRoutineKclk13)
        Me.Controls.Add(Me.lblRoutineKclk12)
        Me.Controls.Add(Me.lblRoutineKclk11)
        Me.Controls.Add(Me.lblRoutineKclk10)
        Me.Controls.Add(Me.lblRoutineKclk9)
        Me.Controls.Add(Me.lblRoutineKclk8)
        Me.Controls.Add(Me.lblRoutineKclk7)
        Me.Controls.Add(Me.lblRoutineKclk6)
        Me.Controls.Add(Me.lblRoutineKclk5)
        Me.Controls.Add(Me.lblRoutineKclk4)
        Me.Controls.Add(Me.lblRoutineKclk3)
        Me.Controls.Add(Me.lblRoutineKclk2)
        Me.Controls.Add(Me.lblRoutineKclk1)
        Me.Controls.Add(Me.lblRoutineKclk)
        Me.Font = Nothing
        Me.Name = "usrRoutineKclk"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRoutineKclk8 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk7 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk6 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk5 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk4 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk3 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk2 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk1 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk9 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk10 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk11 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk12 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk13 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk14 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk15 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk17 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk16 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk25 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk24 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk23 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk22 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk21 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk20 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk19 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk18 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk26 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk35 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk34 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk33 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk32 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk31 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk30 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk29 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk28 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk27 As System.Windows.Forms.Label
    Friend WithEvents lblRoutineKclk36 As System.Windows.Forms.Label
End Class
