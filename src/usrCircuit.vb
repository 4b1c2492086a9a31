''' <summary>
''' Paints a fixed diagram of labelled signal lines and a horizontal bus at absolute pixel
''' coordinates, with arrowheads showing direction. The Load handler fills a public array of seven
''' arrow pens, and Paint uses them for the labelled signal paths, so Paint relies on Load having
''' run first. Paint also builds its own plain and arrow pens for the bus and disposes them at the
''' end.
''' </summary>
Public Class usrCircuit

    ''' <summary>
    ''' Bound 6 gives indices 0 to 6, seven pens, and Paint uses every index.
    ''' </summary>
    Public arrayPen(6) As Pen

    Private Sub usrCircuit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For i = 0 To arrayPen.Length - 1
            Dim cPen As New Pen(Color.Black, 3)
            cPen.CustomEndCap = New System.Drawing.Drawing2D.AdjustableArrowCap(3.75, 3.75)
            arrayPen(i) = cPen
        Next
    End Sub

    Private Sub usrCircuit_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim g As Graphics = e.Graphics

        ' The plain pen draws the bus lines, and the arrow pen draws the two drops at x=85 and
        ' x=198 that run down from y=204 to y=247.
        Dim myPen As New Pen(Color.Black, 3)
        Dim cPen As New Pen(Color.Black, 3)
        Dim arrowCap As New System.Drawing.Drawing2D.AdjustableArrowCap(3.75, 3.75)
        cPen.CustomEndCap = arrowCap

        'DATA-----------------------------------
        '1---------------
        g.DrawLine(arrayPen(1), 200, 32, 53, 32)
        '2---------------
        g.DrawLine(arrayPen(2), 53, 66, 200, 66)

        '3---------------
        Dim points3() As Point = {New Point(200, 100), New Point(152, 100), New Point(152, 142)}
        g.DrawLines(arrayPen(4), points3)

        Dim points34() As Point = {New Point(99, 142), New Point(99, 100), New Point(53, 100)}
        g.DrawLines(arrayPen(5), points34)

        Dim points35() As Point = {New Point(40, 117), New Point(40, 160), New Point(86, 160)}
        g.DrawLines(arrayPen(6), points35)


        '4------------------------------------
        Dim points4() As Point = {New Point(243, 262), New Point(297, 262), New Point(297, 133)}
        g.DrawLines(arrayPen(0), points4)

        Dim points41() As Point = {New Point(327, 133), New Point(327, 292), New Point(243, 292)}
        g.DrawLines(arrayPen(3), points41)

        'basa for bus-----------------------------------------------
        g.DrawLine(myPen, 0, 204, 263, 204)
        g.DrawLine(myPen, 15, 117, 15, 204)
        g.DrawLine(cPen, 85, 204, 85, 247)
        g.DrawLine(cPen, 198, 204, 198, 247)
        g.DrawLine(myPen, 225, 133, 225, 204)
        ' Each 8-pixel dot is centred on a junction. For example, (11,200) plus 4 gives (15,204),
        ' where the x=15 line meets the bus.
        g.FillEllipse(System.Drawing.Brushes.Black, 11, 200, 8, 8)
        g.FillEllipse(System.Drawing.Brushes.Black, 81, 200, 8, 8)
        g.FillEllipse(System.Drawing.Brushes.Black, 194, 200, 8, 8)
        g.FillEllipse(System.Drawing.Brushes.Black, 221, 200, 8, 8)

        'labels--------------------
        Dim myFont As New Font("Microsoft Sans Serif", 8.25)
        g.DrawString("BR", myFont, System.Drawing.Brushes.Black, 116, 16)
        g.DrawString("BG", myFont, System.Drawing.Brushes.Black, 116, 50)
        g.DrawString("IRQ", myFont, System.Drawing.Brushes.Black, 166, 84)
        g.DrawString("INT", myFont, System.Drawing.Brushes.Black, 71, 84)
        g.DrawString("INTA", myFont, System.Drawing.Brushes.Black, 42, 164)
        g.DrawString("DMAR", myFont, System.Drawing.Brushes.Black, 255, 266)
        g.DrawString("DMAG", myFont, System.Drawing.Brushes.Black, 270, 296)
        g.DrawString(My.Resources.Strings.drwStrBuses, myFont, System.Drawing.Brushes.Black, 228, 188)
        ' These objects are created on every paint, so they are disposed here. The arrow cap is
        ' disposed on its own because it was only assigned to cPen.
        myPen.Dispose()
        cPen.Dispose()
        myFont.Dispose()
        arrowCap.Dispose()


    End Sub
End Class
