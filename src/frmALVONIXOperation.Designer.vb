<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmALVONIXOperation
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmALVONIXOperation))
        Me.gbxKISR = New System.Windows.Forms.GroupBox()
        Me.lblIRET = New System.Windows.Forms.Label()
        Me.lblEOI = New System.Windows.Forms.Label()
        Me.lblPKDMA = New System.Windows.Forms.Label()
        Me.lblIPStatus = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.gbxStart = New System.Windows.Forms.GroupBox()
        Me.cbxSignals = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.rdbNotStop = New System.Windows.Forms.RadioButton()
        Me.rdbStop = New System.Windows.Forms.RadioButton()
        Me.gbxPKDMA = New System.Windows.Forms.GroupBox()
        Me.lblPKdisk = New System.Windows.Forms.Label()
        Me.lblOPControl = New System.Windows.Forms.Label()
        Me.lblOPLength = New System.Windows.Forms.Label()
        Me.lblOPAddress = New System.Windows.Forms.Label()
        Me.tlsDMA = New System.Windows.Forms.ToolStrip()
        Me.tsddbGo = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmiALVONIXExercise = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsddbSimulator = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmiProgramALVONIX = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsddbHelp = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmiHelpTopics = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrSimulator = New System.Windows.Forms.Timer(Me.components)
        Me.alvonixCircuit = New ALVONIX.usrCircuit()
        Me.gbxKISR.SuspendLayout()
        Me.gbxStart.SuspendLayout()
        Me.gbxPKDMA.SuspendLayout()
        Me.tlsDMA.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxKISR
        '
        Me.gbxKISR.AccessibleDescription = Nothing
        Me.gbxKISR.AccessibleName = Nothing
        resources.ApplyResources(Me.gbxKISR, "gbxKISR")
        Me.gbxKISR.BackgroundImage = Nothing
        Me.gbxKISR.Controls.Add(Me.lblIRET)
        Me.gbxKISR.Controls.Add(Me.lblEOI)
        Me.gbxKISR.Controls.Add(Me.lblPKDMA)
        Me.gbxKISR.Controls.Add(Me.lblIPStatus)
        Me.gbxKISR.Font = Nothing
        Me.gbxKISR.Name = "gbxKISR"
        Me.gbxKISR.TabStop = False
        '
        'lblIRET
        '
        Me.lblIRET.AccessibleDescription = Nothing
        Me.lblIRET.AccessibleName = Nothing
        resources.ApplyResources(Me.lblIRET, "lblIRET")
        Me.lblIRET.Font = Nothing
        Me.lblIRET.Name = "lblIRET"
        '
        'lblEOI
        '
        Me.lblEOI.AccessibleDescription = Nothing
        Me.lblEOI.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEOI, "lblEOI")
        Me.lblEOI.Font = Nothing
        Me.lblEOI.Name = "lblEOI"
        '
        'lblPKDMA
        '
        Me.lblPKDMA.AccessibleDescription = Nothing
        Me.lblPKDMA.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPKDMA, "lblPKDMA")
        Me.lblPKDMA.Font = Nothing
        Me.lblPKDMA.Name = "lblPKDMA"
        '
        'lblIPStatus
        '
        Me.lblIPStatus.AccessibleDescription = Nothing
        Me.lblIPStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.lblIPStatus, "lblIPStatus")
        Me.lblIPStatus.Font = Nothing
        Me.lblIPStatus.Name = "lblIPStatus"
        '
        'btnNext
        '
        Me.btnNext.AccessibleDescription = Nothing
        Me.btnNext.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.BackgroundImage = Nothing
        Me.btnNext.Name = "btnNext"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.AccessibleDescription = Nothing
        Me.btnStop.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStop, "btnStop")
        Me.btnStop.BackgroundImage = Nothing
        Me.btnStop.Font = Nothing
        Me.btnStop.Name = "btnStop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'gbxStart
        '
        Me.gbxStart.AccessibleDescription = Nothing
        Me.gbxStart.AccessibleName = Nothing
        resources.ApplyResources(Me.gbxStart, "gbxStart")
        Me.gbxStart.BackgroundImage = Nothing
        Me.gbxStart.Controls.Add(Me.cbxSignals)
        Me.gbxStart.Controls.Add(Me.btnStart)
        Me.gbxStart.Controls.Add(Me.rdbNotStop)
        Me.gbxStart.Controls.Add(Me.rdbStop)
        Me.gbxStart.Font = Nothing
        Me.gbxStart.Name = "gbxStart"
        Me.gbxStart.TabStop = False
        '
        'cbxSignals
        '
        Me.cbxSignals.AccessibleDescription = Nothing
        Me.cbxSignals.AccessibleName = Nothing
        resources.ApplyResources(Me.cbxSignals, "cbxSignals")
        Me.cbxSignals.BackgroundImage = Nothing
        Me.cbxSignals.Checked = True
        Me.cbxSignals.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxSignals.Font = Nothing
        Me.cbxSignals.Name = "cbxSignals"
        Me.cbxSignals.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.AccessibleDescription = Nothing
        Me.btnStart.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStart, "btnStart")
        Me.btnStart.BackgroundImage = Nothing
        Me.btnStart.Name = "btnStart"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'rdbNotStop
        '
        Me.rdbNotStop.AccessibleDescription = Nothing
        Me.rdbNotStop.AccessibleName = Nothing
        resources.ApplyResources(Me.rdbNotStop, "rdbNotStop")
        Me.rdbNotStop.BackgroundImage = Nothing
        Me.rdbNotStop.Font = Nothing
        Me.rdbNotStop.Name = "rdbNotStop"
        Me.rdbNotStop.TabStop = True
        Me.rdbNotStop.UseVisualStyleBackColor = True
        '
        'rdbStop
        '
        Me.rdbStop.AccessibleDescription = Nothing
        Me.rdbStop.AccessibleName = Nothing
        resources.ApplyResources(Me.rdbStop, "rdbStop")
        Me.rdbStop.BackgroundImage = Nothing
        Me.rdbStop.Font = Nothing
        Me.rdbStop.Name = "rdbStop"
        Me.rdbStop.TabStop = True
        Me.rdbStop.UseVisualStyleBackColor = True
        '
        'gbxPKDMA
        '
        Me.gbxPKDMA.AccessibleDescription = Nothing
        Me.gbxPKDMA.AccessibleName = Nothing
        resources.ApplyResources(Me.gbxPKDMA, "gbxPKDMA")
        Me.gbxPKDMA.BackgroundImage = Nothing
        Me.gbxPKDMA.Controls.Add(Me.lblPKdisk)
        Me.gbxPKDMA.Controls.Add(Me.lblOPControl)
        Me.gbxPKDMA.Controls.Add(Me.lblOPLength)
        Me.gbxPKDMA.Controls.Add(Me.lblOPAddress)
        Me.gbxPKDMA.Font = Nothing
        Me.gbxPKDMA.Name = "gbxPKDMA"
        Me.gbxPKDMA.TabStop = False
        '
        'lblPKdisk
        '
        Me.lblPKdisk.AccessibleDescription = Nothing
        Me.lblPKdisk.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPKdisk, "lblPKdisk")
        Me.lblPKdisk.Font = Nothing
        Me.lblPKdisk.Name = "lblPKdisk"
        '
        'lblOPControl
        '
        Me.lblOPControl.AccessibleDescription = Nothing
        Me.lblOPControl.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOPControl, "lblOPControl")
        Me.lblOPControl.Font = Nothing
        Me.lblOPControl.Name = "lblOPControl"
        '
        'lblOPLength
        '
        Me.lblOPLength.AccessibleDescription = Nothing
        Me.lblOPLength.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOPLength, "lblOPLength")
        Me.lblOPLength.Font = Nothing
        Me.lblOPLength.Name = "lblOPLength"
        '
        'lblOPAddress
        '
        Me.lblOPAddress.AccessibleDescription = Nothing
        Me.lblOPAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOPAddress, "lblOPAddress")
        Me.lblOPAddress.Font = Nothing
        Me.lblOPAddress.Name = "lblOPAddress"
        '
        'tlsDMA
        '
        Me.tlsDMA.AccessibleDescription = Nothing
        Me.tlsDMA.AccessibleName = Nothing
        resources.ApplyResources(Me.tlsDMA, "tlsDMA")
        Me.tlsDMA.BackgroundImage = Nothing
        Me.tlsDMA.Font = Nothing
        Me.tlsDMA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsddbGo, Me.tsddbSimulator, Me.tsddbHelp})
        Me.tlsDMA.Name = "tlsDMA"
        Me.tlsDMA.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'tsddbGo
        '
        Me.tsddbGo.AccessibleDescription = Nothing
        Me.tsddbGo.AccessibleName = Nothing
        resources.ApplyResources(Me.tsddbGo, "tsddbGo")
        Me.tsddbGo.BackgroundImage = Nothing
        Me.tsddbGo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsddbGo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiALVONIXExercise})
        Me.tsddbGo.Name = "tsddbGo"
        '
        'tsmiALVONIXExercise
        '
        Me.tsmiALVONIXExercise.AccessibleDescription = Nothing
        Me.tsmiALVONIXExercise.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiALVONIXExercise, "tsmiALVONIXExercise")
        Me.tsmiALVONIXExercise.BackgroundImage = Nothing
        Me.tsmiALVONIXExercise.Name = "tsmiALVONIXExercise"
        Me.tsmiALVONIXExercise.ShortcutKeyDisplayString = Nothing
        '
        'tsddbSimulator
        '
        Me.tsddbSimulator.AccessibleDescription = Nothing
        Me.tsddbSimulator.AccessibleName = Nothing
        resources.ApplyResources(Me.tsddbSimulator, "tsddbSimulator")
        Me.tsddbSimulator.BackgroundImage = Nothing
        Me.tsddbSimulator.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsddbSimulator.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiProgramALVONIX})
        Me.tsddbSimulator.Name = "tsddbSimulator"
        '
        'tsmiProgramALVONIX
        '
        Me.tsmiProgramALVONIX.AccessibleDescription = Nothing
        Me.tsmiProgramALVONIX.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiProgramALVONIX, "tsmiProgramALVONIX")
        Me.tsmiProgramALVONIX.BackgroundImage = Nothing
        Me.tsmiProgramALVONIX.Name = "tsmiProgramALVONIX"
        Me.tsmiProgramALVONIX.ShortcutKeyDisplayString = Nothing
        '
        'tsddbHelp
        '
        Me.tsddbHelp.AccessibleDescription = Nothing
        Me.tsddbHelp.AccessibleName = Nothing
        resources.ApplyResources(Me.tsddbHelp, "tsddbHelp")
        Me.tsddbHelp.BackgroundImage = Nothing
        Me.tsddbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsddbHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHelpTopics, Me.tsmiAbout})
        Me.tsddbHelp.Name = "tsddbHelp"
        '
        'tsmiHelpTopics
        '
        Me.tsmiHelpTopics.AccessibleDescription = Nothing
        Me.tsmiHelpTopics.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiHelpTopics, "tsmiHelpTopics")
        Me.tsmiHelpTopics.BackgroundImage = Nothing
        Me.tsmiHelpTopics.Name = "tsmiHelpTopics"
        Me.tsmiHelpTopics.ShortcutKeyDisplayString = Nothing
        '
        'tsmiAbout
        '
        Me.tsmiAbout.AccessibleDescription = Nothing
        Me.tsmiAbout.AccessibleName = Nothing
        resources.ApplyResources(Me.tsmiAbout, "tsmiAbout")
        Me.tsmiAbout.BackgroundImage = Nothing
        Me.tsmiAbout.Name = "tsmiAbout"
        Me.tsmiAbout.ShortcutKeyDisplayString = Nothing
        '
        'tmrSimulator
        '
        Me.tmrSimulator.Interval = 1000
        '
        'alvonixCircuit
        '
        Me.alvonixCircuit.AccessibleDescription = Nothing
        Me.alvonixCircuit.AccessibleName = Nothing
        resources.ApplyResources(Me.alvonixCircuit, "alvonixCircuit")
        Me.alvonixCircuit.BackgroundImage = Nothing
        Me.alvonixCircuit.Font = Nothing
        Me.alvonixCircuit.Name = "alvonixCircuit"
        '
        'frmALVONIXOperation
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.alvonixCircuit)
        Me.Controls.Add(Me.tlsDMA)
        Me.Controls.Add(Me.gbxKISR)
        Me.Controls.Add(Me.gbxStart)
        Me.Controls.Add(Me.gbxPKDMA)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnNext)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.Name = "frmALVONIXOperation"
        Me.gbxKISR.ResumeLayout(False)
        Me.gbxKISR.PerformLayout()
        Me.gbxStart.ResumeLayout(False)
        Me.gbxStart.PerformLayout()
        Me.gbxPKDMA.ResumeLayout(False)
        Me.gbxPKDMA.PerformLayout()
        Me.tlsDMA.ResumeLayout(False)
        Me.tlsDMA.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbxPKDMA As System.Windows.Forms.GroupBox
    Friend WithEvents lblPKdisk As System.Windows.Forms.Label
    Friend WithEvents lblOPControl As System.Windows.Forms.Label
    Friend WithEvents lblOPLength As System.Windows.Forms.Label
    Friend WithEvents lblOPAddress As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents gbxStart As System.Windows.Forms.GroupBox
    Friend WithEvents rdbNotStop As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStop As System.Windows.Forms.RadioButton
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents cbxSignals As System.Windows.Forms.CheckBox
    Friend WithEvents tmrSimulator As System.Windows.Forms.Timer
    Friend WithEvents gbxKISR As System.Windows.Forms.GroupBox
    Friend WithEvents lblIRET As System.Windows.Forms.Label
    Friend WithEvents lblEOI As System.Windows.Forms.Label
    Friend WithEvents lblPKDMA As System.Windows.Forms.Label
    Friend WithEvents lblIPStatus As System.Windows.Forms.Label
    Friend WithEvents tlsDMA As System.Windows.Forms.ToolStrip
    Friend WithEvents tsddbGo As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsddbSimulator As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiProgramALVONIX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents alvonixCircuit As ALVONIX.usrCircuit
    Friend WithEvents tsddbHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiALVONIXExercise As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHelpTopics As System.Windows.Forms.ToolStripMenuItem

End Class
