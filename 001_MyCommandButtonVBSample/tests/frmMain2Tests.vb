''' <summary>
''' Drives the real program on its own STA thread and inspects its main window through frmMain2's
''' control fields. Every test goes through RunProgram, passing a check that runs once on the UI
''' thread after the message loop first goes idle. Any exception from that check or from the program
''' is carried back to the test thread and rethrown there. AssertShown enforces that, of the listed
''' panels and menu buttons, only the chosen panel is visible and only the chosen button is toggled.
''' </summary>
Public Class frmMain2Tests

    ' Starts the program through its own entry point and runs check on its window once the
    ' window is up; the window is closed afterwards if check left it open.
    Private Shared Sub RunProgram(check As Action(Of frmMain2))
        ' Written on the program thread and read only after Join, so the thread ending orders the
        ' write before the read.
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim program As New Threading.Thread(
            Sub()
                Dim idle As EventHandler = Nothing
                ' The handler removes itself first so the check runs only once, although Idle
                ' fires again whenever the message queue empties.
                idle = Sub(sender, e)
                           RemoveHandler Application.Idle, idle
                           Dim form = CType(Application.OpenForms(0), frmMain2)
                           Try
                               check(form)
                           Catch ex As Exception
                               failure = ExceptionDispatchInfo.Capture(ex)
                           End Try
                           ' Closing the window ends the message loop the entry point runs,
                           ' letting Invoke return and the thread finish; QuitEndsTheProgram has
                           ' already disposed it.
                           If Not form.IsDisposed Then form.Close()
                       End Sub
                AddHandler Application.Idle, idle
                Try
                    ' An exception thrown inside the program arrives wrapped by the reflection
                    ' call.
                    GetType(frmMain2).Assembly.EntryPoint.Invoke(Nothing, Nothing)
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment on its UI thread.
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        ' Join gives up after 60 seconds, so a window that never closes fails the test instead of
        ' hanging it.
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

    Private Shared Sub AssertShown(form As frmMain2, panel As Panel, menu As Namtuk.MyCommandButtonNET)
        For Each other In {form.pnlMain, form.pnlAppearanceV1, form.pnlAppearanceV2, form.pnlMode, form.pnlImage, form.pnlText, form.pnlToolTip, form.pnlOther}
            ' With panel = pnlText, pnlText must be visible and the other seven hidden.
            Assert.True(other.Visible = (other Is panel), other.Name & " visible: " & other.Visible)
        Next
        For Each other In {form.cmdMenu_Main, form.cmdMenu_AppearanceV1, form.cmdMenu_AppearanceV2, form.cmdMenu_Type, form.cmdMenu_Images, form.cmdMenu_Text, form.cmdMenu_ToolTip, form.cmdMenu_More}
            ' cmdMenu_Order and cmdQuit are not in this list, so their toggle state is not
            ' checked.
            Assert.True(other.ToggleValue = (other Is menu), other.Name & " toggled: " & other.ToggleValue)
        Next
    End Sub

    <Fact>
    Public Sub OpensOnTheMainPanel()
        RunProgram(Sub(form) AssertShown(form, form.pnlMain, form.cmdMenu_Main))
    End Sub

    <Fact>
    Public Sub EachMenuButtonShowsItsOwnPanel()
        RunProgram(
            Sub(form)
                Dim pairs = {
                    Tuple.Create(form.cmdMenu_AppearanceV1, form.pnlAppearanceV1),
                    Tuple.Create(form.cmdMenu_AppearanceV2, form.pnlAppearanceV2),
                    Tuple.Create(form.cmdMenu_Type, form.pnlMode),
                    Tuple.Create(form.cmdMenu_Images, form.pnlImage),
                    Tuple.Create(form.cmdMenu_Text, form.pnlText),
                    Tuple.Create(form.cmdMenu_ToolTip, form.pnlToolTip),
                    Tuple.Create(form.cmdMenu_More, form.pnlOther),
                    Tuple.Create(form.cmdMenu_Main, form.pnlMain)}
                ' Each click also checks that the previous panel was hidden and its button
                ' untoggled, ending back on the main panel.
                For Each pair In pairs
                    pair.Item1.PerformClick()
                    AssertShown(form, pair.Item2, pair.Item1)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        RunProgram(
            Sub(form)
                form.cmdQuit.PerformClick()
                ' PerformClick runs the click handler before returning, so the form must already
                ' be disposed here.
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

End Class
