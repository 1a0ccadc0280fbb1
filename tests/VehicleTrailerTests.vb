Public Class VehicleTrailerTests

    Private Shared Sub Lg(ByVal s As String)
        IO.File.AppendAllText("/tmp/hveh-probe/log.txt", s & vbLf)
    End Sub

    <Fact>
    Public Sub Probe()
        EnterVehicle("heavy", "4x2", {1, 3}, {1, 0}, "18.5")
        Dim log As New List(Of String)
        Dim shown = Answering(Sub() frmBrakePow.DefInstance.cmdChange.PerformClick(),
            Sub(f)
                Lg("A " & f.Name & " " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.Name & ":" & x.Visible & ":" & x.Enabled & ":" & x.Modal)))
                Dim c As frmChangVehicle = CType(f, frmChangVehicle)
                c.lstAxle.SelectedIndex = 0
                c.cmdAxle.PerformClick()
                Lg("A2 " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.Name & ":" & x.Visible & ":" & x.Enabled & ":" & x.Modal)))
            End Sub,
            Sub(f)
                Lg("B " & f.Name & " " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.Name & ":" & x.Visible & ":" & x.Enabled & ":" & x.Modal)))
                f.Hide()
            End Sub)
        Lg("end " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.Name & ":" & x.Visible & ":" & x.Enabled & ":" & x.Modal)))
        Console.WriteLine(String.Join(vbLf, shown))
        Console.WriteLine(String.Join(vbLf, log))
    End Sub

End Class
