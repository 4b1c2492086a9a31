<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrCircuit
    Inherits System.Windows.Forms.UserControl

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrCircuit))
        Me.pnlKint = New System.Windows.Forms.Panel
        Me.lblKint = New System.Windows.Forms.Label
        Me.pnlCPU = New System.Windows.Forms.Panel
        Me.lblCPU = New System.Windows.Forms.Label
        Me.pnlKdisk = New System.Windows.Forms.Panel
        Me.lblKdisk = New System.Windows.Forms.Label
        Me.pnlALVONIX = New System.Windows.Forms.Panel
        Me.lblALVONIX = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtLength = New System.Windows.Forms.TextBox
        Me.txtControl = New System.Windows.Forms.TextBox
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.lblControl = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblLength = New System.Windows.Forms.Label
        Me.lblMaxAddr = New System.Windows.Forms.Label
        Me.lblMinAddr = New System.Windows.Forms.Label
        Me.lblMemory = New System.Windows.Forms.Label
        Me.lstMemory = New System.Windows.Forms.ListBox
        Me.eprSimulator = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tltALVONIX = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlKint.SuspendLayout()
        Me.pnlCPU.SuspendLayout()
        Me.pnlKdisk.SuspendLayout()
        Me.pnlALVONIX.SuspendLayout()
        CType(Me.eprSimulator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlKint
        '
        Me.pnlKint.AccessibleDescription = Nothing
        Me.pnlKint.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlKint, "pnlKint")
        Me.pnlKint.BackColor = System.Drawing.Color.DarkKhaki
        Me.pnlKint.BackgroundImage = Nothing
        Me.pnlKint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKint.Controls.Add(Me.lblKint)
        Me.eprSimulator.SetError(Me.pnlKint, resources.GetString("pnlKint.Error"))
        Me.pnlKint.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.pnlKint, CType(resources.GetObject("pnlKint.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.pnlKint, CType(resources.GetObject("pnlKint.IconPadding"), Integer))
        Me.pnlKint.Name = "pnlKint"
        Me.tltALVONIX.SetToolTip(Me.pnlKint, resources.GetString("pnlKint.ToolTip"))
        '
        'lblKint
        '
        Me.lblKint.AccessibleDescription = Nothing
        Me.lblKint.AccessibleName = Nothing
        resources.ApplyResources(Me.lblKint, "lblKint")
        Me.lblKint.BackColor = System.Drawing.Color.Transparent
        Me.eprSimulator.SetError(Me.lblKint, resources.GetString("lblKint.Error"))
        Me.lblKint.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblKint, CType(resources.GetObject("lblKint.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblKint, CType(resources.GetObject("lblKint.IconPadding"), Integer))
        Me.lblKint.Name = "lblKint"
        Me.tltALVONIX.SetToolTip(Me.lblKint, resources.GetString("lblKint.ToolTip"))
        '
        'pnlCPU
        '
        Me.pnlCPU.AccessibleDescription = Nothing
        Me.pnlCPU.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlCPU, "pnlCPU")
        Me.pnlCPU.BackgroundImage = Nothing
        Me.pnlCPU.Controls.Add(Me.lblCPU)
        Me.eprSimulator.SetError(Me.pnlCPU, resources.GetString("pnlCPU.Error"))
        Me.pnlCPU.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.pnlCPU, CType(resources.GetObject("pnlCPU.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.pnlCPU, CType(resources.GetObject("pnlCPU.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.pnlCPU, resources.GetString("pnlCPU.ToolTip"))
        '
        'lblCPU
        '
        Me.lblCPU.AccessibleDescription = Nothing
        Me.lblCPU.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCPU, "lblCPU")
        Me.eprSimulator.SetError(Me.lblCPU, resources.GetString("lblCPU.Error"))
        Me.lblCPU.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblCPU, CType(resources.GetObject("lblCPU.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblCPU, CType(resources.GetObject("lblCPU.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblCPU, resources.GetString("lblCPU.ToolTip"))
        '
        'pnlKdisk
        '
        Me.pnlKdisk.AccessibleDescription = Nothing
        Me.pnlKdisk.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlKdisk, "pnlKdisk")
        Me.pnlKdisk.BackgroundImage = Nothing
        Me.pnlKdisk.Controls.Add(Me.lblKdisk)
        Me.eprSimulator.SetError(Me.pnlKdisk, resources.GetString("pnlKdisk.Error"))
        Me.pnlKdisk.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.pnlKdisk, CType(resources.GetObject("pnlKdisk.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.pnlKdisk, CType(resources.GetObject("pnlKdisk.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.pnlKdisk, resources.GetString("pnlKdisk.ToolTip"))
        '
        'lblKdisk
        '
        Me.lblKdisk.AccessibleDescription = Nothing
        Me.lblKdisk.AccessibleName = Nothing
        resources.ApplyResources(Me.lblKdisk, "lblKdisk")
        Me.eprSimulator.SetError(Me.lblKdisk, resources.GetString("lblKdisk.Error"))
        Me.lblKdisk.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblKdisk, CType(resources.GetObject("lblKdisk.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblKdisk, CType(resources.GetObject("lblKdisk.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblKdisk, resources.GetString("lblKdisk.ToolTip"))
        '
        'pnlALVONIX
        '
        Me.pnlALVONIX.AccessibleDescription = Nothing
        Me.pnlALVONIX.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlALVONIX, "pnlALVONIX")
        Me.pnlALVONIX.BackgroundImage = Nothing
        Me.pnlALVONIX.Controls.Add(Me.lblALVONIX)
        Me.pnlALVONIX.Controls.Add(Me.txtAddress)
        Me.pnlALVONIX.Controls.Add(Me.txtLength)
        Me.pnlALVONIX.Controls.Add(Me.txtControl)
        Me.pnlALVONIX.Controls.Add(Me.txtStatus)
        Me.pnlALVONIX.Controls.Add(Me.lblControl)
        Me.pnlALVONIX.Controls.Add(Me.lblAddress)
        Me.pnlALVONIX.Controls.Add(Me.lblStatus)
        Me.pnlALVONIX.Controls.Add(Me.lblLength)
        Me.eprSimulator.SetError(Me.pnlALVONIX, resources.GetString("pnlALVONIX.Error"))
        Me.pnlALVONIX.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.pnlALVONIX, CType(resources.GetObject("pnlALVONIX.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.pnlALVONIX, CType(resources.GetObject("pnlALVONIX.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.pnlALVONIX, resources.GetString("pnlALVONIX.ToolTip"))
        '
        'lblALVONIX
        '
        Me.lblALVONIX.AccessibleDescription = Nothing
        Me.lblALVONIX.AccessibleName = Nothing
        resources.ApplyResources(Me.lblALVONIX, "lblALVONIX")
        Me.eprSimulator.SetError(Me.lblALVONIX, resources.GetString("lblALVONIX.Error"))
        Me.lblALVONIX.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblALVONIX, CType(resources.GetObject("lblALVONIX.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblALVONIX, CType(resources.GetObject("lblALVONIX.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblALVONIX, resources.GetString("lblALVONIX.ToolTip"))
        '
        'txtAddress
        '
        Me.txtAddress.AccessibleDescription = Nothing
        Me.txtAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.BackgroundImage = Nothing
        Me.eprSimulator.SetError(Me.txtAddress, resources.GetString("txtAddress.Error"))
        Me.txtAddress.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.txtAddress, CType(resources.GetObject("txtAddress.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.txtAddress, CType(resources.GetObject("txtAddress.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtAddress, resources.GetString("txtAddress.ToolTip"))
        '
        'txtLength
        '
        Me.txtLength.AccessibleDescription = Nothing
        Me.txtLength.AccessibleName = Nothing
        resources.ApplyResources(Me.txtLength, "txtLength")
        Me.txtLength.BackgroundImage = Nothing
        Me.eprSimulator.SetError(Me.txtLength, resources.GetString("txtLength.Error"))
        Me.txtLength.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.txtLength, CType(resources.GetObject("txtLength.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.txtLength, CType(resources.GetObject("txtLength.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtLength, resources.GetString("txtLength.ToolTip"))
        '
        'txtControl
        '
        Me.txtControl.AccessibleDescription = Nothing
        Me.txtControl.AccessibleName = Nothing
        resources.ApplyResources(Me.txtControl, "txtControl")
        Me.txtControl.BackgroundImage = Nothing
        Me.eprSimulator.SetError(Me.txtControl, resources.GetString("txtControl.Error"))
        Me.txtControl.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.txtControl, CType(resources.GetObject("txtControl.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.txtControl, CType(resources.GetObject("txtControl.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtControl, resources.GetString("txtControl.ToolTip"))
        '
        'txtStatus
        '
        Me.txtStatus.AccessibleDescription = Nothing
        Me.txtStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.txtStatus, "txtStatus")
        Me.txtStatus.BackgroundImage = Nothing
        Me.eprSimulator.SetError(Me.txtStatus, resources.GetString("txtStatus.Error"))
        Me.txtStatus.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.txtStatus, CType(resources.GetObject("txtStatus.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.txtStatus, CType(resources.GetObject("txtStatus.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtStatus, resources.GetString("txtStatus.ToolTip"))
        '
        'lblControl
        '
        Me.lblControl.AccessibleDescription = Nothing
        Me.lblControl.AccessibleName = Nothing
        resources.ApplyResources(Me.lblControl, "lblControl")
        Me.eprSimulator.SetError(Me.lblControl, resources.GetString("lblControl.Error"))
        Me.lblControl.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblControl, CType(resources.GetObject("lblControl.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblControl, CType(resources.GetObject("lblControl.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblControl, resources.GetString("lblControl.ToolTip"))
        '
        'lblAddress
        '
        Me.lblAddress.AccessibleDescription = Nothing
        Me.lblAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAddress, "lblAddress")
        Me.eprSimulator.SetError(Me.lblAddress, resources.GetString("lblAddress.Error"))
        Me.lblAddress.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblAddress, CType(resources.GetObject("lblAddress.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblAddress, CType(resources.GetObject("lblAddress.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblAddress, resources.GetString("lblAddress.ToolTip"))
        '
        'lblStatus
        '
        Me.lblStatus.AccessibleDescription = Nothing
        Me.lblStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.eprSimulator.SetError(Me.lblStatus, resources.GetString("lblStatus.Error"))
        Me.lblStatus.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblStatus, CType(resources.GetObject("lblStatus.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblStatus, CType(resources.GetObject("lblStatus.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblStatus, resources.GetString("lblStatus.ToolTip"))
        '
        'lblLength
        '
        Me.lblLength.AccessibleDescription = Nothing
        Me.lblLength.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLength, "lblLength")
        Me.eprSimulator.SetError(Me.lblLength, resources.GetString("lblLength.Error"))
        Me.lblLength.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblLength, CType(resources.GetObject("lblLength.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblLength, CType(resources.GetObject("lblLength.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblLength, resources.GetString("lblLength.ToolTip"))
        '
        'lblMaxAddr
        '
        Me.lblMaxAddr.AccessibleDescription = Nothing
        Me.lblMaxAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMaxAddr, "lblMaxAddr")
        Me.eprSimulator.SetError(Me.lblMaxAddr, resources.GetString("lblMaxAddr.Error"))
        Me.lblMaxAddr.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblMaxAddr, CType(resources.GetObject("lblMaxAddr.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblMaxAddr, CType(resources.GetObject("lblMaxAddr.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblMaxAddr, resources.GetString("lblMaxAddr.ToolTip"))
        '
        'lblMinAddr
        '
        Me.lblMinAddr.AccessibleDescription = Nothing
        Me.lblMinAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMinAddr, "lblMinAddr")
        Me.eprSimulator.SetError(Me.lblMinAddr, resources.GetString("lblMinAddr.Error"))
        Me.lblMinAddr.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblMinAddr, CType(resources.GetObject("lblMinAddr.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblMinAddr, CType(resources.GetObject("lblMinAddr.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblMinAddr, resources.GetString("lblMinAddr.ToolTip"))
        '
        'lblMemory
        '
        Me.lblMemory.AccessibleDescription = Nothing
        Me.lblMemory.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMemory, "lblMemory")
        Me.eprSimulator.SetError(Me.lblMemory, resources.GetString("lblMemory.Error"))
        Me.lblMemory.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lblMemory, CType(resources.GetObject("lblMemory.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lblMemory, CType(resources.GetObject("lblMemory.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblMemory, resources.GetString("lblMemory.ToolTip"))
        '
        'lstMemory
        '
        Me.lstMemory.AccessibleDescription = Nothing
        Me.lstMemory.AccessibleName = Nothing
        resources.ApplyResources(Me.lstMemory, "lstMemory")
        Me.lstMemory.BackgroundImage = Nothing
        Me.eprSimulator.SetError(Me.lstMemory, resources.GetString("lstMemory.Error"))
        Me.lstMemory.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me.lstMemory, CType(resources.GetObject("lstMemory.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me.lstMemory, CType(resources.GetObject("lstMemory.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lstMemory, resources.GetString("lstMemory.ToolTip"))
        '
        'eprSimulator
        '
        Me.eprSimulator.ContainerControl = Me
        resources.ApplyResources(Me.eprSimulator, "eprSimulator")
        '
        'usrCircuit
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.pnlKint)
        Me.Controls.Add(Me.pnlCPU)
        Me.Controls.Add(Me.pnlKdisk)
        Me.Controls.Add(Me.pnlALVONIX)
        Me.Controls.Add(Me.lblMaxAddr)
        Me.Controls.Add(Me.lblMinAddr)
        Me.Controls.Add(Me.lblMemory)
        Me.Controls.Add(Me.lstMemory)
        Me.eprSimulator.SetError(Me, resources.GetString("$this.Error"))
        Me.Font = Nothing
        Me.eprSimulator.SetIconAlignment(Me, CType(resources.GetObject("$this.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprSimulator.SetIconPadding(Me, CType(resources.GetObject("$this.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.pnlKint.ResumeLayout(False)
        Me.pnlKint.PerformLayout()
        Me.pnlCPU.ResumeLayout(False)
        Me.pnlCPU.PerformLayout()
        Me.pnlKdisk.ResumeLayout(False)
        Me.pnlKdisk.PerformLayout()
        Me.pnlALVONIX.ResumeLayout(False)
        Me.pnlALVONIX.PerformLayout()
        CType(Me.eprSimulator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlKint As System.Windows.Forms.Panel
    Friend WithEvents lblKint As System.Windows.Forms.Label
    Friend WithEvents pnlCPU As System.Windows.Forms.Panel
    Friend WithEvents lblCPU As System.Windows.Forms.Label
    Friend WithEvents pnlKdisk As System.Windows.Forms.Panel
    Friend WithEvents lblKdisk As System.Windows.Forms.Label
    Friend WithEvents pnlALVONIX As System.Windows.Forms.Panel
    Friend WithEvents lblALVONIX As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents txtControl As System.Windows.Forms.TextBox
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents lblControl As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblMaxAddr As System.Windows.Forms.Label
    Friend WithEvents lblMinAddr As System.Windows.Forms.Label
    Friend WithEvents lblMemory As System.Windows.Forms.Label
    Friend WithEvents lstMemory As System.Windows.Forms.ListBox
    Friend WithEvents eprSimulator As System.Windows.Forms.ErrorProvider
    Friend WithEvents tltALVONIX As System.Windows.Forms.ToolTip

End Class
