' What the tests share: a sample DiPS folder, the program's start, clicks, dialogs answered as a user
' answers them, and checks.
Module Support

    Public ReadOnly Root As String = FindRoot(AppDomain.CurrentDomain.BaseDirectory)

    Private Function FindRoot(folder As String) As String
        Return If(Directory.Exists(Path.Combine(folder, "stubs")), folder, FindRoot(Path.GetDirectoryName(folder.TrimEnd("/"c))))
    End Function

    ' A new sample DiPS folder, laid out by stubs/sample.sh; DIPS points into it, and OUTOFDIPS too when asked.
    Function MakeSample(Optional withOutOfDips As Boolean = True) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "dordaria-" & Guid.NewGuid().ToString("N"))
        Process.Start(New ProcessStartInfo("sh", """" & Root & "/stubs/sample.sh"" """ & folder & """") With {.UseShellExecute = False}).WaitForExit()
        Environment.SetEnvironmentVariable("DIPS", folder & "/DiPS")
        Environment.SetEnvironmentVariable("OUTOFDIPS", If(withOutOfDips, folder & "/out", Nothing))
        Return folder
    End Function

    ' Starts the program as its users do, hands its main window to look at, then closes it.
    Sub StartProgram(look As Action(Of Form), ParamArray args As String())
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    Dim main As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible)
                                    If main Is Nothing Then Return
                                    closer.Stop()
                                    look(main)
                                    main.Close()
                                End Sub
        closer.Start()
        Dim app As Object = Activator.CreateInstance(GetType(DordaRia.Form1).Assembly.GetType("DordaRia.My.MyApplication"), True)
        app.Run(args)
    End Sub

    Function Find(Of T As Control)(window As Form, name As String) As T
        Return CType(window.Controls.Find(name, True).Single(), T)
    End Function

    Sub ClickToolButton(window As Form, name As String)
        Find(Of ToolStrip)(window, "ToolStrip1").Items(name).PerformClick()
    End Sub

    ' The program's message boxes read into Messages and closed with OK; each other dialog is handed to
    ' the next of the answers, or cancelled when none is left.
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents watcher As New Timer With {.Interval = 50}

    Sub AnswerDialogs(ParamArray dialogAnswers As Action(Of Form)())
        Messages.Clear()
        answers.Clear()
        Array.ForEach(dialogAnswers, AddressOf answers.Enqueue)
        watcher.Start()
    End Sub

    Private Sub AnswerOpenDialogs() Handles watcher.Tick
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso answered.Add(f)).ToList()
            Dim text As Reflection.FieldInfo = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(dialog)))
                dialog.DialogResult = DialogResult.OK
            ElseIf answers.Count > 0 Then
                answers.Dequeue()(dialog)
            Else
                dialog.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    Private Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Sub ClickButton(dialog As Form, text As String)
        AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    ' In the file dialog, types the file's name where the dialog shows its default name, and opens it.
    Function PickFile(fileName As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).OfType(Of ComboBox)().First(Function(box) box.Text = "DiPSReport.rpt").Text = fileName
                   ClickButton(dialog, "Open")
               End Sub
    End Function

    Function TypeReply(reply As String) As Action(Of Form)
        Return Sub(dialog)
                   AllControls(dialog).OfType(Of TextBox)().Single().Text = reply
                   ClickButton(dialog, "OK")
               End Sub
    End Function

    Function ClickCancel() As Action(Of Form)
        Return Sub(dialog) ClickButton(dialog, "Cancel")
    End Function

    Sub Check(expected As Object, actual As Object, Optional what As String = "")
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & " expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
    End Sub
End Module
