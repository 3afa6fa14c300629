Public Class frmMain2Tests

    ' Starts the program through its own entry point and runs check on its window once the
    ' window is up; the window is closed afterwards if check left it open.
    Private Shared Sub RunProgram(check As Action(Of frmMain2))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim program As New Threading.Thread(
            Sub()
                Dim idle As EventHandler = Nothing
                idle = Sub(sender, e)
                           RemoveHandler Application.Idle, idle
                           Dim form = CType(Application.OpenForms(0), frmMain2)
                           Try
                               check(form)
                           Catch ex As Exception
                               failure = ExceptionDispatchInfo.Capture(ex)
                           End Try
                           If Not form.IsDisposed Then form.Close()
                       End Sub
                AddHandler Application.Idle, idle
                Try
                    GetType(frmMain2).Assembly.EntryPoint.Invoke(Nothing, Nothing)
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                End Try
            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        Assert.True(program.Join(TimeSpan.FromSeconds(60)), "the program did not end")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    <Fact>
    Public Sub OpensWithEveryPanelAndMenuButtonInPlace()
        RunProgram(
            Sub(form)
                For Each panel In {form.pnlMain, form.pnlAppearanceV1, form.pnlAppearanceV2, form.pnlMode, form.pnlImage, form.pnlText, form.pnlToolTip, form.pnlOther}
                    Assert.Same(form, panel.Parent)
                Next
                For Each menu In {form.cmdMenu_Main, form.cmdMenu_AppearanceV1, form.cmdMenu_AppearanceV2, form.cmdMenu_Type, form.cmdMenu_Images, form.cmdMenu_Text, form.cmdMenu_ToolTip, form.cmdMenu_More, form.cmdMenu_Order, form.cmdQuit}
                    Assert.Same(form.Panel1, menu.Parent)
                Next
            End Sub)
    End Sub

End Class
