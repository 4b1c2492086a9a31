''' <summary>
''' Drives the about box and help menus through the real forms. The first test opens the about box
''' modally from the operation menu with Ui.WhenModal and expects it to close itself with OK after
''' 1.5 to 25 seconds. The other two tests check that the help items raise no exception, and that an
''' about box created on its own stays open with its timer off.
''' </summary>
Public Class AboutTests
    <Fact>
    Sub AboutFromOperationMenuClosesItselfWithOk()
        Dim op As New frmALVONIXOperation()
        op.Show()
        Try
            Dim result As DialogResult = DialogResult.None
            Dim shownAt, closedAt As Date
            Ui.WhenModal(AddressOf op.tsmiAbout.PerformClick,
                         Sub(about)
                             Assert.IsType(Of frmAbout)(about)
                             shownAt = Date.Now
                             AddHandler about.FormClosed, Sub()
                                                              result = about.DialogResult
                                                              closedAt = Date.Now
                                                          End Sub
                             ' A box that never closes itself is closed after a generous bound.
                             Dim guard As New Timer With {.Interval = 30000}
                             AddHandler guard.Tick, Sub()
                                                        guard.Stop()
                                                        about.Close()
                                                    End Sub
                             guard.Start()
                         End Sub)
            Assert.Equal(DialogResult.OK, result)
            ' The guard closes the box at 30 s, outside this range, so a box that never closes
            ' itself fails here instead of blocking the modal loop for good; a box closing before
            ' 1.5 s fails as well.
            Assert.InRange((closedAt - shownAt).TotalSeconds, 1.5, 25)
        Finally
            op.Close()
        End Try
    End Sub

    <Fact>
    Sub HelpMenusHandTheHelpFileOnWithoutError()
        Using ex As New frmALVONIXExercise()
            ex.Show()
            ex.tsmiHelpTopics.PerformClick()
            ex.tsmiStatement.PerformClick()
        End Using
        Using op As New frmALVONIXOperation()
            op.Show()
            op.tsmiHelpTopics.PerformClick()
        End Using
    End Sub

    <Fact>
    Sub AboutWithZeroSecondsStaysOpen()
        Using about As New frmAbout()
            about.Show()
            ' The condition never holds, so this pumps messages for the full four seconds and its
            ' False result is ignored.
            Ui.PumpUntil(Function() False, 4)
            Assert.False(about.tmrAbout.Enabled)
            Assert.True(about.Visible)
        End Using
    End Sub
End Class
