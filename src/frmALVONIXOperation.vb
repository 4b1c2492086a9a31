Public Class frmALVONIXOperation

    ' Module-level data that holds the user's choices in Program ALVONIX
    Dim memoryAddress As Integer = -1
    Dim blockLength As Integer = -1
    Dim transferDirection As Integer = -1
    Dim blockOrder As Integer = -1
    Dim errorsQuantity As Integer = -1

    ' Variables to control Kdisk unit transfer data tasks
    Dim currentAddress As Integer = -1
    Dim currentLength As Integer = -1
    Dim errorInstant As Integer = -1

    ' Simulator execution step
    Dim simulatorStep As Integer = 0

    Private Sub frmALVONIXOperation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim byteArray(0) As Byte     ' An one-element array of byte data type.

        Dim myRandom As New Random()

        ' The main memory of the ALVONIX circuit is (2 ^ 16) bytes and every byte has 8 bits. 
        alvonixCircuit.lstMemory.BeginUpdate()
        For i As Integer = 0 To (2 ^ 16) - 1 Step +1
            Dim binaryValue As String = ""

            ' Get a random data byte in array of bytes format
            myRandom.NextBytes(byteArray)

            ' Convert the random byte to binary format 
            For j As Integer = 0 To (byteArray.Length - 1) Step +1
                Dim byteValue As String = Convert.ToString(byteArray(j), 2)
                binaryValue += byteValue.PadLeft(8, "0"c)
            Next

            ' At every iteration, insert the related 8-bit binary string in the listbox
            alvonixCircuit.lstMemory.Items.Add(binaryValue)
        Next
        alvonixCircuit.lstMemory.EndUpdate()
    End Sub

    ' First item of Simulator menu
    Private Sub tsmiALVONIXExercise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiALVONIXExercise.Click
        Dim frmAlvonixEx As New frmALVONIXExercise()

        ' Show the exercise form
        frmAlvonixEx.Show()

        ' Close ALVONIX form
        Me.Close()
    End Sub

    ' Second item of Simulator menu
    Private Sub tsmiProgramALVONIX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiProgramALVONIX.Click
        ' Show Program ALVONIX dialog
        Dim frmPAlvonix As New frmProgramALVONIX()
        frmPAlvonix.ShowDialog()
        If frmPAlvonix.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Formatea los datos seleccionados por el usuario en el diálogo Program ALVONIX y
            ' los muestra en el simulador. La variable module-level mantienen los datos
            ' obtenidos.

            ' Data from Program ALVONIX dialog  
            memoryAddress = frmPAlvonix.memAddr
            blockLength = frmPAlvonix.blockLength
            transferDirection = frmPAlvonix.transferDirection
            blockOrder = frmPAlvonix.blockOrder
            errorsQuantity = frmPAlvonix.errorsQuantity

            ' Table of instructions is empty
            alvonixCircuit.txtAddress.Text = ""
            alvonixCircuit.txtLength.Text = ""
            alvonixCircuit.txtControl.Text = ""
            alvonixCircuit.txtStatus.Text = ""
            alvonixCircuit.lstMemory.SelectedIndex = -1

            gbxStart.Visible = True
            btnNext.Visible = True
            btnStop.Visible = True

            ' hhhh  ->  16-bit hex address with zeros on the left.
            Dim memoryAddressHex As String = Convert.ToString(memoryAddress, 16)
            memoryAddressHex = memoryAddressHex.ToUpperInvariant()
            lblOPAddress.Text = String.Format(My.Resources.Strings.lblOPAddressText, memoryAddressHex.PadLeft(4, "0"c))

            ' nnn  ->  3-digit number with zeros on the left.
            lblOPLength.Text = String.Format(My.Resources.Strings.lblOPLengthText, blockLength)
            
            ' 00xx00xx01  ->  10-bit binary data
            Dim opControlCode As String = String.Format("00{0}00{1}01", transferDirection, blockOrder)
            lblOPControl.Text = String.Format(My.Resources.Strings.lblOPControlText, opControlCode)

            ' Simulation and the timer read the Enabled flags of gbxPKDMA and gbxKISR as state, so
            ' both start False for the first pass to be treated as such.
            gbxPKDMA.Enabled = False
            gbxPKDMA.Visible = True
            gbxKISR.Enabled = False
            gbxKISR.Visible = True
        End If
        ' A form shown with ShowDialog is not disposed when it closes, which is why its values
        ' could still be read above and why Dispose is called here.
        frmPAlvonix.Dispose()
    End Sub

    ' "About" menu item
    Private Sub tsmiAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiAbout.Click
        Dim frmAbout As New frmAbout()
        frmAbout.seconds = 2

        ' Show the "About" form
        frmAbout.ShowDialog()
        frmAbout.Dispose()
    End Sub

    Private Sub rdbStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStop.CheckedChanged
        If rdbStop.Checked Then
            ' Enable START button
            btnStart.Enabled = True
        End If
    End Sub

    Private Sub rdbNotStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbNotStop.CheckedChanged
        If rdbNotStop.Checked Then
            ' Enable START button
            btnStart.Enabled = True
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' When START button is clicked, the Simulator menu, the radio buttons and NEXT button will be disabled.
        ' A mensaje de alert will be shown when a simulator step is enabled.

        simulatorStep = 0

        ' No main memory position is selected
        alvonixCircuit.lstMemory.SelectedIndex = -1

        tsddbSimulator.Enabled = False
        gbxStart.Enabled = False
        btnStop.Enabled = True

        ' In step mode the first step runs at once; in timer mode it waits one timer interval.
        If rdbStop.Checked Then
            ' View every simulator step
            Simulation()
            btnNext.Enabled = True
        ElseIf rdbNotStop.Checked Then
            ' Simulate all the process
            btnNext.Enabled = False
            tmrSimulator.Start()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Show the following simulator step
        Simulation()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        ' If the timer is enabled, it stops
        If tmrSimulator.Enabled = True Then
            tmrSimulator.Stop()
        End If

        gbxStart.Visible = False
        btnNext.Visible = False
        btnStop.Visible = False

        gbxStart.Enabled = True
        btnNext.Enabled = False
        btnStop.Enabled = False
        tsddbSimulator.Enabled = True

        alvonixCircuit.pnlKdisk.BackColor = System.Drawing.Color.DarkKhaki
        alvonixCircuit.txtAddress.BackColor = System.Drawing.SystemColors.Control
        alvonixCircuit.txtLength.BackColor = System.Drawing.SystemColors.Control
        alvonixCircuit.txtControl.BackColor = System.Drawing.SystemColors.Control
        alvonixCircuit.txtStatus.BackColor = System.Drawing.SystemColors.Control

        alvonixCircuit.lstMemory.BackColor = System.Drawing.SystemColors.Window

        ' Clr the circle with an error icon
        alvonixCircuit.eprSimulator.SetError(alvonixCircuit.txtStatus, "")

        ' Remove the path drawn with a red pen
        For i As Integer = 0 To (alvonixCircuit.arrayPen.Length - 1) Step +1
            ' Only the pen colours change; the paths are redrawn black by the Refresh below.
            alvonixCircuit.arrayPen(i).Color = Color.Black
        Next

        ' Repick the form background
        alvonixCircuit.Refresh()
    End Sub

    Private Sub tmrSimulator_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSimulator.Tick
        ' Stop the timer when the simulator ends
        If simulatorStep = 19 AndAlso Not gbxPKDMA.Enabled Then
            tmrSimulator.Stop()
        End If
        ' Each tick advances exactly one step, the same as one NEXT click.
        Simulation()
    End Sub

    Private Sub Simulation()       
        ' Kdisk unit activates the error bit when any data block bite is read
        If simulatorStep = 9 Then
            ' The error check runs before the Select so that step 9 turns into step 12 on the same
            ' click. errorInstant lies between 1 and blockLength, and currentLength counts down.
            ' With blockLength 5 and errorInstant 3, the bytes at lengths 5 and 4 move, and the
            ' error is raised instead of the third byte.
            If errorsQuantity > 0 AndAlso errorInstant = currentLength Then
                simulatorStep = 12
            End If
        End If

        Select Case simulatorStep
            Case 0
                ' Still Kdisk unit will not can send the ALVONIX unit has to send Program ALVONIX
                lblPKdisk.Enabled = True
                lblOPAddress.Enabled = False
                lblOPLength.Enabled = False
                lblOPControl.Enabled = False

                ' Program ALVONIX activates the Kdisk
                gbxPKDMA.Enabled = True
                alvonixCircuit.pnlKdisk.BackColor = Color.DarkSalmon

                ' Next simulator step 
                simulatorStep = 1
            Case 1
                ' Program ALVONIX is entering Kdisk unit
                alvonixCircuit.pnlKdisk.BackColor = Color.DarkKhaki

                lblOPAddress.Enabled = True
                alvonixCircuit.txtAddress.BackColor = Color.DarkSalmon

                ' hhhh  ->  16-bit hex address with zeros on the left.
                Dim memoryAddressHex As String = Convert.ToString(memoryAddress, 16)
                memoryAddressHex = memoryAddressHex.ToUpperInvariant()
                alvonixCircuit.txtAddress.Text = memoryAddressHex.PadLeft(4, "0"c)

                ' Next simulator step 
                currentAddress = memoryAddress
                simulatorStep = 2
            Case 2
                alvonixCircuit.txtAddress.BackColor = System.Drawing.SystemColors.Control

                lblOPLength.Enabled = True
                alvonixCircuit.txtLength.BackColor = Color.DarkSalmon
                alvonixCircuit.txtLength.Text = Convert.ToString(blockLength)

                ' Next simulator step
                currentLength = blockLength
                simulatorStep = 3
            Case 3
                alvonixCircuit.txtLength.BackColor = System.Drawing.SystemColors.Control

                lblOPControl.Enabled = True
                alvonixCircuit.txtControl.BackColor = Color.DarkSalmon
                alvonixCircuit.txtControl.Text = String.Format("00{0}00{1}01", transferDirection, blockOrder)

                ' Get a random instant that the Kdisk unit will active the error bit
                If errorsQuantity > 0 Then
                    Dim myRandom As New Random()
                    ' Random.Next excludes its upper bound, so the instant is 1 to blockLength,
                    ' drawn again on every pass. With no errors left the old value stays, but the
                    ' check before the Select tests errorsQuantity first.
                    errorInstant = myRandom.Next(1, blockLength + 1)
                End If

                alvonixCircuit.txtStatus.Text = ""
                ' The status and error icon from an earlier pass are cleared before this pass can
                ' set them again.
                alvonixCircuit.eprSimulator.SetError(alvonixCircuit.txtStatus, "")

                ' gbxKISR.Enabled doubles as state. It only becomes True in step 16, so on a retry
                ' pass steps 18 and 19 show the end of the interrupt routine before the transfer
                ' starts again.
                If Not gbxKISR.Enabled Then
                    ' First process execution
                    If cbxSignals.Checked Then
                        ' Explicit show of signals
                        simulatorStep = 4
                    Else
                        ' Hidden show of signals
                        simulatorStep = 8
                    End If
                Else
                    ' No first process execution
                    simulatorStep = 18
                End If
            Case 4
                ' Program ALVONIX 
                gbxPKDMA.Enabled = False

                ' KISR is disabled 
                gbxKISR.Enabled = False

                ' Send a signal from Program ALVONIX to Kdisk unit
                alvonixCircuit.arrayPen(0).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step 
                simulatorStep = 5
            Case 5
                ' Send a signal from Program ALVONIX to circuit input
                alvonixCircuit.arrayPen(0).Color = Color.Black
                alvonixCircuit.arrayPen(1).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step 
                simulatorStep = 6
            Case 6
                ' Send a signal from circuit input to CPU unit
                alvonixCircuit.arrayPen(1).Color = Color.Black
                alvonixCircuit.arrayPen(2).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step 
                simulatorStep = 7
            Case 7
                ' Send a signal from CPU to KISR
                alvonixCircuit.arrayPen(2).Color = Color.Black
                alvonixCircuit.arrayPen(3).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step
                simulatorStep = 8
            Case 8
                ' Still Kdisk unit will not can send the ALVONIX unit has to send Program ALVONIX
                gbxPKDMA.Enabled = False
                alvonixCircuit.arrayPen(3).Color = Color.Black
                gbxKISR.Enabled = False
                alvonixCircuit.Refresh()

                alvonixCircuit.txtControl.BackColor = System.Drawing.Color.DarkSalmon
                alvonixCircuit.txtControl.Text = String.Format("00{0}00{1}00", transferDirection, blockOrder)

                ' Next simulator step
                simulatorStep = 9
            Case 9
                ' Kdisk unit sends a data block byte and Kdisk decrements address and length cells.
                alvonixCircuit.txtControl.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.txtAddress.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.lstMemory.BackColor = System.Drawing.Color.DarkSalmon
                ' currentAddress must stay within 0 to 65535, the indexes filled at load, because
                ' SelectedIndex outside the item range throws.
                alvonixCircuit.lstMemory.SelectedIndex = currentAddress

                ' Only direction 0 changes memory; any other value leaves the selected byte as
                ' loaded.
                If transferDirection = 0 Then
                    ' If the block is written in disk, then
                    ' The selected memory address will be fill with a 8-bit random binary string
                    Dim byteArray(0) As Byte
                    Dim myRandom As New Random()
                    Dim binaryString As String = ""

                    myRandom.NextBytes(byteArray)

                    For j As Integer = 0 To (byteArray.Length - 1) Step +1
                        Dim byteValue As String = Convert.ToString(byteArray(j), 2)
                        binaryString += byteValue.PadLeft(8, "0"c)
                    Next
                    alvonixCircuit.lstMemory.Items(currentAddress) = binaryString
                End If

                ' Increment/Decrement address cell
                If blockOrder = 0 Then
                    ' Descending order
                    currentAddress -= 1
                ElseIf blockOrder = 1 Then
                    ' Ascending order
                    currentAddress += 1
                End If

                ' Decrement length cell
                currentLength -= 1

                ' Next simulator step
                simulatorStep = 10
            Case 10
                alvonixCircuit.lstMemory.BackColor = System.Drawing.SystemColors.Window
                alvonixCircuit.txtLength.BackColor = Color.DarkSalmon
                alvonixCircuit.txtLength.Text = Convert.ToString(currentLength)

                ' Every byte but the last goes through steps 9, 10 and 11; after the last byte,
                ' step 11 is skipped and the address is not shown again.
                If currentLength > 0 Then
                    ' Next simulator step
                    simulatorStep = 11
                Else
                    ' Next simulator step
                    simulatorStep = 12
                End If
            Case 11
                ' When the circuit shows the updated length cell value, the Kdisk sends the current address cell value
                alvonixCircuit.txtLength.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.txtAddress.BackColor = Color.DarkSalmon

                ' hhhh  ->  16-bit hex address with zeros on the left.
                Dim currentAddressHex As String = Convert.ToString(currentAddress, 16)
                currentAddressHex = currentAddressHex.ToUpperInvariant()
                alvonixCircuit.txtAddress.Text = currentAddressHex.PadLeft(4, "0"c)

                ' Next simulator step
                simulatorStep = 9
            Case 12
                ' Kdisk activates the disk error bit (if it is enable) and Kdisk disables the node info
                alvonixCircuit.txtControl.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.txtAddress.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.txtLength.BackColor = System.Drawing.SystemColors.Control

                alvonixCircuit.txtStatus.BackColor = Color.DarkSalmon
                If errorsQuantity > 0 Then
                    ' Node
                    alvonixCircuit.txtStatus.Text = "00000001"
                    ' Icon
                    alvonixCircuit.eprSimulator.SetIconPadding(alvonixCircuit.txtStatus, -18)

                    ' ErrorProvider 
                    alvonixCircuit.eprSimulator.SetError(alvonixCircuit.txtStatus, My.Resources.Strings.txtStatusError)
                    ' The padding puts the icon over the box; Mono stacks the icon beneath it.
                    alvonixCircuit.txtStatus.SendToBack()
                Else
                    ' Node
                    alvonixCircuit.txtStatus.Text = "00000000"
                End If

                ' Next simulator step
                If cbxSignals.Checked Then
                    simulatorStep = 13
                Else
                    simulatorStep = 16
                End If
            Case 13
                ' Send a signal from Kdisk unit to the CPU
                alvonixCircuit.txtStatus.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.arrayPen(4).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step
                simulatorStep = 14
            Case 14
                ' Send a signal from CPU to KISR
                alvonixCircuit.arrayPen(5).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step
                simulatorStep = 15
            Case 15
                ' Send a signal from KISR to CPU
                alvonixCircuit.arrayPen(5).Color = Color.Black
                alvonixCircuit.arrayPen(6).Color = Color.Red
                alvonixCircuit.Refresh()

                ' Next simulator step
                simulatorStep = 16
            Case 16
                ' Both the signal and the hidden-signal paths meet here, so the pens are reset
                ' even when they were never set red.
                alvonixCircuit.arrayPen(6).Color = Color.Black
                alvonixCircuit.arrayPen(4).Color = Color.Black
                alvonixCircuit.Refresh()

                alvonixCircuit.txtStatus.BackColor = System.Drawing.Color.DarkSalmon

                ' KISR sends the sub-routine direction to the PC when the Kdisk activates an error bit
                lblIPStatus.Enabled = True
                lblPKDMA.Enabled = False
                lblEOI.Enabled = False
                lblIRET.Enabled = False

                ' KISR is enabled
                gbxKISR.Enabled = True

                ' ALVONIX unit will repeats the execution cycle after the process is executed
                If errorsQuantity > 0 Then
                    ' Next simulator step
                    simulatorStep = 17
                Else
                    ' Next simulator step
                    simulatorStep = 18
                End If
            Case 17
                ' ALVONIX will repeats the execution cycle after the process is executed
                alvonixCircuit.txtStatus.BackColor = System.Drawing.SystemColors.Control
                lblPKDMA.Enabled = True
                alvonixCircuit.lstMemory.SelectedIndex = -1
                ' Each error costs one full pass from step 0. With errorsQuantity 2 the first two
                ' passes fail and the third completes. Only the Program ALVONIX dialog sets the count
                ' again, so a later Start runs with whatever is left.
                errorsQuantity -= 1

                ' Return to the begin of the process
                simulatorStep = 0
            Case 18
                ' ALVONIX communicates the end of the process to KISR when it ends
                alvonixCircuit.txtControl.BackColor = System.Drawing.SystemColors.Control
                alvonixCircuit.txtStatus.BackColor = System.Drawing.SystemColors.Control

                lblEOI.Enabled = True

                ' Next simulator step
                simulatorStep = 19
            Case 19
                lblIRET.Enabled = True
                ' gbxPKDMA.Enabled is True here only on a retry pass, because step 0 sets it and
                ' step 4 or 8 clears it. It decides between restarting the transfer and ending the
                ' simulation.
                If gbxPKDMA.Enabled Then
                    If cbxSignals.Checked Then
                        simulatorStep = 4
                    Else
                        simulatorStep = 8
                    End If
                Else
                    ' The simulator ends
                    gbxStart.Visible = False
                    btnNext.Visible = False
                    btnStop.Visible = False

                    gbxStart.Enabled = True
                    btnNext.Enabled = False
                    btnStop.Enabled = False
                    tsddbSimulator.Enabled = True
                End If
        End Select
    End Sub

    ' Show the ALVONIX help in HTML format
    Private Sub tsmiHelpTopics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiHelpTopics.Click
        ' Get "help" subpath based on the user's language.
        Dim helpSubpath As String = My.Application.UICulture.Name

        ' The help file is looked up in a folder named after the UI culture, for example
        ' "es-ES/ALVONIX.chm".
        Help.ShowHelp(Me, helpSubpath & "/ALVONIX.chm", HelpNavigator.Topic, "Files/help1.html")
    End Sub

End Class
