''' <summary>
''' Programs the ALVONIX transfer through its modal dialog and runs it on the operation window's
''' circuit. Program opens the dialog from the menu and answers it inside its modal loop with
''' Ui.WhenModal. Type sets a field and validates it as leaving the field would, and Fill sets the
''' four values in a fixed order. StepToEnd selects step mode, presses START, and presses NEXT until
''' that button is hidden, calling a probe before each press; RedPens reports which circuit pens are
''' red. The tests cover memory writes, dialog validation, error repeats, and timer runs that end or
''' are stopped.
''' </summary>
Public Class ProgramTests
    ''' <summary>Opens Program ALVONIX from the menu and answers it inside its modal loop.</summary>
    Private Shared Sub Program(op As frmALVONIXOperation, answer As Action(Of frmProgramALVONIX))
        Ui.WhenModal(AddressOf op.tsmiProgramALVONIX.PerformClick, Sub(dlg) answer(CType(dlg, frmProgramALVONIX)))
    End Sub

    ''' <summary>Types into a field and lets the form validate it, as leaving the field does.</summary>
    Private Shared Sub Type(dlg As frmProgramALVONIX, box As DomainUpDown, text As String)
        box.Text = text
        ' Setting Text does not raise Validating; ValidateChildren raises it for the form's
        ' controls, so the error provider is updated.
        dlg.ValidateChildren()
    End Sub

    Private Shared Sub Fill(dlg As frmProgramALVONIX, address As String, length As String, order As Integer, direction As Integer)
        Type(dlg, dlg.dudAddress, address)
        dlg.cmbOrder.SelectedIndex = order
        dlg.cmbDirection.SelectedIndex = direction
        ' The length goes last because changing the order rechecks it; set afterwards, it is
        ' checked against the final order.
        Type(dlg, dlg.dudLength, length)
    End Sub

    Private Shared Function RedPens(c As usrCircuit) As Integer()
        ' Colours are compared by ARGB, because Color equality also compares names, and a pen
        ' built from red components is not equal to Color.Red.
        Return Enumerable.Range(0, c.arrayPen.Length).Where(Function(i) c.arrayPen(i).Color.ToArgb() = Color.Red.ToArgb()).ToArray()
    End Function

    ''' <summary>Clicks NEXT until the run ends, calling look after START and after each step.</summary>
    Private Shared Sub StepToEnd(op As frmALVONIXOperation, look As Action)
        op.rdbStop.PerformClick()
        op.btnStart.PerformClick()
        ' The probe runs after START and after each press, including once after the last press has
        ' hidden NEXT. The bound of 200 turns a run that never ends into a failure instead of a
        ' hang.
        For clicks As Integer = 1 To 200
            look()
            If Not op.btnNext.Visible Then Exit Sub
            op.btnNext.PerformClick()
        Next
        Assert.Fail("NEXT never reached the end")
    End Sub

    Private Shared Sub AssertStartIsBack(op As frmALVONIXOperation)
        Assert.True(op.gbxStart.Enabled)
        Assert.True(op.tsddbSimulator.Enabled)
        ' OrElse makes this true if any one is set, so all four must be false.
        Assert.False(op.btnNext.Visible OrElse op.btnNext.Enabled OrElse op.btnStop.Visible OrElse op.btnStop.Enabled)
    End Sub

    <Fact>
    Sub StepModeWritesTheBlockUpwardIntoMemoryAndEnds()
        Dim op As New frmALVONIXOperation()
        op.Show()
        Try
            Dim c As usrCircuit = op.alvonixCircuit
            Dim before As String() = c.lstMemory.Items.Cast(Of String)().ToArray()
            Program(op, Sub(dlg)
                            Fill(dlg, "00F0", "3", 0, 1)
                            ' Until chosen, the sixth and third characters show ? for order and
                            ' direction; each selected index shows as 1 for 0 and 0 for 1. So
                            ' order 0 with direction 1 gives 00000101, and order 1 with direction
                            ' 0 later gives 00100001.
                            Assert.Equal("00000101", dlg.txtControl.Text)
                            dlg.OK_Button.PerformClick()
                        End Sub)
            Assert.Equal({"Address = 00F0", "Length = 3", "Control = 00000101"}, {op.lblOPAddress.Text, op.lblOPLength.Text, op.lblOPControl.Text})
            Assert.True(op.gbxStart.Visible)

            Dim walked As New List(Of Integer), lengths As New List(Of String), reddened As New List(Of Integer)
            StepToEnd(op, Sub()
                              Dim i As Integer = c.lstMemory.SelectedIndex
                              ' An address is recorded only when the selection moves, so the
                              ' expected walk F0, F1, F2 means one step upward per byte.
                              If i <> -1 AndAlso (walked.Count = 0 OrElse walked.Last() <> i) Then walked.Add(i)
                              ' The length is recorded when it changes: empty before the run, then
                              ' 3 counting down to 0.
                              If lengths.Count = 0 OrElse lengths.Last() <> c.txtLength.Text Then lengths.Add(c.txtLength.Text)
                              ' Except keeps the first sequence's order, so new indexes are
                              ' appended in the order the pens first turned red.
                              reddened.AddRange(RedPens(c).Except(reddened))
                          End Sub)

            Assert.Equal({&HF0, &HF1, &HF2}, walked)
            Assert.Equal({"", "3", "2", "1", "0"}, lengths)
            Assert.Equal("00000000", c.txtStatus.Text)
            ' The signals go out one line after another and all are black again at the end.
            Assert.Equal({0, 1, 2, 3, 4, 5, 6}, reddened)
            Assert.Empty(RedPens(c))
            AssertStartIsBack(op)
            ' Only the block's bytes are new (all three drawn equal to the old ones: 1 in 2^24).
            Dim after As String() = c.lstMemory.Items.Cast(Of String)().ToArray()
            Assert.All(after.Skip(&HF0).Take(3), Sub(b) Assert.Matches("^[01]{8}$", b))
            Assert.NotEqual(before.Skip(&HF0).Take(3), after.Skip(&HF0).Take(3))
            ' Everything before F0 and from F3 on must be unchanged.
            Assert.Equal(before.Take(&HF0).Concat(before.Skip(&HF3)), after.Take(&HF0).Concat(after.Skip(&HF3)))
        Finally
            op.Close()
        End Try
    End Sub

    <Fact>
    Sub DialogMarksBadEntriesAndOkWaitsForAllFourValues()
        Dim op As New frmALVONIXOperation()
        op.Show()
        Try
            Dim shown As String = op.lblOPAddress.Text
            Program(op, Sub(dlg)
                            Dim addressError = Function() dlg.eprALVONIX.GetError(dlg.dudAddress)
                            Dim lengthError = Function() dlg.eprALVONIX.GetError(dlg.dudLength)
                            Dim refused = Sub()
                                              dlg.OK_Button.PerformClick()
                                              Assert.Equal(DialogResult.None, dlg.DialogResult)
                                          End Sub
                            ' With nothing entered both choices show ?, and OK must leave
                            ' DialogResult at None.
                            Assert.Equal("00?00?01", dlg.txtControl.Text)
                            refused()
                            ' 00G0 is not hexadecimal and 10000 has five digits; both get the
                            ' address error, and an empty field clears it.
                            For Each bad As String In {"00G0", "10000"}
                                Type(dlg, dlg.dudAddress, bad)
                                Assert.Equal(My.Resources.Strings.dudAddressError, addressError())
                            Next
                            Type(dlg, dlg.dudAddress, "")
                            Assert.Equal("", addressError())

                            ' Upward from 0100 the block may hold up to FF00 words.
                            Type(dlg, dlg.dudAddress, "0100")
                            Assert.Equal("", addressError())
                            dlg.cmbOrder.SelectedIndex = 0
                            Assert.Equal("00?00101", dlg.txtControl.Text)
                            ' The results agree with K as 1024: 63K is 64512 and fits under FF00
                            ' (65280), while 64K is 65536 and does not. A K with no number is
                            ' rejected, and 258 fits upward.
                            For Each entry In {("63K", ""), ("64K", My.Resources.Strings.dudLengthError), ("K", My.Resources.Strings.dudLengthError), ("258", "")}
                                Type(dlg, dlg.dudLength, entry.Item1)
                                Assert.Equal(entry.Item2, lengthError())
                            Next
                            refused() ' no direction yet

                            ' Downward from 0100 only 257 words fit, and a new order checks the length again.
                            dlg.cmbOrder.SelectedIndex = 1
                            ' Downward from 0100 the addresses run to 0000, which is 256 + 1 = 257
                            ' words, so the 258 entered above is one too many.
                            Assert.Equal(My.Resources.Strings.dudLengthError, lengthError())
                            dlg.cmbDirection.SelectedIndex = 0
                            Assert.Equal("00100001", dlg.txtControl.Text)
                            refused() ' length invalid
                            dlg.cmbOrder.SelectedIndex = 0
                            ' Going back to upward clears the length error without retyping.
                            Assert.Equal("", lengthError())

                            dlg.Cancel_Button.PerformClick()
                            Assert.Equal(DialogResult.Cancel, dlg.DialogResult)
                        End Sub)
            ' Cancel leaves the shown labels unchanged and the start group hidden.
            Assert.False(op.gbxStart.Visible)
            Assert.Equal(shown, op.lblOPAddress.Text)
        Finally
            op.Close()
        End Try
    End Sub

    <Fact>
    Sub ErrorsShowStatusOneAndRepeatTheTransfer()
        Dim op As New frmALVONIXOperation()
        op.Show()
        Try
            Dim c As usrCircuit = op.alvonixCircuit
            Dim before As String() = c.lstMemory.Items.Cast(Of String)().ToArray()
            Dim errors As Integer
            Program(op, Sub(dlg)
                            ' Address 8000, length 2, downward order, direction 0, with errors on;
                            ' the error count is read before OK and must be 1 to 3.
                            Fill(dlg, "8000", "2", 1, 0)
                            dlg.cbxErrors.Checked = True
                            errors = dlg.errorsQuantity
                            dlg.OK_Button.PerformClick()
                        End Sub)
            Assert.InRange(errors, 1, 3)
            ' With signals off, the probe also asserts that no pen ever turns red.
            op.cbxSignals.Checked = False

            Dim passes As Integer, statusOnes As Integer, lastStatus As String = "", walked As New List(Of Integer)
            StepToEnd(op, Sub()
                              ' Step 0, and only step 0, lights the Kdisk panel.
                              If c.pnlKdisk.BackColor = Color.DarkSalmon Then passes += 1 : walked.Clear()
                              ' Only a change into 00000001 counts, so a status held over several
                              ' steps counts once.
                              If c.txtStatus.Text = "00000001" AndAlso lastStatus <> "00000001" Then
                                  statusOnes += 1
                                  Assert.Equal(My.Resources.Strings.txtStatusError, c.eprSimulator.GetError(c.txtStatus))
                              End If
                              lastStatus = c.txtStatus.Text
                              If c.lstMemory.SelectedIndex <> -1 AndAlso Not walked.Contains(c.lstMemory.SelectedIndex) Then walked.Add(c.lstMemory.SelectedIndex)
                              Assert.Empty(RedPens(c))
                          End Sub)

            Assert.Equal(errors, statusOnes)
            ' Each error costs one extra pass before the good one; for example, 2 errors give 3
            ' passes.
            Assert.Equal(errors + 1, passes)
            ' The last pass moves the whole block, downward, and reads memory without changing it.
            Assert.Equal({&H8000, &H7FFF}, walked)
            Assert.Equal("00000000", c.txtStatus.Text)
            Assert.Equal("", c.eprSimulator.GetError(c.txtStatus))
            Assert.Equal(before, c.lstMemory.Items.Cast(Of String)().ToArray())
            AssertStartIsBack(op)
        Finally
            op.Close()
        End Try
    End Sub

    <Fact>
    Sub TimerModeEndsByItselfAndStopPutsTheCircuitBack()
        Dim op As New frmALVONIXOperation()
        op.Show()
        Try
            Dim c As usrCircuit = op.alvonixCircuit
            ' The same answer programs both runs: one byte at 0000, upward.
            Dim answer = Sub(dlg As frmProgramALVONIX)
                             Fill(dlg, "0000", "1", 0, 0)
                             dlg.OK_Button.PerformClick()
                         End Sub
            Program(op, answer)
            op.cbxSignals.Checked = False
            op.rdbNotStop.PerformClick()
            op.btnStart.PerformClick()
            Assert.False(op.btnNext.Enabled)
            ' In timer mode the run ends by itself; the start group being enabled again marks the
            ' end, and it must come within 60 s.
            Assert.True(Ui.PumpUntil(Function() op.gbxStart.Enabled, 60), "the timer run did not end")
            Assert.Equal("0", c.txtLength.Text)
            Assert.Equal("00000000", c.txtStatus.Text)
            AssertStartIsBack(op)

            ' Again with signals; STOP once the first line is red.
            Program(op, answer)
            op.cbxSignals.Checked = True
            op.btnStart.PerformClick()
            ' Signals are on for this run, so a red pen appears; the control field must be
            ' DarkSalmon at that moment, just before STOP.
            Assert.True(Ui.PumpUntil(Function() RedPens(c).Length > 0, 30), "no line turned red")
            Assert.Equal(Color.DarkSalmon, c.txtControl.BackColor)
            op.btnStop.PerformClick()

            Assert.Empty(RedPens(c))
            Assert.Equal(Color.DarkKhaki, c.pnlKdisk.BackColor)
            ' STOP must return every register box and the memory list to their system colours.
            Assert.All({c.txtAddress, c.txtLength, c.txtControl, c.txtStatus}, Sub(t) Assert.Equal(SystemColors.Control, t.BackColor))
            Assert.Equal(SystemColors.Window, c.lstMemory.BackColor)
            Assert.False(op.gbxStart.Visible)
            AssertStartIsBack(op)
            ' The timer is stopped: nothing moves on.
            Assert.False(Ui.PumpUntil(Function() RedPens(c).Length > 0 OrElse c.txtControl.BackColor <> SystemColors.Control, 3))
        Finally
            op.Close()
        End Try
    End Sub
End Class
