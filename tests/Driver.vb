<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's own windows as a user does: the default instance of the main window, values
' typed into its fields and buttons clicked, with modal windows handled from a timer.
Friend Module Driver

    ' The stand-in recommended-units service (stubs/) on a free local port, with the program's
    ' setting pointed at it, so that no air-conditioner result asks the maker's server.
    ReadOnly ServiceAddress As String = StartService()

    Private Function StartService() As String
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        RecommendedUnits.RecommendedUnitsService.Start(address & "/")
        BTUH_Calculator.My.Settings("RecommendedUnitsAddress") = address
        Return address
    End Function

    ' A new default instance of the main window, shown as the program shows it.
    Function NewMainWindow() As Form1
        Assert.NotNull(ServiceAddress)
        BTUH_Calculator.My.Forms.Form1 = Nothing
        Dim main = BTUH_Calculator.My.Forms.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ' Types height x width x depth, the desired and ambient temperature into the visible pair of
    ' fields, and the heat load, clicks Calculate and returns the result line.
    Function Calculate(ByVal main As Form1, ByVal size As String, ByVal desired As String, ByVal ambient As String, ByVal heatLoad As String) As String
        Dim dims = size.Split("x"c)
        main.txtHeight.Text = dims(0) : main.txtWidth.Text = dims(1) : main.txtDepth.Text = dims(2)
        If main.txtMaxIntTemp.Visible Then
            main.txtMaxIntTemp.Text = desired : main.txtMaxExtTemp.Text = ambient
        Else
            main.txtMinIntTemp.Text = desired : main.txtMinExtTemp.Text = ambient
        End If
        main.txtHeatLoad.Text = heatLoad
        main.btnCalculate.PerformClick()
        Return main.lblResult.Text
    End Function

    ' Runs action, which opens a modal window, and hands that window to handle once it is up.
    Sub WhileModal(ByVal action As Action, ByVal handle As Action(Of Form))
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Using timer As New Timer() With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not before.Contains(f))
                                       If modal IsNot Nothing Then timer.Stop() : handle(modal)
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ' The text of the message box that action shows, closing it. Mono draws that text itself and
    ' keeps it in the box's msgbox_text field.
    Function MessageOf(ByVal action As Action) As String
        Dim text As String = Nothing
        WhileModal(action, Sub(box)
                               text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                               box.Close()
                           End Sub)
        Return text
    End Function

End Module
