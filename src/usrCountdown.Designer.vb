<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrCountdown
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrCountdown))
        Me.gbxCountdown = New System.Windows.Forms.GroupBox()
        Me.btnSkip = New System.Windows.Forms.Button()
        Me.txtCountdown = New System.Windows.Forms.TextBox()
        Me.lblCountdown = New System.Windows.Forms.Label()
        Me.tmrCountdown = New System.Windows.Forms.Timer(Me.components)
        Me.gbxCountdown.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxCountdown
        '
        Me.gbxCountdown.Controls.Add(Me.btnSkip)
        Me.gbxCountdown.Controls.Add(Me.txtCountdown)
        Me.gbxCountdown.Controls.Add(Me.lblCountdown)
        resources.ApplyResources(Me.gbxCountdown, "gbxCountdown")
        Me.gbxCountdown.Name = "gbxCountdown"
        Me.gbxCountdown.TabStop = False
        '
        'btnSkip
        '
        resources.ApplyResources(Me.btnSkip, "btnSkip")
        Me.btnSkip.Name = "btnSkip"
        Me.btnSkip.UseVisualStyleBackColor = True
        '
        'txtCountdown
        '
        Me.txtCountdown.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.txtCountdown, "txtCountdown")
        Me.txtCountdown.Name = "txtCountdown"
        Me.txtCountdown.ReadOnly = True
        '
        'lblCountdown
        '
        resources.ApplyResources(Me.lblCountdown, "lblCountdown")
        Me.lblCountdown.Name = "lblCountdown"
        '
        'tmrCountdown
        '
        Me.tmrCountdown.Interval = 1000
        '
        'usrCountdown
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.gbxCountdown)
        Me.Name = "usrCountdown"
        Me.gbxCountdown.ResumeLayout(False)
        Me.gbxCountdown.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxCountdown As System.Windows.Forms.GroupBox
    Friend WithEvents lblCountdown As System.Windows.Forms.Label
    Friend WithEvents txtCountdown As System.Windows.Forms.TextBox
    Friend WithEvents btnSkip As System.Windows.Forms.Button
    Friend WithEvents tmrCountdown As System.Windows.Forms.Timer

End Class
