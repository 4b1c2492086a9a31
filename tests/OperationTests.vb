''' <summary>
''' Checks the program's startup form. It calls MyApplication's non-public OnCreateMainForm through
''' reflection and reads MainForm the same way. It then expects an operation window with 65536
''' memory entries, each eight binary digits, the circuit panels visible and the menu items Go,
''' Simulator and Help in that order.
''' </summary>
Public Class OperationTests
    <Fact>
    Sub StartOpensOperationWindowWithMemoryAndCircuit()
        ' MyApplication's own OnCreateMainForm picks the form that the program starts with.
        Dim app As New My.MyApplication()
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' Reflection is needed because both members are non-public; if either name changes,
        ' GetMethod or GetProperty returns Nothing and the call throws.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim frm As Form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Form)
        Dim op As frmALVONIXOperation = Assert.IsType(Of frmALVONIXOperation)(frm)
        op.Show()
        Try
            Dim memory As ListBox = op.alvonixCircuit.lstMemory
            Assert.Equal(65536, memory.Items.Count)
            Assert.All(memory.Items.Cast(Of String)(), Sub(b) Assert.Matches("^[01]{8}$", b))
            Dim c As usrCircuit = op.alvonixCircuit
            Assert.All({c.pnlCPU, c.pnlALVONIX, c.pnlKint, c.pnlKdisk, c.lblMemory, c.lblMinAddr, c.lblMaxAddr}, Sub(p) Assert.True(p.Visible))
            Assert.Equal(New String() {"Go", "Simulator", "Help"}, op.tlsDMA.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
        Finally
            op.Close()
        End Try
    End Sub
End Class
