Public Class StartTests

    <Test>
    Public Sub Form1OpensWithMenuAndToolbarEnabledInTrial()
        Dim app As New MyApplication()
        ' The start makes Form1 the main form.
        app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Assert.That(app.ApplicationContext.MainForm, [Is].SameAs(Forms.Form1))
        Assert.That(Forms.Form1.Text, [Is].EqualTo("DraveTia Software"))
        Assert.That(Forms.Form1.IsMdiContainer)
        Assert.That(Forms.Form1.MenuStrip1.Enabled)
        Assert.That(Forms.Form1.ToolStrip1.Enabled)
        Assert.That(Forms.Form1.ToolStripLabel1.Visible)
        Assert.That(app.SaveMySettingsOnExit)
    End Sub

End Class
