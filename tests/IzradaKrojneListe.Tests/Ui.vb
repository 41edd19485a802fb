''' <summary>
''' Drives the program as a user does: the forms are the program's default instances (one thread
''' holds them all), and every modal window a handler opens is answered in turn.
''' </summary>
Friend Module Ui

    ''' <summary>The default form instances of the program (My.Forms).</summary>
    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs a handler. Each modal window it opens takes the next answer: a DialogResult closes a
    ''' message box, a String is typed into a file dialog as the chosen file, an Action(Of Form)
    ''' is done to any other modal form. A window with no answer left is cancelled. Returns the
    ''' texts of the message boxes shown.
    ''' </summary>
    Public Function Run(action As Action, ParamArray answers() As Object) As List(Of String)
        Dim shown As New List(Of String)
        Dim queue As New Queue(Of Object)(answers)
        Dim busy As Boolean = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If busy Then Return
                busy = True
                Try
                    ' The last one opened first: it is the one that waits (a message box over a dialog).
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                        If Not f.Modal OrElse Not f.Visible Then Continue For
                        Dim answer As Object = If(queue.Count > 0, queue.Dequeue(), Nothing)
                        Reply(f, answer, shown)
                        Exit For
                    Next
                Finally
                    busy = False
                End Try
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return shown
    End Function

    Private Sub Reply(f As Form, answer As Object, shown As List(Of String))
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim typeName As String = f.GetType().FullName
        If typeName.EndsWith("MessageBoxForm") Then
            shown.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
            f.DialogResult = If(TypeOf answer Is DialogResult, CType(answer, DialogResult), DialogResult.Cancel)
        ElseIf typeName.EndsWith("DialogForm") AndAlso TypeOf f.GetType().GetField("owner", flags).GetValue(f) Is FileDialog Then
            Dim dialog As FileDialog = f.GetType().GetField("owner", flags).GetValue(f)
            If TypeOf answer Is String Then
                CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = answer
                CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
            Else
                CType(GetType(FileDialog).GetField("cancelButton", flags).GetValue(dialog), Button).PerformClick()
            End If
        ElseIf TypeOf answer Is Action(Of Form) Then
            CType(answer, Action(Of Form))(f)
        Else
            f.DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>A new empty folder in the temporary folder, for a project or a file.</summary>
    Public Function NewFolder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "dravetia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

End Module

''' <summary>Sets the culture with "." as the decimal point and starts the program once.</summary>
<SetUpFixture>
Public Class Start

    <OneTimeSetUp>
    Public Sub StartProgram()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.InvariantCulture
        ' As MyApplication.OnCreateMainForm does: Form1 is the main window.
        Forms.Form1.Show()
        Application.DoEvents()
    End Sub

End Class
