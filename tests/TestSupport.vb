''' <summary>
''' What the tests share: the program started once through its own start form, modal dialogs
''' (message boxes, weight dialogs, the printer dialog, the preview) answered while a step runs,
''' and a vehicle and a trailer entered through the program's own forms.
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

    ''' <summary>An answer that closes a message box or dialog with the given result.</summary>
    Public Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Runs a step; each modal form it opens is handed in turn to the next answer (OK
    ''' when they run out). A form stays in hand until its answer returns, and a modal form that
    ''' the answer opens gets the following answer. Returns the texts the modal forms showed.</summary>
    Public Function Answering(ByVal stepToRun As Action, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim shown As New List(Of String)
        Dim inHand As New List(Of Form)
        Dim watch As Func(Of Timer) = Nothing
        watch = Function()
                    ' Mono does not tick a timer again while its own tick runs, so every answer
                    ' runs with a timer of its own watching for the forms it opens.
                    Dim timer As New Timer With {.Interval = 50}
                    AddHandler timer.Tick, Sub()
                                               Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not inHand.Contains(x))
                                               If f Is Nothing Then Return
                                               Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                               shown.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                                               inHand.Add(f)
                                               Dim inner As Timer = watch()
                                               Try
                                                   If shown.Count <= answers.Length Then answers(shown.Count - 1)(f) Else f.DialogResult = DialogResult.OK
                                               Finally
                                                   inner.Dispose()
                                                   inHand.Remove(f)
                                               End Try
                                           End Sub
                    timer.Start()
                    Return timer
                End Function
        Dim outer As Timer = watch()
        Try
            stepToRun()
            Application.DoEvents()
        Finally
            outer.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>An answer for a weight dialog: types the weight and presses Continue.</summary>
    Public Function TypeWeight(ByVal weight As String) As Action(Of Form)
        Return Sub(f)
                   Dim box As TextBox = CType(f.Controls.Find("tbWeight", True)(0), TextBox)
                   box.Text = weight
                   CType(f.Controls.Find("cmdContinue", True)(0), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>The row of a list whose text, trimmed, is the given one.</summary>
    Public Function IndexOf(ByVal list As ListBox, ByVal text As String) As Integer
        For i As Integer = 0 To list.Items.Count - 1
            If Trim(list.Items(i).ToString()) = text Then Return i
        Next
        Throw New ArgumentException(text & " is not in " & list.Name)
    End Function

    ''' <summary>Main window Vehicle: product, axle configuration, per axle a brake row and a
    ''' tyre (indexes into frmBrakeAxle's lists), then the weight in tonnes.</summary>
    Public Sub EnterVehicle(ByVal product As String, ByVal configuration As String, ByVal brakeRows() As Integer, ByVal tyreRows() As Integer, ByVal weight As String)
        MainWindow().cmdVehicle.PerformClick()
        Dim choice As frmVehicleType = frmVehicleType.DefInstance
        choice.lstProd.SelectedIndex = IndexOf(choice.lstProd, product)
        choice.lstAxleNo.SelectedIndex = IndexOf(choice.lstAxleNo, configuration)
        choice.cmdContinue.PerformClick()
        For axle As Integer = 0 To brakeRows.Length - 1
            Dim brakes As frmBrakeAxle = frmBrakeAxle.DefInstance
            brakes.lstBrDiam.SelectedIndex = brakeRows(axle)
            brakes.lstRadie.SelectedIndex = tyreRows(axle)
            If axle < brakeRows.Length - 1 Then
                brakes.cmdContinue.PerformClick()
            Else
                Answering(Sub() brakes.cmdContinue.PerformClick(), TypeWeight(weight))
            End If
        Next
    End Sub

    ''' <summary>Main window Trailer: number of axles, per axle a brake row and a tyre (indexes
    ''' into frmBrakeTra's lists), then the weight in tonnes.</summary>
    Public Sub EnterTrailer(ByVal brakeRows() As Integer, ByVal tyreRows() As Integer, ByVal weight As String)
        MainWindow().cmdTrailer.PerformClick()
        Dim axles As frmAxnoTra = frmAxnoTra.DefInstance
        axles.lstAxno.SelectedIndex = IndexOf(axles.lstAxno, CStr(brakeRows.Length))
        axles.cmdContinue.PerformClick()
        For axle As Integer = 0 To brakeRows.Length - 1
            Dim brakes As frmBrakeTra = frmBrakeTra.DefInstance
            brakes.lstLever.SelectedIndex = brakeRows(axle)
            brakes.lstRadie.SelectedIndex = tyreRows(axle)
            If axle < brakeRows.Length - 1 Then
                brakes.cmdContinue.PerformClick()
            Else
                Answering(Sub() brakes.cmdContinue.PerformClick(), TypeWeight(weight))
            End If
        Next
    End Sub

    ''' <summary>Vehicle city 4x2 (front 6.3 t and rear 10 t brakes) and a trailer with two 6.5 t
    ''' axles, weights in tonnes; leaves the trailer's brake power form shown.</summary>
    Public Sub EnterVehicleAndTrailer(ByVal vehicleWeight As String, ByVal trailerWeight As String)
        EnterVehicle("city", "4x2", {0, 2}, {0, 0}, vehicleWeight)
        frmBrakePow.DefInstance.cmdExit.PerformClick()
        EnterTrailer({0, 0}, {0, 0}, trailerWeight)
    End Sub

    ''' <summary>Runs a tool and returns what it writes.</summary>
    Public Function Output(ByVal tool As String, ByVal arguments As String) As String
        Dim run As Process = Process.Start(New ProcessStartInfo(tool, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim text As String = run.StandardOutput.ReadToEnd()
        run.WaitForExit()
        Return text
    End Function

    ''' <summary>Runs xdotool with the given arguments on the tests' display and returns its lines.</summary>
    Private Function XDoTool(ByVal arguments As String) As String()
        Return Output("xdotool", arguments).Split({ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>Starts the program a second time (End would end the tests), clicks Exit once its
    ''' main window shows and returns its exit code; -1 when it ended before or did not end.</summary>
    Public Function SecondProgramExitCode() As Integer
        Dim exitButtons() As String = XDoTool("search --onlyvisible --name ^Exit$")
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(frmBromSta).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Dim clicked As Boolean = False
        Try
            For attempt As Integer = 1 To 30
                Dim button As String = XDoTool("search --onlyvisible --name ^Exit$").Except(exitButtons).FirstOrDefault()
                If button IsNot Nothing Then
                    XDoTool("mousemove --window " & button & " 10 10 click 1")
                    clicked = True
                End If
                If program.WaitForExit(1000) Then Return If(clicked, program.ExitCode, -1)
            Next
            Return -1
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Function

    ''' <summary>An answer for the printer dialog: presses its own OK button.</summary>
    Public Sub PressOK(ByVal dialog As Form)
        dialog.AcceptButton.PerformClick()
    End Sub

    ''' <summary>An answer for the preview: once it has drawn, adds to seen the pages it shows and
    ''' the PDFs printed besides the earlier ones, presses its Print button (the first of its tool
    ''' bar) and closes it.</summary>
    Public Function PrintFromPreview(ByVal earlier() As String, ByVal seen As List(Of Integer)) As Action(Of Form)
        Return Sub(preview)
                   Dim control As PrintPreviewControl = CType(preview, PrintPreviewDialog).PrintPreviewControl
                   Dim pages As Array = Nothing
                   For attempt As Integer = 1 To 40
                       Application.DoEvents()
                       pages = GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(control)
                       If pages IsNot Nothing Then Exit For
                       Threading.Thread.Sleep(50)
                   Next
                   seen.Add(If(pages Is Nothing, 0, pages.Length))
                   seen.Add(PrintedPdfs().Except(earlier).Count())
                   Dim bar As ToolBar = preview.Controls.OfType(Of ToolBar)().First()
                   GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New ToolBarButtonClickEventArgs(bar.Buttons(0))})
                   preview.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>The PDFs in /root/PDF, once CUPS has written every job sent to it.</summary>
    Public Function PrintedPdfs() As String()
        For attempt As Integer = 1 To 60
            If Output("lpstat", "-o") = "" Then Exit For
            Threading.Thread.Sleep(500)
        Next
        If Not Directory.Exists("/root/PDF") Then Return {}
        Return Directory.GetFiles("/root/PDF", "*.pdf")
    End Function

    ''' <summary>The text of a printed PDF, pages ending in form feeds.</summary>
    Public Function PrintedText(ByVal pdf As String) As String
        Return Output("pdftotext", "-layout """ & pdf & """ -")
    End Function

End Module
