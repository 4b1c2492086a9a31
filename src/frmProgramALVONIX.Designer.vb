<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgramALVONIX
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgramALVONIX))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.lblAddress = New System.Windows.Forms.Label
        Me.dudAddress = New System.Windows.Forms.DomainUpDown
        Me.dudLength = New System.Windows.Forms.DomainUpDown
        Me.lblLength = New System.Windows.Forms.Label
        Me.cmbDirection = New System.Windows.Forms.ComboBox
        Me.lblDirection = New System.Windows.Forms.Label
        Me.cmbOrder = New System.Windows.Forms.ComboBox
        Me.lblOrder = New System.Windows.Forms.Label
        Me.eprALVONIX = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlALVONIX = New System.Windows.Forms.Panel
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.lblALVONIX = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblRStatus = New System.Windows.Forms.Label
        Me.lblRControl = New System.Windows.Forms.Label
        Me.txtLength = New System.Windows.Forms.TextBox
        Me.lblRLength = New System.Windows.Forms.Label
        Me.txtControl = New System.Windows.Forms.TextBox
        Me.lblRAddress = New System.Windows.Forms.Label
        Me.cbxErrors = New System.Windows.Forms.CheckBox
        Me.tltALVONIX = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.eprALVONIX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlALVONIX.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.eprALVONIX.SetError(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.Error"))
        Me.TableLayoutPanel1.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.IconPadding"), Integer))
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.tltALVONIX.SetToolTip(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.ToolTip"))
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.OK_Button, resources.GetString("OK_Button.Error"))
        Me.OK_Button.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.OK_Button, CType(resources.GetObject("OK_Button.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.OK_Button, CType(resources.GetObject("OK_Button.IconPadding"), Integer))
        Me.OK_Button.Name = "OK_Button"
        Me.tltALVONIX.SetToolTip(Me.OK_Button, resources.GetString("OK_Button.ToolTip"))
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.Cancel_Button, resources.GetString("Cancel_Button.Error"))
        Me.Cancel_Button.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.Cancel_Button, CType(resources.GetObject("Cancel_Button.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.Cancel_Button, CType(resources.GetObject("Cancel_Button.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.Cancel_Button, resources.GetString("Cancel_Button.ToolTip"))
        '
        'lblAddress
        '
        Me.lblAddress.AccessibleDescription = Nothing
        Me.lblAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAddress, "lblAddress")
        Me.eprALVONIX.SetError(Me.lblAddress, resources.GetString("lblAddress.Error"))
        Me.lblAddress.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblAddress, CType(resources.GetObject("lblAddress.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblAddress, CType(resources.GetObject("lblAddress.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblAddress, resources.GetString("lblAddress.ToolTip"))
        '
        'dudAddress
        '
        Me.dudAddress.AccessibleDescription = Nothing
        Me.dudAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.dudAddress, "dudAddress")
        Me.eprALVONIX.SetError(Me.dudAddress, resources.GetString("dudAddress.Error"))
        Me.dudAddress.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.dudAddress, CType(resources.GetObject("dudAddress.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.dudAddress, CType(resources.GetObject("dudAddress.IconPadding"), Integer))
        Me.dudAddress.Items.Add(resources.GetString("dudAddress.Items"))
        Me.dudAddress.Items.Add(resources.GetString("dudAddress.Items1"))
        Me.dudAddress.Items.Add(resources.GetString("dudAddress.Items2"))
        Me.dudAddress.Items.Add(resources.GetString("dudAddress.Items3"))
        Me.dudAddress.Items.Add(resources.GetString("dudAddress.Items4"))
        Me.tltALVONIX.SetToolTip(Me.dudAddress, resources.GetString("dudAddress.ToolTip"))
        '
        'dudLength
        '
        Me.dudLength.AccessibleDescription = Nothing
        Me.dudLength.AccessibleName = Nothing
        resources.ApplyResources(Me.dudLength, "dudLength")
        Me.eprALVONIX.SetError(Me.dudLength, resources.GetString("dudLength.Error"))
        Me.dudLength.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.dudLength, CType(resources.GetObject("dudLength.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.dudLength, CType(resources.GetObject("dudLength.IconPadding"), Integer))
        Me.dudLength.Items.Add(resources.GetString("dudLength.Items"))
        Me.dudLength.Items.Add(resources.GetString("dudLength.Items1"))
        Me.dudLength.Items.Add(resources.GetString("dudLength.Items2"))
        Me.tltALVONIX.SetToolTip(Me.dudLength, resources.GetString("dudLength.ToolTip"))
        '
        'lblLength
        '
        Me.lblLength.AccessibleDescription = Nothing
        Me.lblLength.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLength, "lblLength")
        Me.eprALVONIX.SetError(Me.lblLength, resources.GetString("lblLength.Error"))
        Me.lblLength.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblLength, CType(resources.GetObject("lblLength.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblLength, CType(resources.GetObject("lblLength.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblLength, resources.GetString("lblLength.ToolTip"))
        '
        'cmbDirection
        '
        Me.cmbDirection.AccessibleDescription = Nothing
        Me.cmbDirection.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbDirection, "cmbDirection")
        Me.cmbDirection.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.cmbDirection, resources.GetString("cmbDirection.Error"))
        Me.cmbDirection.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.cmbDirection, CType(resources.GetObject("cmbDirection.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.cmbDirection, CType(resources.GetObject("cmbDirection.IconPadding"), Integer))
        Me.cmbDirection.Items.AddRange(New Object() {resources.GetString("cmbDirection.Items"), resources.GetString("cmbDirection.Items1")})
        Me.tltALVONIX.SetToolTip(Me.cmbDirection, resources.GetString("cmbDirection.ToolTip"))
        '
        'lblDirection
        '
        Me.lblDirection.AccessibleDescription = Nothing
        Me.lblDirection.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDirection, "lblDirection")
        Me.eprALVONIX.SetError(Me.lblDirection, resources.GetString("lblDirection.Error"))
        Me.lblDirection.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblDirection, CType(resources.GetObject("lblDirection.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblDirection, CType(resources.GetObject("lblDirection.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblDirection, resources.GetString("lblDirection.ToolTip"))
        '
        'cmbOrder
        '
        Me.cmbOrder.AccessibleDescription = Nothing
        Me.cmbOrder.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbOrder, "cmbOrder")
        Me.cmbOrder.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.cmbOrder, resources.GetString("cmbOrder.Error"))
        Me.cmbOrder.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.cmbOrder, CType(resources.GetObject("cmbOrder.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.cmbOrder, CType(resources.GetObject("cmbOrder.IconPadding"), Integer))
        Me.cmbOrder.Items.AddRange(New Object() {resources.GetString("cmbOrder.Items"), resources.GetString("cmbOrder.Items1")})
        Me.tltALVONIX.SetToolTip(Me.cmbOrder, resources.GetString("cmbOrder.ToolTip"))
        '
        'lblOrder
        '
        Me.lblOrder.AccessibleDescription = Nothing
        Me.lblOrder.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOrder, "lblOrder")
        Me.eprALVONIX.SetError(Me.lblOrder, resources.GetString("lblOrder.Error"))
        Me.lblOrder.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblOrder, CType(resources.GetObject("lblOrder.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblOrder, CType(resources.GetObject("lblOrder.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblOrder, resources.GetString("lblOrder.ToolTip"))
        '
        'eprALVONIX
        '
        Me.eprALVONIX.ContainerControl = Me
        resources.ApplyResources(Me.eprALVONIX, "eprALVONIX")
        '
        'pnlALVONIX
        '
        Me.pnlALVONIX.AccessibleDescription = Nothing
        Me.pnlALVONIX.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlALVONIX, "pnlALVONIX")
        Me.pnlALVONIX.BackgroundImage = Nothing
        Me.pnlALVONIX.Controls.Add(Me.txtStatus)
        Me.pnlALVONIX.Controls.Add(Me.lblALVONIX)
        Me.pnlALVONIX.Controls.Add(Me.txtAddress)
        Me.pnlALVONIX.Controls.Add(Me.lblRStatus)
        Me.pnlALVONIX.Controls.Add(Me.lblRControl)
        Me.pnlALVONIX.Controls.Add(Me.txtLength)
        Me.pnlALVONIX.Controls.Add(Me.lblRLength)
        Me.pnlALVONIX.Controls.Add(Me.txtControl)
        Me.pnlALVONIX.Controls.Add(Me.lblRAddress)
        Me.eprALVONIX.SetError(Me.pnlALVONIX, resources.GetString("pnlALVONIX.Error"))
        Me.pnlALVONIX.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.pnlALVONIX, CType(resources.GetObject("pnlALVONIX.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.pnlALVONIX, CType(resources.GetObject("pnlALVONIX.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.pnlALVONIX, resources.GetString("pnlALVONIX.ToolTip"))
        '
        'txtStatus
        '
        Me.txtStatus.AccessibleDescription = Nothing
        Me.txtStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.txtStatus, "txtStatus")
        Me.txtStatus.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.txtStatus, resources.GetString("txtStatus.Error"))
        Me.txtStatus.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.txtStatus, CType(resources.GetObject("txtStatus.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.txtStatus, CType(resources.GetObject("txtStatus.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtStatus, resources.GetString("txtStatus.ToolTip"))
        '
        'lblALVONIX
        '
        Me.lblALVONIX.AccessibleDescription = Nothing
        Me.lblALVONIX.AccessibleName = Nothing
        resources.ApplyResources(Me.lblALVONIX, "lblALVONIX")
        Me.eprALVONIX.SetError(Me.lblALVONIX, resources.GetString("lblALVONIX.Error"))
        Me.lblALVONIX.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblALVONIX, CType(resources.GetObject("lblALVONIX.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblALVONIX, CType(resources.GetObject("lblALVONIX.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblALVONIX, resources.GetString("lblALVONIX.ToolTip"))
        '
        'txtAddress
        '
        Me.txtAddress.AccessibleDescription = Nothing
        Me.txtAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.txtAddress, resources.GetString("txtAddress.Error"))
        Me.txtAddress.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.txtAddress, CType(resources.GetObject("txtAddress.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.txtAddress, CType(resources.GetObject("txtAddress.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtAddress, resources.GetString("txtAddress.ToolTip"))
        '
        'lblRStatus
        '
        Me.lblRStatus.AccessibleDescription = Nothing
        Me.lblRStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRStatus, "lblRStatus")
        Me.eprALVONIX.SetError(Me.lblRStatus, resources.GetString("lblRStatus.Error"))
        Me.lblRStatus.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblRStatus, CType(resources.GetObject("lblRStatus.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblRStatus, CType(resources.GetObject("lblRStatus.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblRStatus, resources.GetString("lblRStatus.ToolTip"))
        '
        'lblRControl
        '
        Me.lblRControl.AccessibleDescription = Nothing
        Me.lblRControl.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRControl, "lblRControl")
        Me.eprALVONIX.SetError(Me.lblRControl, resources.GetString("lblRControl.Error"))
        Me.lblRControl.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblRControl, CType(resources.GetObject("lblRControl.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblRControl, CType(resources.GetObject("lblRControl.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblRControl, resources.GetString("lblRControl.ToolTip"))
        '
        'txtLength
        '
        Me.txtLength.AccessibleDescription = Nothing
        Me.txtLength.AccessibleName = Nothing
        resources.ApplyResources(Me.txtLength, "txtLength")
        Me.txtLength.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.txtLength, resources.GetString("txtLength.Error"))
        Me.txtLength.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.txtLength, CType(resources.GetObject("txtLength.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.txtLength, CType(resources.GetObject("txtLength.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtLength, resources.GetString("txtLength.ToolTip"))
        '
        'lblRLength
        '
        Me.lblRLength.AccessibleDescription = Nothing
        Me.lblRLength.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRLength, "lblRLength")
        Me.eprALVONIX.SetError(Me.lblRLength, resources.GetString("lblRLength.Error"))
        Me.lblRLength.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblRLength, CType(resources.GetObject("lblRLength.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblRLength, CType(resources.GetObject("lblRLength.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblRLength, resources.GetString("lblRLength.ToolTip"))
        '
        'txtControl
        '
        Me.txtControl.AccessibleDescription = Nothing
        Me.txtControl.AccessibleName = Nothing
        resources.ApplyResources(Me.txtControl, "txtControl")
        Me.txtControl.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.txtControl, resources.GetString("txtControl.Error"))
        Me.txtControl.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.txtControl, CType(resources.GetObject("txtControl.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.txtControl, CType(resources.GetObject("txtControl.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.txtControl, resources.GetString("txtControl.ToolTip"))
        '
        'lblRAddress
        '
        Me.lblRAddress.AccessibleDescription = Nothing
        Me.lblRAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRAddress, "lblRAddress")
        Me.eprALVONIX.SetError(Me.lblRAddress, resources.GetString("lblRAddress.Error"))
        Me.lblRAddress.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.lblRAddress, CType(resources.GetObject("lblRAddress.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.lblRAddress, CType(resources.GetObject("lblRAddress.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.lblRAddress, resources.GetString("lblRAddress.ToolTip"))
        '
        'cbxErrors
        '
        Me.cbxErrors.AccessibleDescription = Nothing
        Me.cbxErrors.AccessibleName = Nothing
        resources.ApplyResources(Me.cbxErrors, "cbxErrors")
        Me.cbxErrors.BackgroundImage = Nothing
        Me.eprALVONIX.SetError(Me.cbxErrors, resources.GetString("cbxErrors.Error"))
        Me.cbxErrors.Font = Nothing
        Me.eprALVONIX.SetIconAlignment(Me.cbxErrors, CType(resources.GetObject("cbxErrors.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.eprALVONIX.SetIconPadding(Me.cbxErrors, CType(resources.GetObject("cbxErrors.IconPadding"), Integer))
        Me.tltALVONIX.SetToolTip(Me.cbxErrors, resources.GetString("cbxErrors.ToolTip"))
        '
        'frmProgramALVONIX
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.cbxErrors)
        Me.Controls.Add(Me.pnlALVONIX)
        Me.Controls.Add(Me.lblOrder)
        Me.Controls.Add(Me.cmbOrder)
        Me.Controls.Add(Me.lblDirection)
        Me.Controls.Add(Me.cmbDirection)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.dudLength)
        Me.Controls.Add(Me.dudAddress)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.tltALVONIX.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.eprALVONIX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlALVONIX.ResumeLayout(False)
        Me.pnlALVONIX.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents dudAddress As System.Windows.Forms.DomainUpDown
    Friend WithEvents dudLength As System.Windows.Forms.DomainUpDown
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
    Friend WithEvents lblDirection As System.Windows.Forms.Label
    Friend WithEvents cmbOrder As System.Windows.Forms.ComboBox
    Friend WithEvents lblOrder As System.Windows.Forms.Label
    Friend WithEvents eprALVONIX As System.Windows.Forms.ErrorProvider
    Friend WithEvents pnlALVONIX As System.Windows.Forms.Panel
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents lblALVONIX As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblRStatus As System.Windows.Forms.Label
    Friend WithEvents lblRControl As System.Windows.Forms.Label
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents lblRLength As System.Windows.Forms.Label
    Friend WithEvents txtControl As System.Windows.Forms.TextBox
    Friend WithEvents lblRAddress As System.Windows.Forms.Label
    Friend WithEvents cbxErrors As System.Windows.Forms.CheckBox
    Friend WithEvents tltALVONIX As System.Windows.Forms.ToolTip

End Class
