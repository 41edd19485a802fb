Public Class StartTests

    <Test>
    Public Sub Form1OpensWithMenuAndToolbarEnabledInTrial()
        Dim f1 = Forms.Form1
        Assert.That(f1.MenuStrip1.Enabled And f1.ToolStrip1.Enabled And f1.ToolStripLabel1.Visible)
        ' A narrow window keeps the trial label on the toolbar, so the trial stays in force.
        f1.WindowState = FormWindowState.Normal
        f1.Width = 300
        Application.DoEvents()
        Assert.That(f1.ToolStripLabel1.Visible)
        f1.WindowState = FormWindowState.Maximized
    End Sub

End Class
