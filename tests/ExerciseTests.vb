''' <summary>
''' Drives the exercise window by button clicks. StartToStep6 builds a shown window in step mode and
''' presses NEXT six times; the truck, STOP and countdown tests then start from that point. Lit
''' reads the lit device panels from their colours and the red signal lines from pixels of the
''' painted panel. RunToStep6 records what changes on each NEXT press until the main listing
''' returns. The countdown tests drive usrCountdown on its own, and the timer-mode test pumps
''' messages until the action group is enabled again.
''' </summary>
Public Class ExerciseTests
    <Fact>
    Sub GoMenusSwitchBetweenOperationAndExercise()
        Dim op As New frmALVONIXOperation()
        op.Show()
        op.tsmiALVONIXExercise.PerformClick()
        ' DoEvents runs pending window messages before OpenForms is searched; Single fails unless
        ' exactly one exercise window is open.
        Application.DoEvents()
        Dim ex As frmALVONIXExercise = Application.OpenForms.OfType(Of frmALVONIXExercise)().Single()
        Try
            Assert.True(ex.Visible)
            ' The switch must dispose the operation window, not merely hide it.
            Assert.True(op.IsDisposed)
            ex.tsmiALVONIXOperation.PerformClick()
            Application.DoEvents()
            Assert.True(ex.IsDisposed)
            Dim back As frmALVONIXOperation = Application.OpenForms.OfType(Of frmALVONIXOperation)().Single()
            Assert.True(back.Visible)
            back.Close()
        Finally
            ex.Dispose()
        End Try
    End Sub

    <Fact>
    Sub StepModeRunsTheMainRoutineToStep6()
        Using ex As New frmALVONIXExercise()
            ex.Show()
            ex.rdbStop.PerformClick()
            ex.btnStart.PerformClick()
            Dim main As usrExerciseMain = Assert.IsType(Of usrExerciseMain)(ex.pnlExerciseProg.Controls(0))
            ' One digit per label: after START only the first line is enabled, and each of the six
            ' NEXT presses enables one more, ending at 1111111.
            Assert.Equal("1000000", Lines(main))
            For i As Integer = 1 To 6
                ex.btnNext.PerformClick()
            Next
            Assert.Equal("1111111", Lines(main))
            Assert.False(ex.btnNext.Enabled)
            Assert.True(ex.gbxActions.Enabled)
        End Using
    End Sub

    <Fact>
    Sub TimerModeReachesStep6ByItselfWithNextDisabled()
        Using ex As New frmALVONIXExercise()
            ex.Show()
            ex.rdbNotStop.PerformClick()
            ex.btnStart.PerformClick()
            Assert.False(ex.btnNext.Enabled)
            ' The window's own timer advances the steps; the action group turning enabled marks
            ' step 6, and the run fails if that takes more than 20 seconds.
            Assert.True(Ui.PumpUntil(Function() ex.gbxActions.Enabled, 20))
            Dim main As usrExerciseMain = CType(ex.pnlExerciseProg.Controls(0), usrExerciseMain)
            Assert.True(main.lblExerciseMain7.Enabled)
            Assert.False(ex.btnNext.Enabled)
            ex.btnStop.PerformClick()
        End Using
    End Sub

    <Fact>
    Sub TruckRunsTheSensorHandshakeThenTheLightCycleBackToStep6()
        Using ex As frmALVONIXExercise = StartToStep6(signals:=True)
            ex.btnTruck.PerformClick()
            Assert.True(ex.pctTruck1.Visible)
            Dim handshake As New List(Of String)
            For i As Integer = 1 To 4
                ex.btnNext.PerformClick()
                handshake.Add(Lit(ex))
            Next
            ' With signals shown, each press adds one signal: Ksen lights, then IRQ3, then INT,
            ' then INTA turns red. The fourth press clears them all.
            Assert.Equal({"Ksen IRQ3", "Ksen IRQ3 INT", "Ksen IRQ3 INTA", ""}, handshake)
            ' Light images are still placeholders, so the trace records which light changed.
            Assert.Equal("Ksen A L1 0:20 Kclk A L1 L2 T 3:00 Kclk A L2 0:20 Kclk A L2 L1 Main", RunToStep6(ex))
            Assert.False(ex.btnNext.Enabled)
            Assert.True(ex.btnTruck.Enabled)
            Assert.False(ex.pctTruck1.Visible Or ex.pctTruck2.Visible)
            Assert.Equal(Color.DarkKhaki, ex.pnlKTL1.BackColor)
        End Using
    End Sub

    <Fact>
    Sub WithSignalsHiddenTheHandshakeTakesTwoStepsAndLightsNoLine()
        Using ex As frmALVONIXExercise = StartToStep6(signals:=False)
            ex.btnTruck.PerformClick()
            ex.btnNext.PerformClick()
            ' With signals hidden only the device panel lights and no line is red, so the
            ' handshake ends after two presses. The third press already shows the Ksen routine.
            Assert.Equal("Ksen", Lit(ex))
            ex.btnNext.PerformClick()
            Assert.Equal("", Lit(ex))
            ex.btnNext.PerformClick()
            Assert.IsType(Of usrRoutineKsen)(ex.pnlExerciseProg.Controls(0))
        End Using
    End Sub

    <Fact>
    Sub CountdownShowsMinutesAndSecondsAndSkipEndsItAtOnce()
        Using cd As New usrCountdown()
            Dim expired As Integer = 0
            AddHandler cd.TimeExpired, Sub() expired += 1
            cd.seconds = 20
            Assert.Equal("0:20", cd.txtCountdown.Text)
            cd.tmrCountdown.Start()
            ' Skip raises TimeExpired exactly once, stops the timer and disables itself.
            cd.btnSkip.PerformClick()
            Assert.Equal(1, expired)
            Assert.False(cd.tmrCountdown.Enabled)
            Assert.False(cd.btnSkip.Enabled)
        End Using
    End Sub

    <Fact>
    Sub CountdownKeepsZeroShownForOneTickBeforeExpiring()
        Using cd As New usrCountdown()
            Dim expired As Boolean = False
            AddHandler cd.TimeExpired, Sub() expired = True
            cd.seconds = 1
            cd.tmrCountdown.Start()
            ' Starting from 1 second, the display reaches 0:00 on one tick without raising
            ' TimeExpired; the event comes on a later tick.
            Assert.True(Ui.PumpUntil(Function() cd.txtCountdown.Text = "0:00", 5))
            Assert.False(expired)
            Assert.True(Ui.PumpUntil(Function() expired, 5))
        End Using
    End Sub

    <Fact>
    Sub StopPutsTheStartStatesBackAndStartBeginsAgain()
        Using ex As frmALVONIXExercise = StartToStep6(signals:=True)
            ex.btnTruck.PerformClick()
            ex.btnNext.PerformClick()
            ex.btnNext.PerformClick()
            Assert.Equal("Ksen IRQ3 INT", Lit(ex))
            ex.btnStop.PerformClick()
            Assert.Equal("", Lit(ex))
            ' Or on Booleans is true if any operand is true, so every one of these must be false.
            Assert.False(ex.pnlExerciseProg.Visible Or ex.pctTruck1.Visible Or ex.gbxActions.Enabled Or ex.btnNext.Enabled Or ex.btnStop.Enabled)
            Assert.True(ex.gbxStart.Enabled)
            ' START begins at step 0 without the pending sensor handshake.
            ex.btnStart.PerformClick()
            ex.btnNext.PerformClick()
            ' After START and one NEXT, the main listing must be the only control in the panel,
            ' its second line enabled and no device lit.
            Dim main As usrExerciseMain = Assert.IsType(Of usrExerciseMain)(ex.pnlExerciseProg.Controls.Cast(Of Control).Single())
            Assert.True(main.lblExerciseMain2.Enabled)
            Assert.Equal("", Lit(ex))
        End Using
    End Sub

    <Fact>
    Sub StopDuringACountdownStopsItsTimer()
        Using ex As frmALVONIXExercise = StartToStep6(signals:=False)
            ex.btnTruck.PerformClick()
            Dim n As Integer = 0
            ' The bound n > 20 stops the loop if no countdown ever appears; Single on the next
            ' line then fails.
            Do Until ex.pnlExerciseProg.Controls.OfType(Of usrCountdown)().Any() OrElse n > 20
                ex.btnNext.PerformClick()
                n += 1
            Loop
            Dim cd As usrCountdown = ex.pnlExerciseProg.Controls.OfType(Of usrCountdown)().Single()
            Assert.True(cd.tmrCountdown.Enabled)
            ex.btnStop.PerformClick()
            Assert.False(cd.tmrCountdown.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' The caller owns the returned window and must dispose it, as the tests do with Using. Six
    ''' NEXT presses in step mode leave the main listing fully enabled.
    ''' </summary>
    Friend Shared Function StartToStep6(signals As Boolean) As frmALVONIXExercise
        Dim ex As New frmALVONIXExercise()
        ex.Show()
        ex.cbxSignals.Checked = signals
        ex.rdbStop.PerformClick()
        ex.btnStart.PerformClick()
        For i As Integer = 1 To 6
            ex.btnNext.PerformClick()
        Next
        Return ex
    End Function

    Private Shared Function Lines(main As usrExerciseMain) As String
        ' Labels are looked up by name, lblExerciseMain1 to 7; for example, labels 1 and 2 enabled
        ' give 1100000.
        Return String.Concat(Enumerable.Range(1, 7).Select(Function(n) If(main.Controls("lblExerciseMain" & n).Enabled, 1, 0)))
    End Function

    ''' <summary>The lit device and the red lines of the handshake, from what pnlDevices paints.</summary>
    Friend Shared Function Lit(ex As frmALVONIXExercise) As String
        ' The signal lines exist only as painted pixels, so the panel is rendered into a bitmap of
        ' its own size before sampling.
        Dim bmp As New Bitmap(ex.pnlDevices.Width, ex.pnlDevices.Height)
        ex.pnlDevices.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        Dim parts As New List(Of String)
        If ex.pnlKsen.BackColor <> Color.DarkKhaki Then parts.Add("Ksen")
        If ex.pnlKkeybrd.BackColor <> Color.DarkKhaki Then parts.Add("Kkeybrd")
        ' Each tuple is a name and an x, y pixel. A pixel exactly Color.Red adds the name. Devices
        ' come first and lines follow in this fixed order, so Ksen IRQ3 INT means Ksen is lit with
        ' IRQ3 and INT red.
        For Each p In {Tuple.Create("IRQ1", 200, 79), Tuple.Create("IRQ3", 200, 101), Tuple.Create("IRQ6", 200, 123), Tuple.Create("INT", 70, 101), Tuple.Create("INTA", 70, 123)}
            If bmp.GetPixel(p.Item2, p.Item3).ToArgb() = Color.Red.ToArgb() Then parts.Add(p.Item1)
        Next
        bmp.Dispose()
        Return String.Join(" ", parts)
    End Function

    ''' <summary>
    ''' Presses NEXT (or Skip while a countdown shows) until step 6 is back, and returns what changed
    ''' on each press: the listing shown, the automaton (A), light 1 or 2 (L1, L2), the truck crossing (T).
    ''' </summary>
    Private Shared Function RunToStep6(ex As frmALVONIXExercise) As String
        Dim trace As New List(Of String)
        Dim listing As Control = ex.pnlExerciseProg.Controls(0)
        Dim automaton As Image = ex.pnlTLAutomaton.BackgroundImage, light1 As Image = ex.pctTLight1.Image, light2 As Image = ex.pctTLight2.Image
        ' If the main listing has not returned after 60 presses, the loop ends and the partial
        ' trace is returned for the caller's comparison to reject.
        For i As Integer = 1 To 60
            Dim cd As usrCountdown = TryCast(listing, usrCountdown)
            ' While a countdown is shown, NEXT must be disabled; Skip ends the countdown and must
            ' enable NEXT again before the press.
            If cd IsNot Nothing Then
                Assert.False(ex.btnNext.Enabled)
                cd.btnSkip.PerformClick()
                Assert.True(ex.btnNext.Enabled)
            End If
            ex.btnNext.PerformClick()
            If ex.pnlExerciseProg.Controls(0) IsNot listing Then
                listing = ex.pnlExerciseProg.Controls(0)
                cd = TryCast(listing, usrCountdown)
                ' Type names are shortened, so usrRoutineKsen becomes Ksen and usrExerciseMain
                ' becomes Main; a countdown is recorded by its text, such as 0:20 or 3:00.
                trace.Add(If(cd IsNot Nothing, cd.txtCountdown.Text, listing.GetType().Name.Replace("usrRoutine", "").Replace("usrExercise", "")))
            End If
            ' Images are compared by reference, so any newly assigned image counts as a change,
            ' even one that looks the same.
            If ex.pnlTLAutomaton.BackgroundImage IsNot automaton Then trace.Add("A") : automaton = ex.pnlTLAutomaton.BackgroundImage
            If ex.pctTLight1.Image IsNot light1 Then trace.Add("L1") : light1 = ex.pctTLight1.Image
            If ex.pctTLight2.Image IsNot light2 Then trace.Add("L2") : light2 = ex.pctTLight2.Image
            ' T is added on every press while the second truck picture is visible, not only when
            ' it first appears.
            If ex.pctTruck2.Visible Then trace.Add("T")
            ' The check comes after all recording, so Main is followed only by what changed on
            ' that same press.
            If TypeOf listing Is usrExerciseMain Then Exit For
        Next
        Return String.Join(" ", trace)
    End Function
End Class
