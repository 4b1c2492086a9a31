Public Class frmALVONIXExercise
    ' Contador de la simulación
    Private simulatorStep As Integer = 0
    ' Variables para simular la ejecución de la rutina Ksen
    Private sensorRunning As Boolean = False
    ' Variables para simular la ejecución de la rutina ALVONIX
    Private ALVONIXSteps As Integer = -1
    ''' <summary>
    ''' ALVONIXSteps, currentALVONIXStep and errorsQuantity stay -1 until cases 50 and 54 assign them in
    ''' the keyboard sequence.
    ''' </summary>
    Private currentALVONIXStep As Integer = -1
    Private errorsQuantity As Integer = -1
    ' Controles necesarios para la simulación
    Private arrayPen(4) As Pen
    ''' <summary>
    ''' Declared WithEvents so that TimeExpired stays handled for each new countdown assigned in
    ''' cases 17, 26 and 33. It is Nothing until the first of them runs.
    ''' </summary>
    Private WithEvents countdown As usrCountdown = Nothing
    Private exerciseMain As usrExerciseMain
    Private routineKclk As usrRoutineKclk
    Private routineALVONIX As usrRoutineALVONIX
    Private routineKkeybrd As usrRoutineKkeybrd
    Private routineKsen As usrRoutineKsen

    Private Sub frmExercise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Inicialización de PEN para dibujar el movimiento
        Dim pen As Pen
        Dim l As Integer
        ' All five pens must exist before pnlDevices_Paint runs, because it draws with every
        ' entry. Load runs before the form is first shown.
        For l = 0 To arrayPen.Length - 1
            pen = New Pen(Color.Black, 3)
            pen.CustomEndCap = New System.Drawing.Drawing2D.AdjustableArrowCap(3.75, 3.75)
            arrayPen(l) = pen
        Next
    End Sub
    ''' <summary>
    ''' Coordinates are fixed pixels matching the designer layout of the device panels. Moving a
    ''' panel means moving its lines here too.
    ''' </summary>
    Private Sub pnlDevices_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDevices.Paint
        ' Dibujo de las conexiones de tipo Bus
        Dim myGraphics As Graphics = e.Graphics
        Dim myPen As Pen = New Pen(Color.Black, 3)
        Dim arrowCap As New System.Drawing.Drawing2D.AdjustableArrowCap(3.75, 3.75)
        Dim myPenIzq As Pen = New Pen(Color.Black, 3)
        myPenIzq.CustomEndCap = arrowCap
        Dim myPenBus As Pen = New Pen(Color.Black, 3)
        myPenBus.CustomStartCap = arrowCap
        myPenBus.CustomEndCap = arrowCap
        ' The plain and left-arrow pens are rebuilt on every paint and never recoloured. Only the
        ' arrayPen lines change colour during the simulation.
        myGraphics.DrawLine(myPen, 0, 5, 565, 5)
        myGraphics.DrawLine(myPen, 21, 5, 21, 64)
        myGraphics.DrawLine(myPen, 67, 5, 67, 31)
        myGraphics.DrawLine(myPen, 126, 5, 126, 75)
        myGraphics.DrawLine(myPen, 227, 5, 227, 31)
        myGraphics.DrawLine(myPen, 278, 5, 278, 53)
        myGraphics.DrawLine(myPen, 330, 5, 330, 75)
        myGraphics.DrawLine(myPen, 379, 5, 379, 97)
        myGraphics.DrawLine(myPen, 428, 5, 428, 31)
        myGraphics.DrawLine(myPen, 480, 5, 480, 31)
        myGraphics.DrawLine(myPen, 537, 5, 537, 31)
        ' Each 8x8 dot is offset by 4 from the junction it marks. For example, (17, 1) centres on
        ' (21, 5), where the drop at x = 21 meets the bus.
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 17, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 63, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 122, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 223, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 274, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 326, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 375, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 424, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 476, 1, 8, 8)
        myGraphics.FillEllipse(System.Drawing.Brushes.Black, 533, 1, 8, 8)

        ' Dibujo de las conexiones de tipo Pieza a Bus
        myGraphics.DrawLine(myPenIzq, 209, 57, 156, 57)
        ' Pen 0 is the line lit on a key press, pen 1 the line lit while Ksen runs, and pen 2 the
        ' line lit after a transfer. Their labels sit 15 pixels above: IRQ1 at 64 over 79, IRQ3 at
        ' 86 over 101, and IRQ6 at 108 over 123.
        myGraphics.DrawLine(arrayPen(0), 251, 79, 156, 79)
        myGraphics.DrawLine(arrayPen(1), 311, 101, 156, 101)
        myGraphics.DrawLine(arrayPen(2), 356, 123, 156, 123)
        ' Pen 3 is drawn towards the left under the INT label, and pen 4 towards the right under
        ' INTA.
        myGraphics.DrawLine(arrayPen(3), 96, 101, 40, 101)
        myGraphics.DrawLine(arrayPen(4), 40, 123, 96, 123)
        Dim myPoints() As Point = {New Point(402, 114), New Point(428, 114), _
           New Point(428, 66)}
        myGraphics.DrawLines(myPenBus, myPoints)

        ' Dibujo de las etiquetas indicadoras de operación
        Dim drawFont As New Font("Microsoft Sans Serif", 8.25)
        myGraphics.DrawString("INT", drawFont, Brushes.Black, 58, 86)
        myGraphics.DrawString("INTA", drawFont, Brushes.Black, 53, 108)
        myGraphics.DrawString(My.Resources.Strings.drwStrBuses, drawFont, Brushes.Black, 129, 8)
        myGraphics.DrawString("IRQ0", drawFont, Brushes.Black, 173, 42)
        myGraphics.DrawString("IRQ1", drawFont, Brushes.Black, 173, 64)
        myGraphics.DrawString("IRQ3", drawFont, Brushes.Black, 173, 86)
        myGraphics.DrawString("IRQ6", drawFont, Brushes.Black, 173, 108)
        myPen.Dispose()
        myPenIzq.Dispose()
        myPenBus.Dispose()
        drawFont.Dispose()
        arrowCap.Dispose()

    End Sub

    Private Sub tsmiALVONIXOperation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiALVONIXOperation.Click
        Dim objfrmALVONIXOperation As New frmALVONIXOperation
        ' This form is hidden before the other one is shown, so the two are never visible
        ' together.
        Me.Visible = False
        objfrmALVONIXOperation.Show()
        Me.Close()
    End Sub
    Private Sub tsmiAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiAbout.Click
        Dim objAbout As New frmAbout
        objAbout.seconds = 2
        objAbout.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        objAbout.Dispose()
    End Sub
    Private Sub rdbStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStop.CheckedChanged
        ' Start becomes usable once either mode is chosen. Both handlers fire on a change, and
        ' each acts only for the button that became checked.
        If rdbStop.Checked Then btnStart.Enabled = True
    End Sub
    Private Sub rdbNotStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbNotStop.CheckedChanged
        If rdbNotStop.Checked Then btnStart.Enabled = True
    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Inicialización de variables para la simulación
        simulatorStep = 0
        ' Resets only the step and the sensor flag. The panel colours and pens are assumed to have
        ' been reset by btnStop.
        sensorRunning = False
        pnlExerciseProg.Controls.Clear()
        pnlExerciseProg.Visible = True
        btnTruck.Enabled = True
        btnAKey.Enabled = True
        gbxStart.Enabled = False
        btnStop.Enabled = True

        ' Inicio de simulación
        If rdbStop.Checked Then
            ' Step mode runs step 0 at once, and Next drives the rest.
            Simulation()
            btnNext.Enabled = True
        ElseIf rdbNotStop.Checked Then
            ' El botón siguiente no podrá ser pulsado
            btnNext.Enabled = False
            ' With the 1000 ms interval, the first step runs about one second after Start, then
            ' one step per second.
            tmrSimulator.Start()
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Simulation()
    End Sub
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        ' Parada de la simulación
        If tmrSimulator.Enabled Then tmrSimulator.Stop()
        ' countdown is Nothing until step 17 has run. Stopping its timer keeps a stale TimeExpired
        ' from advancing the step after the simulation has been stopped.
        If Not countdown Is Nothing Then
            If countdown.tmrCountdown.Enabled Then countdown.tmrCountdown.Stop()
        End If

        ' Puesta a valor original de controles y variables
        pnlExerciseProg.Visible = False
        ' Case 6 enables the action group again. btnStart does not reset the panels or pens, so
        ' this method is what returns the display to its starting look.
        gbxActions.Enabled = False
        pctTruck1.Visible = False
        pctTruck2.Visible = False
        pctTLight1.Image = My.Resources.TLight
        pctTLight2.Image = My.Resources.TLight2
        pnlTLAutomaton.BackgroundImage = My.Resources.AutomatonTLight
        pnlDMAAutomaton.BackgroundImage = My.Resources.AutomatonDMA
        pnlKsen.BackColor = Color.DarkKhaki
        pnlKkeybrd.BackColor = Color.DarkKhaki
        pnlKdisk.BackColor = Color.DarkKhaki
        pnlALVONIX.BackColor = Color.DarkKhaki
        pnlMEM.BackColor = Color.DarkKhaki
        pnlKTL1.BackColor = Color.DarkKhaki
        pnlKTL2.BackColor = Color.DarkKhaki
        Dim l As Integer
        For l = 0 To arrayPen.Length - 1
            arrayPen(l).Color = Color.Black
        Next
        ' The pens live in arrayPen and keep their colour across repaints. The panel is repainted
        ' so the black lines show now.
        pnlDevices.Refresh()
        gbxStart.Enabled = True
        btnNext.Enabled = False
        btnStop.Enabled = False
    End Sub
    Private Sub btnTruck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTruck.Click
        ' Utilizamos la variable sensorRunning para indicar que ha pasado un camión.
        pctTruck1.Visible = True
        sensorRunning = True
        btnTruck.Enabled = False
        btnAKey.Enabled = False
        ' El botón siguiente sólo podrá ser pulsado si el Timer está parado
        If Not tmrSimulator.Enabled Then btnNext.Enabled = True
    End Sub
    Private Sub btnAKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAKey.Click
        ' Utilizamos la variable de simulación para provocar un Error Fatal
        simulatorStep = 41
        ' Jumps straight to the keyboard interrupt sequence from whatever step is current. Both
        ' action buttons are disabled so only one event is pending at a time.
        btnTruck.Enabled = False
        btnAKey.Enabled = False
        ' El botón siguiente sólo podrá ser pulsado si el Timer está parado
        If Not tmrSimulator.Enabled Then btnNext.Enabled = True
    End Sub
    Private Sub tmrSimulator_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSimulator.Tick
        Simulation()
    End Sub
    Private Sub Simulation()
        ' Lanza la simulación
        If sensorRunning Then
            ' Solo se simula Ksen
            If pnlKsen.BackColor = Color.DarkKhaki Then
                ' While sensorRunning is set, the whole call is spent on the sensor handshake. The
                ' step switch and the truck images wait. With signals shown this takes four calls;
                ' without signals it takes two, because the checks below fail and go straight to
                ' the final branch.
                pnlKsen.BackColor = Color.DarkSalmon
                If cbxSignals.Checked Then
                    arrayPen(1).Color = Color.Red
                    pnlDevices.Refresh()
                End If
            Else
                ' The interrupt handshake keeps its state in the pen colours. Pen 3 red means INT
                ' is shown, and pen 4 red means INTA is shown. This relies on both pens being
                ' black when a handshake starts, which btnStop restores.
                If (cbxSignals.Checked) And (arrayPen(3).Color = Color.Black) And (arrayPen(4).Color = Color.Black) Then
                    arrayPen(3).Color = Color.Red
                    pnlDevices.Refresh()
                ElseIf (cbxSignals.Checked) And (arrayPen(3).Color = Color.Red) Then
                    arrayPen(3).Color = Color.Black
                    arrayPen(4).Color = Color.Red
                    pnlDevices.Refresh()
                Else
                    If cbxSignals.Checked Then
                        arrayPen(4).Color = Color.Black
                        arrayPen(1).Color = Color.Black
                        pnlDevices.Refresh()
                    End If
                    pnlKsen.BackColor = Color.DarkKhaki
                    sensorRunning = False
                    ' Only step 6 waits for a sensor event, so only there does finishing the
                    ' handshake advance the sequence. At any other step, simulatorStep is left as
                    ' it was and the sequence resumes.
                    If simulatorStep = 6 Then simulatorStep = 7
                End If
            End If
        Else
            ' Simulación del cuarto paso ALVONIX. La variable para la sincronización cuenta con 48 pasos (0:47)
            If (pctTruck1.Visible = True) And (simulatorStep > 23) Then
                ' The truck moves on only once simulatorStep has passed 23, after light 2 turns
                ' green in case 23. It is shown for one more call and then removed.
                pctTruck1.Visible = False
                pctTruck2.Visible = True
            ElseIf pctTruck2.Visible = True Then
                pctTruck2.Visible = False
                ' From step 34 the truck stays disabled until case 6 enables it again. Case 33's
                ' expiry also disables it. Once the truck has crossed, A key is usable again too.
                If simulatorStep < 34 Then
                    btnTruck.Enabled = True
                    btnAKey.Enabled = True
                End If
            End If

            Select Case simulatorStep
                ' El simulador arranca, el diseñador puede añadir buses o estructuras que mejor representen su idea

                ' Rutina principal. Rutina Kclk. Paso 5 ALVONIX
                Case 0
                    ' The main listing is created only here and is reused at every return to step
                    ' 6.
                    If Not exerciseMain Is Nothing Then exerciseMain.Dispose()
                    exerciseMain = New usrExerciseMain
                    pnlExerciseProg.Controls.Add(exerciseMain)
                    exerciseMain.lblExerciseMain1.Enabled = True
                    exerciseMain.lblExerciseMain1.Select()
                    simulatorStep = 1
                Case 1
                    ' Rutina principal. Rutina Kclk.
                    ' Paso 4 ALVONIX. La variable para la sincronización cuenta con 48 pasos, entonces 240:47
                    exerciseMain.lblExerciseMain2.Enabled = True
                    exerciseMain.lblExerciseMain2.Select()
                    pnlTLAutomaton.BackgroundImage = My.Resources.AutomatonTLight1
                    pctTLight1.Image = My.Resources.TLightGreen
                    pctTLight2.Image = My.Resources.TLightRed2
                    simulatorStep = 2
                Case 2
                    ' Rutina principal
                    ' Paso 7 ALVONIX
                    exerciseMain.lblExerciseMain3.Enabled = True
                    exerciseMain.lblExerciseMain3.Select()
                    pnlDMAAutomaton.BackgroundImage = My.Resources.AutomatonDMA1
                    simulatorStep = 3
                Case 3
                    ' Rutina principal
                    ' Paso 11 ALVONIX
                    exerciseMain.lblExerciseMain4.Enabled = True
                    exerciseMain.lblExerciseMain4.Select()
                    simulatorStep = 4
                Case 4
                    ' Rutina principal
                    ' Paso 12 ALVONIX
                    exerciseMain.lblExerciseMain5.Enabled = True
                    exerciseMain.lblExerciseMain5.Select()
                    simulatorStep = 5
                Case 5
                    ' Rutina principal
                    ' Paso 13 ALVONIX
                    exerciseMain.lblExerciseMain6.Enabled = True
                    exerciseMain.lblExerciseMain6.Select()
                    simulatorStep = 6
                Case 6
                    ' Rutina principal
                    ' Paso 14 ALVONIX
                    If Not pnlExerciseProg.Controls.Contains(exerciseMain) Then
                        ' Cases from 7 onward clear the panel. When the loop returns here from
                        ' case 40 or case 71, the same main listing is put back with its earlier
                        ' lines still enabled.
                        pnlExerciseProg.Controls.Clear()
                        pnlExerciseProg.Controls.Add(exerciseMain)
                    End If
                    exerciseMain.lblExerciseMain7.Enabled = True
                    exerciseMain.lblExerciseMain7.Select()
                    btnTruck.Enabled = True
                    btnAKey.Enabled = True
                    gbxActions.Enabled = True
                    ' Step 6 does not advance by itself. In step mode, Next is re-enabled only by
                    ' Truck or A Key. On a timer, this case repeats every tick until one of them
                    ' is pressed.
                    btnNext.Enabled = False

                    ' Rutina Ksen. Posiciones 122:133 ALVONIX
                Case 7
                    If Not routineKsen Is Nothing Then routineKsen.Dispose()
                    routineKsen = New usrRoutineKsen
                    ' Borramos el contenido del panel que muestra el ejercicio
                    pnlExerciseProg.Controls.Clear()
                    pnlExerciseProg.Controls.Add(routineKsen)
                    routineKsen.lblRoutineKsen1.Enabled = True
                    routineKsen.lblRoutineKsen1.Select()
                    simulatorStep = 8
                Case 8
                    ' Rutinas Ksen y Kclk.
                    routineKsen.lblRoutineKsen2.Enabled = True
                    routineKsen.lblRoutineKsen2.Select()
                    simulatorStep = 9
                Case 9
                    ' Rutinas Ksen y Kclk.
                    routineKsen.lblRoutineKsen3.Enabled = True
                    routineKsen.lblRoutineKsen3.Select()
                    simulatorStep = 10
                Case 10
                    ' Rutinas Ksen y Kclk. Paso 1 ALVONIX. Posiciones 0:11
                    routineKsen.lblRoutineKsen4.Enabled = True
                    routineKsen.lblRoutineKsen4.Select()
                    simulatorStep = 11
                Case 11
                    ' Rutina Kclk.
                    routineKsen.lblRoutineKsen5.Enabled = True
                    routineKsen.lblRoutineKsen5.Select()
                    pnlTLAutomaton.BackgroundImage = My.Resources.AutomatonTLight2
                    simulatorStep = 12
                Case 12
                    ' Rutina Kclk.
                    routineKsen.lblRoutineKsen6.Enabled = True
                    routineKsen.lblRoutineKsen6.Select()
                    pnlKTL1.BackColor = Color.DarkSalmon
                    simulatorStep = 13
                Case 13
                    ' Rutina Kclk.
                    routineKsen.lblRoutineKsen7.Enabled = True
                    routineKsen.lblRoutineKsen7.Select()
                    pctTLight1.Image = My.Resources.TLightOrange
                    simulatorStep = 14
                Case 14
                    ' Rutina Kclk.
                    pnlKTL1.BackColor = Color.DarkKhaki
                    routineKsen.lblRoutineKsen8.Enabled = True
                    routineKsen.lblRoutineKsen8.Select()
                    ' No hay orden secuencial para lanzar el terminal de plano o el Display. La secuencia descrita a
                    ' continuación es la que muestra el libro DMA.
                    ' Lanza terminal de plano. Paso 8 ALVONIX
                    routineKsen.lblRoutineKsen9.Enabled = True
                    routineKsen.lblRoutineKsen9.Select()
                    simulatorStep = 15
                Case 15
                    ' Lanza Display.
                    routineKsen.lblRoutineKsen10.Enabled = True
                    routineKsen.lblRoutineKsen10.Select()
                    simulatorStep = 16
                Case 16
                    ' Rutina Kclk. Paso 9 ALVONIX.
                    routineKsen.lblRoutineKsen11.Enabled = True
                    routineKsen.lblRoutineKsen11.Select()
                    simulatorStep = 17

                    ' Rutina Kclk. Posiciones 134:172 ALVONIX
                Case 17
                    ' Habiendo el peatón pulsado el botón, se muestra el contador y se le da tiempo para pasar.
                    If Not pnlExerciseProg.Controls.Contains(countdown) Then
                        ' The guard keeps timer ticks from creating and restarting a new countdown
                        ' on every call while one is already showing. The countdown's TimeExpired
                        ' event, not this case, moves the step on.
                        If Not countdown Is Nothing Then countdown.Dispose()
                        countdown = New usrCountdown
                        countdown.seconds = 20
                        pnlExerciseProg.Controls.Clear()
                        pnlExerciseProg.Controls.Add(countdown)
                        countdown.tmrCountdown.Start()
                    End If
                    btnNext.Enabled = False
                Case 18
                    If Not routineKclk Is Nothing Then routineKclk.Dispose()
                    routineKclk = New usrRoutineKclk
                    routineKclk.lblRoutineKclk6.Enabled = True
                    routineKclk.lblRoutineKclk7.Enabled = True
                    pnlExerciseProg.Controls.Clear()
                    pnlExerciseProg.Controls.Add(routineKclk)
                    routineKclk.lblRoutineKclk8.Enabled = True
                    routineKclk.lblRoutineKclk8.Select()
                    simulatorStep = 19
                Case 19
                    ' Paso 2 ALVONIX. Se provoca la salida normal.
                    routineKclk.lblRoutineKclk9.Enabled = True
                    routineKclk.lblRoutineKclk9.Select()
                    pnlTLAutomaton.BackgroundImage = My.Resources.AutomatonTLight3
                    simulatorStep = 20
                Case 20
                    ' Se provoca la salida normal.
                    routineKclk.lblRoutineKclk10.Enabled = True
                    routineKclk.lblRoutineKclk10.Select()
                    pnlKTL1.BackColor = Color.DarkSalmon
                    simulatorStep = 21
                Case 21
                    ' Se provoca la salida normal.
                    routineKclk.lblRoutineKclk11.Enabled = True
                    routineKclk.lblRoutineKclk11.Select()
                    pctTLight1.Image = My.Resources.TLightRed
                    simulatorStep = 22
                Case 22
                    ' Paso 3 ALVONIX
                    pnlKTL1.BackColor = Color.DarkKhaki
                    routineKclk.lblRoutineKclk12.Enabled = True
                    routineKclk.lblRoutineKclk12.Select()
                    pnlKTL2.BackColor = Color.DarkSalmon
                    simulatorStep = 23
                Case 23
                    ' Paso 4 ALVONIX. La variable para la sincronización cuenta con 48 pasos, entonces 48:239
                    routineKclk.lblRoutineKclk13.Enabled = True
                    routineKclk.lblRoutineKclk13.Select()
                    pctTLight2.Image = My.Resources.TLightGreen2
                    simulatorStep = 24
                Case 24
                    ' Paso 5 ALVONIX
                    pnlKTL2.BackColor = Color.DarkKhaki
                    routineKclk.lblRoutineKclk14.Enabled = True
                    routineKclk.lblRoutineKclk14.Select()
                    routineKclk.lblRoutineKclk15.Enabled = True
                    routineKclk.lblRoutineKclk15.Select()
                    routineKclk.lblRoutineKclk16.Enabled = True
                    routineKclk.lblRoutineKclk16.Select()
                    simulatorStep = 25
                Case 25
                    ' Rutina Kclk. Paso 6 ALVONIX.
                    routineKclk.lblRoutineKclk36.Enabled = True
                    routineKclk.lblRoutineKclk36.Select()
                    simulatorStep = 26

                    ' Rutina principal. Paso 14 ALVONIX. Variable para la sincronización 240:47
                Case 26
                    ' Se da tiempo para pasar
                    If Not pnlExerciseProg.Controls.Contains(countdown) Then
                        If Not countdown Is Nothing Then countdown.Dispose()
                        countdown = New usrCountdown
                        countdown.seconds = 180
                        pnlExerciseProg.Controls.Clear()
                        pnlExerciseProg.Controls.Add(countdown)
                        countdown.tmrCountdown.Start()
                    End If
                    ' While Truck is still enabled, no sensor event is pending, so there is
                    ' nothing to step until the countdown ends. If a truck was already sent, Next
                    ' stays usable so the handshake can be stepped during the wait.
                    If btnTruck.Enabled = True Then btnNext.Enabled = False

                    ' Rutina Kclk. Paso 1 ALVONIX
                    ' Inicializamos la variable para la sincronización ALVONIX. Contine 48 Pasos, entonces 0:47.
                    ' Paso 2 ALVONIX. Entonces salida normal.
                Case 27
                    ' Each pass creates a new Kclk listing, so lines enabled in the previous pass
                    ' do not carry over.
                    If Not routineKclk Is Nothing Then routineKclk.Dispose()
                    routineKclk = New usrRoutineKclk
                    routineKclk.lblRoutineKclk17.Enabled = True
                    routineKclk.lblRoutineKclk18.Enabled = True
                    pnlExerciseProg.Controls.Clear()
                    pnlExerciseProg.Controls.Add(routineKclk)
                    routineKclk.lblRoutineKclk19.Enabled = True
                    routineKclk.lblRoutineKclk19.Select()
                    simulatorStep = 28
                Case 28
                    routineKclk.lblRoutineKclk20.Enabled = True
                    routineKclk.lblRoutineKclk20.Select()
                    pnlTLAutomaton.BackgroundImage = My.Resources.AutomatonTLight4
                    simulatorStep = 29
                Case 29
                    routineKclk.lblRoutineKclk21.Enabled = True
                    routineKclk.lblRoutineKclk21.Select()
                    pnlKTL2.BackColor = Color.DarkSalmon
                    simulatorStep = 30
                Case 30
                    routineKclk.lblRoutineKclk22.Enabled = True
                    routineKclk.lblRoutineKclk22.Select()
                    pctTLight2.Image = My.Resources.TLightOrange2
                    simulatorStep = 31
                Case 31
                    ' Paso 3 ALVONIX
                    pnlKTL2.BackColor = Color.DarkKhaki
                    routineKclk.lblRoutineKclk23.Enabled = True
                    routineKclk.lblRoutineKclk23.Select()
                    routineKclk.lblRoutineKclk24.Enabled = True
                    routineKclk.lblRoutineKclk24.Select()
                    routineKclk.lblRoutineKclk25.Enabled = True
                    routineKclk.lblRoutineKclk25.Select()
                    simulatorStep = 32
                Case 32
                    ' Paso 6 ALVONIX
                    routineKclk.lblRoutineKclk36.Enabled = True
                    routineKclk.lblRoutineKclk36.Select()
                    simulatorStep = 33

                    ' Rutina principal. Paso 14 ALVONIX. Variable para la sincronización 240:47.
                Case 33
                    If Not pnlExerciseProg.Controls.Contains(countdown) Then
                        If Not countdown Is Nothing Then countdown.Dispose()
                        countdown = New usrCountdown
                        countdown.seconds = 20
                        pnlExerciseProg.Controls.Clear()
                        pnlExerciseProg.Controls.Add(countdown)
                        countdown.tmrCountdown.Start()
                    End If
                    If btnTruck.Enabled = True Then btnNext.Enabled = False

                    ' Rutina Kclk. Paso 7 ALVONIX
                    ' La variable para la sincronización contiene 48 pasos. Posiciones 0:11, 20:31 y 36:47.
                Case 34
                    If Not routineKclk Is Nothing Then routineKclk.Dispose()
                    routineKclk = New usrRoutineKclk
                    routineKclk.lblRoutineKclk26.Enabled = True
                    routineKclk.lblRoutineKclk27.Enabled = True
                    pnlExerciseProg.Controls.Clear()
                    pnlExerciseProg.Controls.Add(routineKclk)
                    routineKclk.lblRoutineKclk28.Enabled = True
                    routineKclk.lblRoutineKclk28.Select()
                    simulatorStep = 35
                Case 35
                    routineKclk.lblRoutineKclk29.Enabled = True
                    routineKclk.lblRoutineKclk29.Select()
                    pnlTLAutomaton.BackgroundImage = My.Resources.AutomatonTLight1
                    simulatorStep = 36
                Case 36
                    routineKclk.lblRoutineKclk30.Enabled = True
                    routineKclk.lblRoutineKclk30.Select()
                    pnlKTL2.BackColor = Color.DarkSalmon
                    simulatorStep = 37
                Case 37
                    routineKclk.lblRoutineKclk31.Enabled = True
                    routineKclk.lblRoutineKclk31.Select()
                    pctTLight2.Image = My.Resources.TLightRed2
                    simulatorStep = 38
                Case 38
                    ' Paso 3 ALVONIX
                    pnlKTL2.BackColor = Color.DarkKhaki
                    routineKclk.lblRoutineKclk32.Enabled = True
                    routineKclk.lblRoutineKclk32.Select()
                    pnlKTL1.BackColor = Color.DarkSalmon
                    simulatorStep = 39
                Case 39
                    ' Paso 4 ALVONIX. Cuenta de 48 pasos 144:47.
                    routineKclk.lblRoutineKclk33.Enabled = True
                    routineKclk.lblRoutineKclk33.Select()
                    pctTLight1.Image = My.Resources.TLightGreen
                    routineKclk.lblRoutineKclk34.Enabled = True
                    routineKclk.lblRoutineKclk34.Select()
                    routineKclk.lblRoutineKclk35.Enabled = True
                    routineKclk.lblRoutineKclk35.Select()
                    simulatorStep = 40
                Case 40
                    ' Paso 6 ALVONIX
                    pnlKTL1.BackColor = Color.DarkKhaki
                    routineKclk.lblRoutineKclk36.Enabled = True
                    routineKclk.lblRoutineKclk36.Select()
                    ' Ahora se debería volver al principio de lo que es la simulación.
                    ' Como se trata de un ciclo infinito, no tendría sentido continuar la descripción sin antes pasar por 6
                    ' Significa que el Simulador se ejecuta hasta que se pulse el botón 'Parar Simulador'.
                    simulatorStep = 6

                    ' Rutinas principal y Kkeybrd.
                    ' Un usuario pulsa el botón A. Inicialización. Paso 26 ALVONIX si se sincroniza con la 1 del 16
                Case 41
                    pnlKkeybrd.BackColor = Color.DarkSalmon
                    If cbxSignals.Checked Then
                        arrayPen(0).Color = Color.Red
                        pnlDevices.Refresh()
                        ' With signals hidden, the INT/INTA steps 42 and 43 are skipped. Case 44
                        ' then clears only the keyboard panel.
                        simulatorStep = 42
                    Else
                        simulatorStep = 44
                    End If
                Case 42
                    ' Paso 27 ALVONIX
                    arrayPen(3).Color = Color.Red
                    pnlDevices.Refresh()
                    simulatorStep = 43
                Case 43
                    ' Paso 28 ALVONIX
                    arrayPen(3).Color = Color.Black
                    arrayPen(4).Color = Color.Red
                    pnlDevices.Refresh()
                    simulatorStep = 44
                Case 44
                    ' Paso 29 ALVONIX
                    If cbxSignals.Checked Then
                        ' Pens 4 and 0 are reset only when signals are shown, because only then
                        ' were they turned red.
                        arrayPen(4).Color = Color.Black
                        arrayPen(0).Color = Color.Black
                        pnlDevices.Refresh()
                    End If
                    pnlKkeybrd.BackColor = Color.DarkKhaki
                    simulatorStep = 45

                    ' Rutina Kkeybrd
                Case 45
                    If Not routineKkeybrd Is Nothing Then routineKkeybrd.Dispose()
                    routineKkeybrd = New usrRoutineKkeybrd
                    pnlExerciseProg.Controls.Clear()
                    pnlExerciseProg.Controls.Add(routineKkeybrd)
                    routineKkeybrd.lblRoutineKkeybrd1.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd1.Select()
                    simulatorStep = 46
                Case 46
                    ' Paso 1 ALVONIX
                    routineKkeybrd.lblRoutineKkeybrd2.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd2.Select()
                    simulatorStep = 47
                Case 47
                    ' Paso 3 ALVONIX
                    routineKkeybrd.lblRoutineKkeybrd3.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd3.Select()
                    simulatorStep = 48
                Case 48
                    ' Paso 4 ALVONIX
                    routineKkeybrd.lblRoutineKkeybrd4.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd4.Select()
                    pnlDMAAutomaton.BackgroundImage = My.Resources.AutomatonDMA2
                    simulatorStep = 49
                    ' En el caso de este Case, lo que suceda hasta el Case 59, indistintamente
                    ' ocurre si se trata de buscar una instrucción en el disco o en la memoria, con lo cual se va a marcar el
                    ' flujo usando los pasos propios de la operativa del ALVONIX.
                Case 49
                    ' Paso 5 ALVONIX
                    routineKkeybrd.lblRoutineKkeybrd5.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd5.Select()
                    pnlKdisk.BackColor = Color.DarkSalmon
                    simulatorStep = 50
                Case 50
                    ' Paso 6 ALVONIX
                    pnlKdisk.BackColor = Color.DarkKhaki
                    routineKkeybrd.lblRoutineKkeybrd6.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd6.Select()
                    pnlALVONIX.BackColor = Color.DarkSalmon
                    ' Se obtiene el número de pasos que requiere el ALVONIX para obtener la instrucción.
                    Dim rnd As New Random
                    ' Next(1, 4) returns 1 to 3, so ALVONIXSteps is 2, 4 or 6 and always even.
                    ' errorsQuantity is 0 to 3, and the transfer runs errorsQuantity + 1 times.
                    ALVONIXSteps = 2 * rnd.Next(1, 4)
                    ' Para simular la aparición de errores en el ALVONIX
                    errorsQuantity = rnd.Next(0, 4)
                    simulatorStep = 51
                Case 51
                    ' Rutina Kkeybrd
                    routineKkeybrd.lblRoutineKkeybrd7.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd7.Select()
                    simulatorStep = 52
                Case 52
                    ' Paso 7 ALVONIX
                    routineKkeybrd.lblRoutineKkeybrd8.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd8.Select()
                    routineKkeybrd.lblRoutineKkeybrd9.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd9.Select()
                    routineKkeybrd.lblRoutineKkeybrd10.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd10.Select()
                    simulatorStep = 53
                Case 53
                    ' Paso 10 ALVONIX si se comienza al principio
                    routineKkeybrd.lblRoutineKkeybrd11.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd11.Select()
                    pnlMEM.BackColor = Color.SkyBlue
                    simulatorStep = 54
                Case 54
                    ' Paso 11 ALVONIX
                    routineKkeybrd.lblRoutineKkeybrd12.Enabled = True
                    routineKkeybrd.lblRoutineKkeybrd12.Select()
                    pnlMEM.BackColor = Color.DarkKhaki
                    pnlKdisk.BackColor = Color.SkyBlue
                    ' The transfer loop in case 55 needs the disk or memory panel lit on entry, or
                    ' it toggles nothing. This case and the error branch of case 71 both light the
                    ' disk before entering it.
                    currentALVONIXStep = ALVONIXSteps
                    simulatorStep = 55
                Case 55
                    ' Ocurriendo en el caso de la Memoria lo que pasa con el Disco para alcanzar el Case 58, indistintamente
                    If pnlExerciseProg.Controls.Count > 0 Then pnlExerciseProg.Controls.Clear()
                    ' Each call swaps the SkyBlue highlight between disk and memory. With
                    ' ALVONIXSteps = 4 and the disk lit on entry, the order is mem, disk, mem, disk.
                    ' Because the count is even, the disk ends lit and memory ends clear. Cases 56
                    ' and 59 reset only the disk, so an odd count would leave pnlMEM SkyBlue.
                    If pnlKdisk.BackColor = Color.SkyBlue Then
                        pnlKdisk.BackColor = Color.DarkKhaki
                        pnlMEM.BackColor = Color.SkyBlue
                    ElseIf pnlMEM.BackColor = Color.SkyBlue Then
                        pnlMEM.BackColor = Color.DarkKhaki
                        pnlKdisk.BackColor = Color.SkyBlue
                    End If
                    currentALVONIXStep -= 1
                    ' The counter is tested after the decrement, so this case runs exactly
                    ' currentALVONIXStep times before moving on. A value at or below zero on entry
                    ' still gives one pass.
                    If currentALVONIXStep <= 0 Then
                        If cbxSignals.Checked Then
                            ' Without signals, the IRQ and INT/INTA steps 56 to 58 are skipped.
                            simulatorStep = 56
                        Else
                            simulatorStep = 59
                        End If
                    End If
                Case 56
                    pnlKdisk.BackColor = Color.DarkKhaki
                    arrayPen(2).Color = Color.Red
                    pnlDevices.Refresh()
                    simulatorStep = 57
                Case 57
                    arrayPen(3).Color = Color.Red
                    pnlDevices.Refresh()
                    simulatorStep = 58
                Case 58
                    arrayPen(3).Color = Color.Black
                    arrayPen(4).Color = Color.Red
                    pnlDevices.Refresh()
                    simulatorStep = 59
                Case 59
                    If cbxSignals.Checked Then
                        arrayPen(4).Color = Color.Black
                        arrayPen(2).Color = Color.Black
                        pnlDevices.Refresh()
                    Else
                        ' Case 56 is skipped when signals are hidden, so the disk highlight is
                        ' cleared here instead.
                        pnlKdisk.BackColor = Color.DarkKhaki
                    End If
                    pnlALVONIX.BackColor = Color.DarkKhaki
                    simulatorStep = 60

                    ' Rutina ALVONIX
                Case 60
                    If Not routineALVONIX Is Nothing Then routineALVONIX.Dispose()
                    routineALVONIX = New usrRoutineALVONIX
                    pnlExerciseProg.Controls.Clear()
                    pnlExerciseProg.Controls.Add(routineALVONIX)
                    routineALVONIX.lblRoutineALVONIX1.Enabled = True
                    routineALVONIX.lblRoutineALVONIX1.Select()
                    simulatorStep = 61
                Case 61
                    ' Paso 1 ALVONIX
                    routineALVONIX.lblRoutineALVONIX2.Enabled = True
                    routineALVONIX.lblRoutineALVONIX2.Select()
                    ' errorsQuantity is decremented only in case 71, so this test sees the count
                    ' left by the previous pass. Cases 62 to 66 are the error path, and 67 to 69
                    ' are the success path.
                    If errorsQuantity > 0 Then
                        simulatorStep = 62
                    Else
                        simulatorStep = 67
                    End If
                Case 62
                    ' Paso 2 ALVONIX
                    routineALVONIX.lblRoutineALVONIX3.Enabled = True
                    routineALVONIX.lblRoutineALVONIX3.Select()
                    simulatorStep = 63
                Case 63
                    ' paso 3 ALVONIX
                    routineALVONIX.lblRoutineALVONIX4.Enabled = True
                    routineALVONIX.lblRoutineALVONIX4.Select()
                    pnlKdisk.BackColor = Color.DarkSalmon
                    simulatorStep = 64
                Case 64
                    ' paso 4 ALVONIX
                    pnlKdisk.BackColor = Color.DarkKhaki
                    routineALVONIX.lblRoutineALVONIX5.Enabled = True
                    routineALVONIX.lblRoutineALVONIX5.Select()
                    pnlALVONIX.BackColor = Color.DarkSalmon
                    simulatorStep = 65
                Case 65
                    ' Paso 5 ALVONIX
                    routineALVONIX.lblRoutineALVONIX6.Enabled = True
                    routineALVONIX.lblRoutineALVONIX6.Select()
                    simulatorStep = 66
                Case 66
                    ' Paso 6 ALVONIX. Ejecuta la operación y se vuelve al primer paso (detectando error). Se configura el ALVONIX.
                    routineALVONIX.lblRoutineALVONIX7.Enabled = True
                    routineALVONIX.lblRoutineALVONIX7.Select()
                    routineALVONIX.lblRoutineALVONIX8.Enabled = True
                    routineALVONIX.lblRoutineALVONIX8.Select()
                    routineALVONIX.lblRoutineALVONIX13.Enabled = True
                    routineALVONIX.lblRoutineALVONIX13.Select()
                    simulatorStep = 70
                Case 67
                    ' Paso 6 ALVONIX. Ejecuta la operación y termina.
                    routineALVONIX.lblRoutineALVONIX9.Enabled = True
                    routineALVONIX.lblRoutineALVONIX9.Select()
                    simulatorStep = 68
                Case 68
                    routineALVONIX.lblRoutineALVONIX10.Enabled = True
                    routineALVONIX.lblRoutineALVONIX10.Select()
                    simulatorStep = 69
                Case 69
                    routineALVONIX.lblRoutineALVONIX11.Enabled = True
                    routineALVONIX.lblRoutineALVONIX11.Select()
                    pnlDMAAutomaton.BackgroundImage = My.Resources.AutomatonDMA1
                    routineALVONIX.lblRoutineALVONIX12.Enabled = True
                    routineALVONIX.lblRoutineALVONIX12.Select()
                    routineALVONIX.lblRoutineALVONIX13.Enabled = True
                    routineALVONIX.lblRoutineALVONIX13.Select()
                    simulatorStep = 70
                Case 70
                    ' Paso 7 ALVONIX. Resetear FERR
                    routineALVONIX.lblRoutineALVONIX14.Enabled = True
                    routineALVONIX.lblRoutineALVONIX14.Select()
                    ' Memory is lit only on the error path. Case 71 then moves the highlight back
                    ' to the disk for the next transfer.
                    If errorsQuantity > 0 Then pnlMEM.BackColor = Color.SkyBlue
                    simulatorStep = 71
                Case 71
                    ' Paso 8 ALVONIX. Si hay error se vuelve a empezar la rutina;
                    routineALVONIX.lblRoutineALVONIX15.Enabled = True
                    routineALVONIX.lblRoutineALVONIX15.Select()
                    If errorsQuantity > 0 Then
                        pnlMEM.BackColor = Color.DarkKhaki
                        pnlKdisk.BackColor = Color.SkyBlue
                        errorsQuantity -= 1
                        currentALVONIXStep = ALVONIXSteps
                        ' Re-enters the transfer with a fresh counter and the disk lit. Example
                        ' with errorsQuantity = 2: transfer, error path, transfer, error path,
                        ' transfer, then case 61 sees 0 and takes 67 to 69 before returning to
                        ' step 6.
                        simulatorStep = 55
                    Else
                        simulatorStep = 6
                    End If
                    ' Si no hay error se pasa al siguiente ciclo.

            End Select
        End If
    End Sub
    ''' <summary>
    ''' The countdown advances only steps 17, 26 and 33. If the step has moved elsewhere, for
    ''' example after a key press jumped to 41, the expiry only re-enables Next.
    ''' </summary>
    Private Sub countdown_TimeExpired() Handles countdown.TimeExpired
        ' In step mode, this is what makes Next usable again after the countdown disabled it.
        If Not tmrSimulator.Enabled Then btnNext.Enabled = True
        If simulatorStep = 17 Then
            simulatorStep = 18
        ElseIf simulatorStep = 26 Then
            simulatorStep = 27
        ElseIf simulatorStep = 33 Then
            btnTruck.Enabled = False
            simulatorStep = 34
        End If
    End Sub
    Private Sub tsmiHelpTopics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiHelpTopics.Click
        Dim culture As String = My.Application.UICulture.Name

        ' The help file is looked up under a folder named after the UI culture, for example
        ' es-ES/ALVONIX.chm.
        Help.ShowHelp(Me, culture & "/ALVONIX.chm", HelpNavigator.Topic, "Files/help2.html")
    End Sub
    Private Sub tsmiStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiStatement.Click
        Dim culture As String = My.Application.UICulture.Name

        Help.ShowHelp(Me, culture & "/ALVONIX.chm", HelpNavigator.Topic, "Files/statement.html")
    End Sub
End Class
