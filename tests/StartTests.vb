' The program's start and its windows' resources.
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheDefaultMainWindowWithItsResources()
        Dim app = BTUH_Calculator.My.Application
        Dim shown As Form1 = Nothing, isDefault, hasImages As Boolean
        Dim closeOnceShown As EventHandler = Sub(sender, e)
                                                 ' Later idle passes, including those after Close,
                                                 ' find the window already recorded and do nothing.
                                                 If shown IsNot Nothing Then Return
                                                 shown = app.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Visible)
                                                 ' Idle can come before the startup window is
                                                 ' visible; the next pass tries again.
                                                 If shown Is Nothing Then Return
                                                 isDefault = shown Is BTUH_Calculator.My.Forms.Form1
                                                 hasImages = shown.imgLogo.Image IsNot Nothing And shown.PictureBox3.Image IsNot Nothing
                                                 shown.Close()
                                             End Sub
        ' The handler runs on every idle pass of the message loop that Run starts, and closing the
        ' shown window ends Run, so the flags are checked only after Run returns.
        AddHandler Application.Idle, closeOnceShown
        Try
            app.Run(New String() {})
        Finally
            ' Application.Idle is shared, so the handler is taken off before other tests run their
            ' own windows.
            RemoveHandler Application.Idle, closeOnceShown
        End Try
        Assert.True(isDefault)
        Assert.True(hasImages)
    End Sub

    <Fact>
    Public Sub HeatLoadButtonOpensTheDialogWithItsResources()
        Dim main = NewMainWindow()
        ' Without numeric height, width and depth the button shows a message box instead of the
        ' dialog.
        main.txtHeight.Text = "36" : main.txtWidth.Text = "24" : main.txtDepth.Text = "12"
        Dim dialog As Form = Nothing, instructions As String = Nothing
        WhileModal(Sub() main.btnOpenCalculator.PerformClick(),
                   Sub(f)
                       dialog = f
                       instructions = CType(f, Form2).Label5.Text
                       f.Close()
                   End Sub)
        Assert.IsType(Of Form2)(dialog)
        Assert.NotNull(dialog.Icon)
        Assert.Contains("temperature", instructions)
    End Sub

End Class
