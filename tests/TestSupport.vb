''' <summary>
''' What the tests share: the program started once through its own start form, and modal dialogs
''' (message boxes, the printer dialog, the preview) answered while a step runs.
''' </summary>
Module TestSupport

    ''' <summary>Starts the program as Main does, once: frmBromSta's construction reads the
    ''' registry, opens the database and loads the texts.</summary>
    Public Function MainWindow() As frmBromSta
        Dim main As frmBromSta = frmBromSta.DefInstance
        If Not main.Visible Then main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Runs a step; every modal dialog it opens is answered in turn with the given
    ''' results (OK when they run out). Returns the texts the dialogs showed.</summary>
    Public Function Answering(ByVal stepToRun As Action, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.Visible Then
                                           Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           shown.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                                           f.DialogResult = If(shown.Count <= answers.Length, answers(shown.Count - 1), DialogResult.OK)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            stepToRun()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return shown
    End Function

End Module
