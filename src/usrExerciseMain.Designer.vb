<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrExerciseMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrExerciseMain))
        Me.lblExerciseMain = New System.Windows.Forms.Label()
        Me.lblExerciseMain1 = New System.Windows.Forms.Label()
        Me.lblExerciseMain2 = New System.Windows.Forms.Label()
        Me.lblExerciseMain3 = New System.Windows.Forms.Label()
        Me.lblExerciseMain4 = New System.Windows.Forms.Label()
        Me.lblExerciseMain5 = New System.Windows.Forms.Label()
        Me.lblExerciseMain6 = New System.Windows.Forms.Label()
        Me.lblExerciseMain7 = New System.Windows.Forms.Label()
        Me.lblExerciseMain8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblExerciseMain
        '
        Me.lblExerciseMain.AccessibleDescription = Nothing
        Me.lblExerciseMain.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain, "lblExerciseMain")
        Me.lblExerciseMain.Name = "lblExerciseMain"
        '
        'lblExerciseMain1
        '
        Me.lblExerciseMain1.AccessibleDescription = Nothing
        Me.lblExerciseMain1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain1, "lblExerciseMain1")
        Me.lblExerciseMain1.Font = Nothing
        Me.lblExerciseMain1.Name = "lblExerciseMain1"
        '
        'lblExerciseMain2
        '
        Me.lblExerciseMain2.AccessibleDescription = Nothing
        Me.lblExerciseMain2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain2, "lblExerciseMain2")
        Me.lblExerciseMain2.Font = Nothing
        Me.lblExerciseMain2.Name = "lblExerciseMain2"
        '
        'lblExerciseMain3
        '
        Me.lblExerciseMain3.AccessibleDescription = Nothing
        Me.lblExerciseMain3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain3, "lblExerciseMain3")
        Me.lblExerciseMain3.Font = Nothing
        Me.lblExerciseMain3.Name = "lblExerciseMain3"
        '
        'lblExerciseMain4
        '
        Me.lblExerciseMain4.AccessibleDescription = Nothing
        Me.lblExerciseMain4.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain4, "lblExerciseMain4")
        Me.lblExerciseMain4.Font = Nothing
        Me.lblExerciseMain4.Name = "lblExerciseMain4"
        '
        'lblExerciseMain5
        '
        Me.lblExerciseMain5.AccessibleDescription = Nothing
        Me.lblExerciseMain5.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain5, "lblExerciseMain5")
        Me.lblExerciseMain5.Font = Nothing
        Me.lblExerciseMain5.Name = "lblExerciseMain5"
        '
        'lblExerciseMain6
        '
        Me.lblExerciseMain6.AccessibleDescription = Nothing
        Me.lblExerciseMain6.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain6, "lblExerciseMain6")
        Me.lblExerciseMain6.Font = Nothing
        Me.lblExerciseMain6.Name = "lblExerciseMain6"
        '
        'lblExerciseMain7
        '
        Me.lblExerciseMain7.AccessibleDescription = Nothing
        Me.lblExerciseMain7.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain7, "lblExerciseMain7")
        Me.lblExerciseMain7.Font = Nothing
        Me.lblExerciseMain7.Name = "lblExerciseMain7"
        '
        'lblExerciseMain8
        '
        Me.lblExerciseMain8.AccessibleDescription = Nothing
        Me.lblExerciseMain8.AccessibleName = Nothing
        resources.ApplyResources(Me.lblExerciseMain8, "lblExerciseMain8")
        Me.lblExerciseMain8.Font = Nothing
        Me.lblExerciseMain8.Name = "lblExerciseMain8"
        '
        'usrExerciseMain
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.lblExerciseMain8)
        Me.Controls.Add(Me.lblExerciseMain7)
        Me.Controls.Add(Me.lblExerciseMain6)
        Me.Controls.Add(Me.lblExerciseMain5)
        Me.Controls.Add(Me.lblExerciseMain4)
        Me.Controls.Add(Me.lblExerciseMain3)
        Me.Controls.Add(Me.lblExerciseMain2)
        Me.Controls.Add(Me.lblExerciseMain1)
        Me.Controls.Add(Me.lblExerciseMain)
        Me.Font = Nothing
        Me.Name = "usrExerciseMain"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblExerciseMain As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain1 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain2 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain3 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain4 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain5 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain6 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain7 As System.Windows.Forms.Label
    Friend WithEvents lblExerciseMain8 As System.Windows.Forms.Label

End Class
