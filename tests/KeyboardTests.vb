Public Class KeyboardTests
    <Fact>
    Sub AKeyRunsTheKeyboardAndALVONIXRoutinesBackToStep6()
        Using ex As frmALVONIXExercise = ExerciseTests.StartToStep6(signals:=True)
            Dim automaton As Image = ex.pnlDMAAutomaton.BackgroundImage
            ex.btnAKey.PerformClick()
            Dim passes As New List(Of usrRoutineALVONIX)
            ' Disk (D) and memory (M) are lit in turns, an even number of DMA steps each pass, and
            ' each error repeats the transfer and the ALVONIX routine.
            Assert.Matches("^Kkeybrd IRQ1, Kkeybrd IRQ1 INT, Kkeybrd IRQ1 INTA, #Kkeybrd, M, D, (M, D, ){1,3}IRQ6, IRQ6 INT, IRQ6 INTA, #ALVONIX, " &
                           "(M, D, (M, D, ){1,3}IRQ6, IRQ6 INT, IRQ6 INTA, #ALVONIX, ){0,3}#ExerciseMain$", RunKeyPath(ex, passes))
            For Each pass In passes.Take(passes.Count - 1)
                Assert.True(pass.lblRoutineALVONIX8.Enabled And Not pass.lblRoutineALVONIX9.Enabled)
            Next
            Assert.True(passes.Last().lblRoutineALVONIX12.Enabled And Not passes.Last().lblRoutineALVONIX3.Enabled)
            Assert.Equal(Color.DarkKhaki, ex.pnlMEM.BackColor)
            Assert.Equal(Color.DarkKhaki, ex.pnlKdisk.BackColor)
            Assert.NotSame(automaton, ex.pnlDMAAutomaton.BackgroundImage)
            Assert.False(ex.btnNext.Enabled)
            Assert.True(ex.btnAKey.Enabled)
        End Using
    End Sub

    <Fact>
    Sub WithSignalsHiddenTheKeyPathLightsNoLine()
        Using ex As frmALVONIXExercise = ExerciseTests.StartToStep6(signals:=False)
            ex.btnAKey.PerformClick()
            Assert.Matches("^Kkeybrd, #Kkeybrd, M, D, (M, D, ){1,3}#ALVONIX, (M, D, (M, D, ){1,3}#ALVONIX, ){0,3}#ExerciseMain$", RunKeyPath(ex, New List(Of usrRoutineALVONIX)))
        End Using
    End Sub

    <Fact>
    Sub AKeyDuringTheThreeMinuteCountdownRunsTheKeyboardRoutine()
        Using ex As frmALVONIXExercise = ExerciseTests.StartToStep6(signals:=False)
            ex.btnTruck.PerformClick()
            Dim cd As usrCountdown = Nothing
            For i As Integer = 1 To 40
                cd = ex.pnlExerciseProg.Controls.OfType(Of usrCountdown)().SingleOrDefault()
                If cd IsNot Nothing AndAlso cd.txtCountdown.Text = "3:00" Then Exit For
                If cd IsNot Nothing Then cd.btnSkip.PerformClick()
                ex.btnNext.PerformClick()
            Next
            Assert.True(ex.btnAKey.Enabled)
            ex.btnAKey.PerformClick()
            ' The countdown ends after the key press: it makes NEXT usable and moves no step.
            cd.btnSkip.PerformClick()
            Assert.Matches("^Kkeybrd, #Kkeybrd, .*#ExerciseMain$", RunKeyPath(ex, New List(Of usrRoutineALVONIX)))
        End Using
    End Sub

    ''' <summary>
    ''' Presses NEXT until the main listing is shown again, and returns what changed on each press: the
    ''' lit devices and red lines, the disk or memory lit (D, M), and each listing shown (#name).
    ''' </summary>
    Private Shared Function RunKeyPath(ex As frmALVONIXExercise, passes As List(Of usrRoutineALVONIX)) As String
        Dim trace As New List(Of String)
        Dim listing As Control = ex.pnlExerciseProg.Controls(0), lit As String = "", dma As String = ""
        For i As Integer = 1 To 150
            ex.btnNext.PerformClick()
            Dim shown As Control = ex.pnlExerciseProg.Controls.Cast(Of Control)().FirstOrDefault()
            Dim nowLit As String = ExerciseTests.Lit(ex)
            Dim nowDma As String = If(ex.pnlKdisk.BackColor = Color.SkyBlue, "D", If(ex.pnlMEM.BackColor = Color.SkyBlue, "M", ""))
            If nowLit <> lit AndAlso nowLit <> "" Then trace.Add(nowLit)
            If nowDma <> dma AndAlso nowDma <> "" Then trace.Add(nowDma)
            lit = nowLit : dma = nowDma
            If shown IsNot Nothing AndAlso shown IsNot listing Then
                trace.Add("#" & shown.GetType().Name.Replace("usrRoutine", "").Replace("usr", ""))
                If TypeOf shown Is usrRoutineALVONIX Then passes.Add(CType(shown, usrRoutineALVONIX))
                If TypeOf shown Is usrExerciseMain Then Exit For
            End If
            listing = shown
        Next
        Return String.Join(", ", trace)
    End Function
End Class
