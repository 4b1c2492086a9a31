<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmALVONIXExercise
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmALVONIXExercise))
        Me.pnlDevices = New System.Windows.Forms.Panel
        Me.pnlKTL2 = New System.Windows.Forms.Panel
        Me.lblKTL2 = New System.Windows.Forms.Label
        Me.pnlKTL1 = New System.Windows.Forms.Panel
        Me.lblKTL1 = New System.Windows.Forms.Label
        Me.pnlKdisk = New System.Windows.Forms.Panel
        Me.lblKdisk = New System.Windows.Forms.Label
        Me.pnlALVONIX = New System.Windows.Forms.Panel
        Me.lblALVONIX = New System.Windows.Forms.Label
        Me.pnlKsen = New System.Windows.Forms.Panel
        Me.lblKsen = New System.Windows.Forms.Label
        Me.pnlKkeybrd = New System.Windows.Forms.Panel
        Me.lblKkeybrd = New System.Windows.Forms.Label
        Me.pnlKclk = New System.Windows.Forms.Panel
        Me.lblKclk = New System.Windows.Forms.Label
        Me.pnlKint = New System.Windows.Forms.Panel
        Me.lblKint = New System.Windows.Forms.Label
        Me.pnlMEM = New System.Windows.Forms.Panel
        Me.lblMEM = New System.Windows.Forms.Label
        Me.pnlCPU = New System.Windows.Forms.Panel
        Me.lblCPU = New System.Windows.Forms.Label
        Me.gbxActions = New System.Windows.Forms.GroupBox
        Me.btnAKey = New System.Windows.Forms.Button
        Me.btnTruck = New System.Windows.Forms.Button
        Me.tlsDMA = New System.Windows.Forms.ToolStrip
        Me.tsddbGo = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsmiALVONIXOperation = New System.Windows.Forms.ToolStripMenuItem
        Me.tsddbView = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsmiStatement = New System.Windows.Forms.ToolStripMenuItem
        Me.tsddbHelp = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsmiHelpTopics = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.gbxStart = New System.Windows.Forms.GroupBox
        Me.cbxSignals = New System.Windows.Forms.CheckBox
        Me.btnStart = New System.Windows.Forms.Button
        Me.rdbNotStop = New System.Windows.Forms.RadioButton
        Me.rdbStop = New System.Windows.Forms.RadioButton
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.pnlExerciseProg = New System.Windows.Forms.Panel
        Me.tmrSimulator = New System.Windows.Forms.Timer(Me.components)
        Me.pnlDMAAutomaton = New System.Windows.Forms.Panel
        Me.lblTmtError = New System.Windows.Forms.Label
        Me.lblTmtNotError = New System.Windows.Forms.Label
        Me.lblTmtKeyA = New System.Windows.Forms.Label
        Me.lblDMAStatus = New System.Windows.Forms.Label
        Me.lblNormalStatus = New System.Windows.Forms.Label
        Me.pnlTLAutomaton = New System.Windows.Forms.Panel
        Me.lblTmtKclk3 = New System.Windows.Forms.Label
        Me.lblTmtKclk2 = New System.Windows.Forms.Label
        Me.lblTmtKclk1 = New System.Windows.Forms.Label
        Me.lblTmtKsen4 = New System.Windows.Forms.Label
        Me.lblTmtKsen3 = New System.Windows.Forms.Label
        Me.lblTmtKsen2 = New System.Windows.Forms.Label
        Me.lblTmtKsen1 = New System.Windows.Forms.Label
        Me.lblT20s2 = New System.Windows.Forms.Label
        Me.lblT20s1 = New System.Windows.Forms.Label
        Me.lblT3min = New System.Windows.Forms.Label
        Me.lblRGStatus = New System.Windows.Forms.Label
        Me.lblORStatus = New System.Windows.Forms.Label
        Me.lblROStatus = New System.Windows.Forms.Label
        Me.lblGRStatus = New System.Windows.Forms.Label
        Me.pnlRoad = New System.Windows.Forms.Panel
        Me.lblTLight2 = New System.Windows.Forms.Label
        Me.lblTLight1 = New System.Windows.Forms.Label
        Me.pctTLight2 = New System.Windows.Forms.PictureBox
        Me.pctTruck2 = New System.Windows.Forms.PictureBox
        Me.pctTruck1 = New System.Windows.Forms.PictureBox
        Me.pctTLight1 = New System.Windows.Forms.PictureBox
        Me.pnlDevices.SuspendLayout()
        Me.pnlKTL2.SuspendLayout()
        Me.pnlKTL1.SuspendLayout()
        Me.pnlKdisk.SuspendLayout()
        Me.pnlALVONIX.SuspendLayout()
        Me.pnlKsen.SuspendLayout()
        Me.pnlKkeybrd.SuspendLayout()
        Me.pnlKclk.SuspendLayout()
        Me.pnlKint.SuspendLayout()
        Me.pnlMEM.SuspendLayout()
        Me.pnlCPU.SuspendLayout()
        Me.gbxActions.SuspendLayout()
        Me.tlsDMA.SuspendLayout()
        Me.gbxStart.SuspendLayout()
        Me.pnlDMAAutomaton.SuspendLayout()
        Me.pnlTLAutomaton.SuspendLayout()
        Me.pnlRoad.SuspendLayout()
        CType(Me.pctTLight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctTruck2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctTruck1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctTLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlDevices
        '
        Me.pnlDevices.Controls.Add(Me.pnlKTL2)
        Me.pnlDevices.Controls.Add(Me.pnlKTL1)
        Me.pnlDevices.Controls.Add(Me.pnlKdisk)
        Me.pnlDevices.Controls.Add(Me.pnlALVONIX)
        Me.pnlDevices.Controls.Add(Me.pnlKsen)
        Me.pnlDevices.Controls.Add(Me.pnlKkeybrd)
        Me.pnlDevices.Controls.Add(Me.pnlKclk)
        Me.pnlDevices.Controls.Add(Me.pnlKint)
        Me.pnlDevices.Controls.Add(Me.pnlMEM)
        Me.pnlDevices.Controls.Add(Me.pnlCPU)
        resources.ApplyResources(Me.pnlDevices, "pnlDevices")
        Me.pnlDevices.Name = "pnlDevices"
        '
        'pnlKTL2
        '
        Me.pnlKTL2.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKTL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKTL2.Controls.Add(Me.lblKTL2)
        resources.ApplyResources(Me.pnlKTL2, "pnlKTL2")
        Me.pnlKTL2.Name = "pnlKTL2"
        '
        'lblKTL2
        '
        Me.lblKTL2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKTL2, "lblKTL2")
        Me.lblKTL2.Name = "lblKTL2"
        '
        'pnlKTL1
        '
        Me.pnlKTL1.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKTL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKTL1.Controls.Add(Me.lblKTL1)
        resources.ApplyResources(Me.pnlKTL1, "pnlKTL1")
        Me.pnlKTL1.Name = "pnlKTL1"
        '
        'lblKTL1
        '
        Me.lblKTL1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKTL1, "lblKTL1")
        Me.lblKTL1.Name = "lblKTL1"
        '
        'pnlKdisk
        '
        Me.pnlKdisk.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKdisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKdisk.Controls.Add(Me.lblKdisk)
        resources.ApplyResources(Me.pnlKdisk, "pnlKdisk")
        Me.pnlKdisk.Name = "pnlKdisk"
        '
        'lblKdisk
        '
        Me.lblKdisk.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKdisk, "lblKdisk")
        Me.lblKdisk.Name = "lblKdisk"
        '
        'pnlALVONIX
        '
        Me.pnlALVONIX.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlALVONIX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlALVONIX.Controls.Add(Me.lblALVONIX)
        resources.ApplyResources(Me.pnlALVONIX, "pnlALVONIX")
        Me.pnlALVONIX.Name = "pnlALVONIX"
        '
        'lblALVONIX
        '
        Me.lblALVONIX.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblALVONIX, "lblALVONIX")
        Me.lblALVONIX.Name = "lblALVONIX"
        '
        'pnlKsen
        '
        Me.pnlKsen.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKsen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKsen.Controls.Add(Me.lblKsen)
        resources.ApplyResources(Me.pnlKsen, "pnlKsen")
        Me.pnlKsen.Name = "pnlKsen"
        '
        'lblKsen
        '
        Me.lblKsen.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKsen, "lblKsen")
        Me.lblKsen.Name = "lblKsen"
        '
        'pnlKkeybrd
        '
        Me.pnlKkeybrd.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKkeybrd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKkeybrd.Controls.Add(Me.lblKkeybrd)
        resources.ApplyResources(Me.pnlKkeybrd, "pnlKkeybrd")
        Me.pnlKkeybrd.Name = "pnlKkeybrd"
        '
        'lblKkeybrd
        '
        Me.lblKkeybrd.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKkeybrd, "lblKkeybrd")
        Me.lblKkeybrd.Name = "lblKkeybrd"
        '
        'pnlKclk
        '
        Me.pnlKclk.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKclk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKclk.Controls.Add(Me.lblKclk)
        resources.ApplyResources(Me.pnlKclk, "pnlKclk")
        Me.pnlKclk.Name = "pnlKclk"
        '
        'lblKclk
        '
        Me.lblKclk.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKclk, "lblKclk")
        Me.lblKclk.Name = "lblKclk"
        '
        'pnlKint
        '
        Me.pnlKint.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKint.Controls.Add(Me.lblKint)
        resources.ApplyResources(Me.pnlKint, "pnlKint")
        Me.pnlKint.Name = "pnlKint"
        '
        'lblKint
        '
        Me.lblKint.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblKint, "lblKint")
        Me.lblKint.Name = "lblKint"
        '
        'pnlMEM
        '
        Me.pnlMEM.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlMEM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMEM.Controls.Add(Me.lblMEM)
        resources.ApplyResources(Me.pnlMEM, "pnlMEM")
        Me.pnlMEM.Name = "pnlMEM"
        '
        'lblMEM
        '
        Me.lblMEM.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblMEM, "lblMEM")
        Me.lblMEM.Name = "lblMEM"
        '
        'pnlCPU
        '
        Me.pnlCPU.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlCPU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCPU.Controls.Add(Me.lblCPU)
        resources.ApplyResources(Me.pnlCPU, "pnlCPU")
        Me.pnlCPU.Name = "pnlCPU"
        '
        'lblCPU
        '
        Me.lblCPU.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblCPU, "lblCPU")
        Me.lblCPU.Name = "lblCPU"
        '
        'gbxActions
        '
        Me.gbxActions.Controls.Add(Me.btnAKey)
        Me.gbxActions.Controls.Add(Me.btnTruck)
        resources.ApplyResources(Me.gbxActions, "gbxActions")
        Me.gbxActions.Name = "gbxActions"
        Me.gbxActions.TabStop = False
        '
        'btnAKey
        '
        resources.ApplyResources(Me.btnAKey, "btnAKey")
        Me.btnAKey.Name = "btnAKey"
        Me.btnAKey.UseVisualStyleBackColor = True
        '
        'btnTruck
        '
        resources.ApplyResources(Me.btnTruck, "btnTruck")
        Me.btnTruck.Name = "btnTruck"
        Me.btnTruck.UseVisualStyleBackColor = True
        '
        'tlsDMA
        '
        Me.tlsDMA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsddbGo, Me.tsddbView, Me.tsddbHelp})
        resources.ApplyResources(Me.tlsDMA, "tlsDMA")
        Me.tlsDMA.Name = "tlsDMA"
        Me.tlsDMA.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'tsddbGo
        '
        Me.tsddbGo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsddbGo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiALVONIXOperation})
        resources.ApplyResources(Me.tsddbGo, "tsddbGo")
        Me.tsddbGo.Name = "tsddbGo"
        '
        'tsmiALVONIXOperation
        '
        Me.tsmiALVONIXOperation.Name = "tsmiALVONIXOperation"
        resources.ApplyResources(Me.tsmiALVONIXOperation, "tsmiALVONIXOperation")
        '
        'tsddbView
        '
        Me.tsddbView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsddbView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiStatement})
        resources.ApplyResources(Me.tsddbView, "tsddbView")
        Me.tsddbView.Name = "tsddbView"
        '
        'tsmiStatement
        '
        Me.tsmiStatement.Name = "tsmiStatement"
        resources.ApplyResources(Me.tsmiStatement, "tsmiStatement")
        '
        'tsddbHelp
        '
        Me.tsddbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsddbHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHelpTopics, Me.tsmiAbout})
        resources.ApplyResources(Me.tsddbHelp, "tsddbHelp")
        Me.tsddbHelp.Name = "tsddbHelp"
        '
        'tsmiHelpTopics
        '
        resources.ApplyResources(Me.tsmiHelpTopics, "tsmiHelpTopics")
        Me.tsmiHelpTopics.Name = "tsmiHelpTopics"
        '
        'tsmiAbout
        '
        Me.tsmiAbout.Name = "tsmiAbout"
        resources.ApplyResources(Me.tsmiAbout, "tsmiAbout")
        '
        'gbxStart
        '
        Me.gbxStart.Controls.Add(Me.cbxSignals)
        Me.gbxStart.Controls.Add(Me.btnStart)
        Me.gbxStart.Controls.Add(Me.rdbNotStop)
        Me.gbxStart.Controls.Add(Me.rdbStop)
        resources.ApplyResources(Me.gbxStart, "gbxStart")
        Me.gbxStart.Name = "gbxStart"
        Me.gbxStart.TabStop = False
        '
        'cbxSignals
        '
        resources.ApplyResources(Me.cbxSignals, "cbxSignals")
        Me.cbxSignals.Checked = True
        Me.cbxSignals.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxSignals.Name = "cbxSignals"
        Me.cbxSignals.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        resources.ApplyResources(Me.btnStart, "btnStart")
        Me.btnStart.Name = "btnStart"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'rdbNotStop
        '
        resources.ApplyResources(Me.rdbNotStop, "rdbNotStop")
        Me.rdbNotStop.Name = "rdbNotStop"
        Me.rdbNotStop.UseVisualStyleBackColor = True
        '
        'rdbStop
        '
        resources.ApplyResources(Me.rdbStop, "rdbStop")
        Me.rdbStop.Name = "rdbStop"
        Me.rdbStop.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        resources.ApplyResources(Me.btnStop, "btnStop")
        Me.btnStop.Name = "btnStop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.Name = "btnNext"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'pnlExerciseProg
        '
        resources.ApplyResources(Me.pnlExerciseProg, "pnlExerciseProg")
        Me.pnlExerciseProg.BackColor = System.Drawing.Color.White
        Me.pnlExerciseProg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlExerciseProg.Name = "pnlExerciseProg"
        '
        'tmrSimulator
        '
        Me.tmrSimulator.Interval = 1000
        '
        'pnlDMAAutomaton
        '
        Me.pnlDMAAutomaton.BackColor = System.Drawing.Color.White
        Me.pnlDMAAutomaton.BackgroundImage = My.Resources.Resources.AutomatonDMA
        resources.ApplyResources(Me.pnlDMAAutomaton, "pnlDMAAutomaton")
        Me.pnlDMAAutomaton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDMAAutomaton.Controls.Add(Me.lblTmtError)
        Me.pnlDMAAutomaton.Controls.Add(Me.lblTmtNotError)
        Me.pnlDMAAutomaton.Controls.Add(Me.lblTmtKeyA)
        Me.pnlDMAAutomaton.Controls.Add(Me.lblDMAStatus)
        Me.pnlDMAAutomaton.Controls.Add(Me.lblNormalStatus)
        Me.pnlDMAAutomaton.Name = "pnlDMAAutomaton"
        '
        'lblTmtError
        '
        resources.ApplyResources(Me.lblTmtError, "lblTmtError")
        Me.lblTmtError.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtError.Name = "lblTmtError"
        '
        'lblTmtNotError
        '
        resources.ApplyResources(Me.lblTmtNotError, "lblTmtNotError")
        Me.lblTmtNotError.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtNotError.Name = "lblTmtNotError"
        '
        'lblTmtKeyA
        '
        resources.ApplyResources(Me.lblTmtKeyA, "lblTmtKeyA")
        Me.lblTmtKeyA.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKeyA.Name = "lblTmtKeyA"
        '
        'lblDMAStatus
        '
        resources.ApplyResources(Me.lblDMAStatus, "lblDMAStatus")
        Me.lblDMAStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblDMAStatus.Name = "lblDMAStatus"
        '
        'lblNormalStatus
        '
        resources.ApplyResources(Me.lblNormalStatus, "lblNormalStatus")
        Me.lblNormalStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblNormalStatus.Name = "lblNormalStatus"
        '
        'pnlTLAutomaton
        '
        Me.pnlTLAutomaton.BackColor = System.Drawing.Color.White
        Me.pnlTLAutomaton.BackgroundImage = My.Resources.Resources.AutomatonTLight
        resources.ApplyResources(Me.pnlTLAutomaton, "pnlTLAutomaton")
        Me.pnlTLAutomaton.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKclk3)
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKclk2)
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKclk1)
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKsen4)
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKsen3)
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKsen2)
        Me.pnlTLAutomaton.Controls.Add(Me.lblTmtKsen1)
        Me.pnlTLAutomaton.Controls.Add(Me.lblT20s2)
        Me.pnlTLAutomaton.Controls.Add(Me.lblT20s1)
        Me.pnlTLAutomaton.Controls.Add(Me.lblT3min)
        Me.pnlTLAutomaton.Controls.Add(Me.lblRGStatus)
        Me.pnlTLAutomaton.Controls.Add(Me.lblORStatus)
        Me.pnlTLAutomaton.Controls.Add(Me.lblROStatus)
        Me.pnlTLAutomaton.Controls.Add(Me.lblGRStatus)
        Me.pnlTLAutomaton.Name = "pnlTLAutomaton"
        '
        'lblTmtKclk3
        '
        resources.ApplyResources(Me.lblTmtKclk3, "lblTmtKclk3")
        Me.lblTmtKclk3.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKclk3.Name = "lblTmtKclk3"
        '
        'lblTmtKclk2
        '
        resources.ApplyResources(Me.lblTmtKclk2, "lblTmtKclk2")
        Me.lblTmtKclk2.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKclk2.Name = "lblTmtKclk2"
        '
        'lblTmtKclk1
        '
        resources.ApplyResources(Me.lblTmtKclk1, "lblTmtKclk1")
        Me.lblTmtKclk1.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKclk1.Name = "lblTmtKclk1"
        '
        'lblTmtKsen4
        '
        resources.ApplyResources(Me.lblTmtKsen4, "lblTmtKsen4")
        Me.lblTmtKsen4.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKsen4.Name = "lblTmtKsen4"
        '
        'lblTmtKsen3
        '
        resources.ApplyResources(Me.lblTmtKsen3, "lblTmtKsen3")
        Me.lblTmtKsen3.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKsen3.Name = "lblTmtKsen3"
        '
        'lblTmtKsen2
        '
        resources.ApplyResources(Me.lblTmtKsen2, "lblTmtKsen2")
        Me.lblTmtKsen2.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKsen2.Name = "lblTmtKsen2"
        '
        'lblTmtKsen1
        '
        resources.ApplyResources(Me.lblTmtKsen1, "lblTmtKsen1")
        Me.lblTmtKsen1.BackColor = System.Drawing.Color.Transparent
        Me.lblTmtKsen1.Name = "lblTmtKsen1"
        '
        'lblT20s2
        '
        resources.ApplyResources(Me.lblT20s2, "lblT20s2")
        Me.lblT20s2.BackColor = System.Drawing.Color.Transparent
        Me.lblT20s2.Name = "lblT20s2"
        '
        'lblT20s1
        '
        resources.ApplyResources(Me.lblT20s1, "lblT20s1")
        Me.lblT20s1.BackColor = System.Drawing.Color.Transparent
        Me.lblT20s1.Name = "lblT20s1"
        '
        'lblT3min
        '
        resources.ApplyResources(Me.lblT3min, "lblT3min")
        Me.lblT3min.BackColor = System.Drawing.Color.Transparent
        Me.lblT3min.Name = "lblT3min"
        '
        'lblRGStatus
        '
        resources.ApplyResources(Me.lblRGStatus, "lblRGStatus")
        Me.lblRGStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblRGStatus.Name = "lblRGStatus"
        '
        'lblORStatus
        '
        resources.ApplyResources(Me.lblORStatus, "lblORStatus")
        Me.lblORStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblORStatus.Name = "lblORStatus"
        '
        'lblROStatus
        '
        resources.ApplyResources(Me.lblROStatus, "lblROStatus")
        Me.lblROStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblROStatus.Name = "lblROStatus"
        '
        'lblGRStatus
        '
        resources.ApplyResources(Me.lblGRStatus, "lblGRStatus")
        Me.lblGRStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblGRStatus.Name = "lblGRStatus"
        '
        'pnlRoad
        '
        Me.pnlRoad.BackColor = System.Drawing.Color.White
        Me.pnlRoad.BackgroundImage = My.Resources.Resources.Road
        resources.ApplyResources(Me.pnlRoad, "pnlRoad")
        Me.pnlRoad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlRoad.Controls.Add(Me.lblTLight2)
        Me.pnlRoad.Controls.Add(Me.lblTLight1)
        Me.pnlRoad.Controls.Add(Me.pctTLight2)
        Me.pnlRoad.Controls.Add(Me.pctTruck2)
        Me.pnlRoad.Controls.Add(Me.pctTruck1)
        Me.pnlRoad.Controls.Add(Me.pctTLight1)
        Me.pnlRoad.Name = "pnlRoad"
        '
        'lblTLight2
        '
        resources.ApplyResources(Me.lblTLight2, "lblTLight2")
        Me.lblTLight2.BackColor = System.Drawing.Color.Transparent
        Me.lblTLight2.Name = "lblTLight2"
        '
        'lblTLight1
        '
        resources.ApplyResources(Me.lblTLight1, "lblTLight1")
        Me.lblTLight1.BackColor = System.Drawing.Color.Transparent
        Me.lblTLight1.Name = "lblTLight1"
        '
        'pctTLight2
        '
        Me.pctTLight2.BackColor = System.Drawing.Color.Transparent
        Me.pctTLight2.Image = My.Resources.Resources.TLight2
        resources.ApplyResources(Me.pctTLight2, "pctTLight2")
        Me.pctTLight2.Name = "pctTLight2"
        Me.pctTLight2.TabStop = False
        '
        'pctTruck2
        '
        Me.pctTruck2.BackColor = System.Drawing.Color.Transparent
        Me.pctTruck2.Image = My.Resources.Resources.Truck2
        resources.ApplyResources(Me.pctTruck2, "pctTruck2")
        Me.pctTruck2.Name = "pctTruck2"
        Me.pctTruck2.TabStop = False
        '
        'pctTruck1
        '
        Me.pctTruck1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pctTruck1, "pctTruck1")
        Me.pctTruck1.Name = "pctTruck1"
        Me.pctTruck1.TabStop = False
        '
        'pctTLight1
        '
        Me.pctTLight1.BackColor = System.Drawing.Color.Transparent
        Me.pctTLight1.Image = My.Resources.Resources.TLight
        resources.ApplyResources(Me.pctTLight1, "pctTLight1")
        Me.pctTLight1.InitialImage = My.Resources.Resources.TLight
        Me.pctTLight1.Name = "pctTLight1"
        Me.pctTLight1.TabStop = False
        '
        'frmALVONIXExercise
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlRoad)
        Me.Controls.Add(Me.pnlExerciseProg)
        Me.Controls.Add(Me.pnlDMAAutomaton)
        Me.Controls.Add(Me.gbxStart)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.tlsDMA)
        Me.Controls.Add(Me.gbxActions)
        Me.Controls.Add(Me.pnlDevices)
        Me.Controls.Add(Me.pnlTLAutomaton)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmALVONIXExercise"
        Me.pnlDevices.ResumeLayout(False)
        Me.pnlKTL2.ResumeLayout(False)
        Me.pnlKTL1.ResumeLayout(False)
        Me.pnlKdisk.ResumeLayout(False)
        Me.pnlALVONIX.ResumeLayout(False)
        Me.pnlKsen.ResumeLayout(False)
        Me.pnlKkeybrd.ResumeLayout(False)
        Me.pnlKclk.ResumeLayout(False)
        Me.pnlKint.ResumeLayout(False)
        Me.pnlMEM.ResumeLayout(False)
        Me.pnlCPU.ResumeLayout(False)
        Me.gbxActions.ResumeLayout(False)
        Me.tlsDMA.ResumeLayout(False)
        Me.tlsDMA.PerformLayout()
        Me.gbxStart.ResumeLayout(False)
        Me.gbxStart.PerformLayout()
        Me.pnlDMAAutomaton.ResumeLayout(False)
        Me.pnlDMAAutomaton.PerformLayout()
        Me.pnlTLAutomaton.ResumeLayout(False)
        Me.pnlTLAutomaton.PerformLayout()
        Me.pnlRoad.ResumeLayout(False)
        Me.pnlRoad.PerformLayout()
        CType(Me.pctTLight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctTruck2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctTruck1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctTLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlRoad As System.Windows.Forms.Panel
    Friend WithEvents pctTLight1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctTruck1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctTruck2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctTLight2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTLight1 As System.Windows.Forms.Label
    Friend WithEvents lblTLight2 As System.Windows.Forms.Label
    Friend WithEvents pnlTLAutomaton As System.Windows.Forms.Panel
    Friend WithEvents lblGRStatus As System.Windows.Forms.Label
    Friend WithEvents lblRGStatus As System.Windows.Forms.Label
    Friend WithEvents lblORStatus As System.Windows.Forms.Label
    Friend WithEvents lblROStatus As System.Windows.Forms.Label
    Friend WithEvents pnlDevices As System.Windows.Forms.Panel
    Friend WithEvents pnlCPU As System.Windows.Forms.Panel
    Friend WithEvents pnlMEM As System.Windows.Forms.Panel
    Friend WithEvents lblMEM As System.Windows.Forms.Label
    Friend WithEvents lblCPU As System.Windows.Forms.Label
    Friend WithEvents pnlKint As System.Windows.Forms.Panel
    Friend WithEvents lblKint As System.Windows.Forms.Label
    Friend WithEvents pnlKkeybrd As System.Windows.Forms.Panel
    Friend WithEvents lblKkeybrd As System.Windows.Forms.Label
    Friend WithEvents pnlKclk As System.Windows.Forms.Panel
    Friend WithEvents lblKclk As System.Windows.Forms.Label
    Friend WithEvents pnlKTL2 As System.Windows.Forms.Panel
    Friend WithEvents lblKTL2 As System.Windows.Forms.Label
    Friend WithEvents pnlKTL1 As System.Windows.Forms.Panel
    Friend WithEvents lblKTL1 As System.Windows.Forms.Label
    Friend WithEvents pnlKdisk As System.Windows.Forms.Panel
    Friend WithEvents lblKdisk As System.Windows.Forms.Label
    Friend WithEvents pnlALVONIX As System.Windows.Forms.Panel
    Friend WithEvents lblALVONIX As System.Windows.Forms.Label
    Friend WithEvents pnlKsen As System.Windows.Forms.Panel
    Friend WithEvents lblKsen As System.Windows.Forms.Label
    Friend WithEvents pnlDMAAutomaton As System.Windows.Forms.Panel
    Friend WithEvents lblDMAStatus As System.Windows.Forms.Label
    Friend WithEvents lblNormalStatus As System.Windows.Forms.Label
    Friend WithEvents lblT3min As System.Windows.Forms.Label
    Friend WithEvents lblT20s2 As System.Windows.Forms.Label
    Friend WithEvents lblT20s1 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKclk3 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKclk2 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKclk1 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKsen4 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKsen3 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKsen2 As System.Windows.Forms.Label
    Friend WithEvents lblTmtKsen1 As System.Windows.Forms.Label
    Friend WithEvents lblTmtError As System.Windows.Forms.Label
    Friend WithEvents lblTmtNotError As System.Windows.Forms.Label
    Friend WithEvents lblTmtKeyA As System.Windows.Forms.Label
    Friend WithEvents gbxActions As System.Windows.Forms.GroupBox
    Friend WithEvents btnAKey As System.Windows.Forms.Button
    Friend WithEvents btnTruck As System.Windows.Forms.Button
    Friend WithEvents tlsDMA As System.Windows.Forms.ToolStrip
    Friend WithEvents tsddbGo As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsddbHelp As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents gbxStart As System.Windows.Forms.GroupBox
    Friend WithEvents cbxSignals As System.Windows.Forms.CheckBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents rdbNotStop As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStop As System.Windows.Forms.RadioButton
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents pnlExerciseProg As System.Windows.Forms.Panel
    Friend WithEvents tmrSimulator As System.Windows.Forms.Timer
    Friend WithEvents tsmiALVONIXOperation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsddbView As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiStatement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHelpTopics As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAbout As System.Windows.Forms.ToolStripMenuItem
End Class
