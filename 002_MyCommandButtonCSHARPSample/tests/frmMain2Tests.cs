/*
 * Runs the sample program through its real entry point and, once its window is up, checks three
 * things: which panel and menu button show after each menu click, how one button draws on the
 * AppearanceV2 page, and that quitting closes the window. RunProgram hosts the program's message
 * loop on its own STA thread and passes the first open form to each test's check. AssertShown is
 * the shared check that only the expected panel is visible and only its menu button is toggled on.
 */
using System;
using System.Runtime.ExceptionServices;
using System.Threading;
using System.Windows.Forms;
using MyCommandButton_CSHARP_Sample;
using Namtuk;
using Xunit;

public class frmMain2Tests
{
    // Starts the program through its own entry point and runs check on its window once the
    // window is up; the window is closed afterwards if check left it open.
    static void RunProgram(Action<frmMain2> check)
    {
        // Written on the program thread and rethrown on the test thread after Join, so a failed
        // assertion inside check still fails the test with its own stack trace.
        ExceptionDispatchInfo failure = null;
        var thread = new Thread(() =>
        {
            EventHandler idle = null;
            // Idle fires each time the message loop empties its queue, so the handler unhooks
            // itself first and runs check once; it assumes the first open form is frmMain2.
            idle = (sender, e) =>
            {
                Application.Idle -= idle;
                var form = (frmMain2)Application.OpenForms[0];
                try { check(form); }
                catch (Exception ex) { failure = ExceptionDispatchInfo.Capture(ex); }
                // Closing the window lets the program's loop end so the thread can finish within
                // the Join timeout; a check that already disposed the form, such as
                // QuitEndsTheProgram, skips this.
                if (!form.IsDisposed)
                    form.Close();
            };
            Application.Idle += idle;
            // An exception thrown inside Main arrives here wrapped in TargetInvocationException.
            try { typeof(frmMain2).Assembly.EntryPoint.Invoke(null, null); }
            catch (Exception ex) { failure = ExceptionDispatchInfo.Capture(ex); }
        });
        // Must come before Start, since the apartment cannot be changed once the thread runs, and
        // WinForms needs STA.
        thread.SetApartmentState(ApartmentState.STA);
        thread.Start();
        // A window that never closes fails the test after 60 seconds instead of hanging it.
        Assert.True(thread.Join(TimeSpan.FromSeconds(60)), "the program did not end");
        failure?.Throw();
    }

    static void AssertShown(frmMain2 form, Panel panel, MyCommandButtonNET menu)
    {
        var panels = new[] { form.pnlMain, form.pnlAppearanceV1, form.pnlAppearanceV2, form.pnlMode, form.pnlImage, form.pnlText, form.pnlToolTip, form.pnlOther };
        var menus = new[] { form.cmdMenu_Main, form.cmdMenu_AppearanceV1, form.cmdMenu_AppearanceV2, form.cmdMenu_Type, form.cmdMenu_Images, form.cmdMenu_Text, form.cmdMenu_ToolTip, form.cmdMenu_More };
        // Each panel must be visible exactly when it is the expected one, so a second visible
        // panel fails too.
        foreach (var each in panels)
            Assert.True(each.Visible == (each == panel), each.Name + " visible: " + each.Visible);
        foreach (var each in menus)
            Assert.True(each.ToggleValue == (each == menu), each.Name + " toggled: " + each.ToggleValue);
    }

    [Fact]
    public void OpensOnTheMainPanel()
    {
        RunProgram(form => AssertShown(form, form.pnlMain, form.cmdMenu_Main));
    }

    [Fact]
    public void EachMenuButtonShowsItsOwnPanel()
    {
        RunProgram(form =>
        {
            var pairs = new Tuple<MyCommandButtonNET, Panel>[]
            {
                Tuple.Create(form.cmdMenu_AppearanceV1, form.pnlAppearanceV1),
                Tuple.Create(form.cmdMenu_AppearanceV2, form.pnlAppearanceV2),
                Tuple.Create(form.cmdMenu_Type, form.pnlMode),
                Tuple.Create(form.cmdMenu_Images, form.pnlImage),
                Tuple.Create(form.cmdMenu_Text, form.pnlText),
                Tuple.Create(form.cmdMenu_ToolTip, form.pnlToolTip),
                Tuple.Create(form.cmdMenu_More, form.pnlOther),
                Tuple.Create(form.cmdMenu_Main, form.pnlMain),
            };
            // In this order every panel is shown once and hidden by the next click, ending back on
            // Main.
            foreach (var pair in pairs)
            {
                pair.Item1.PerformClick();
                AssertShown(form, pair.Item2, pair.Item1);
            }
        });
    }

    [Fact]
    public void APushButtonLeftToggledOnIsNotDrawnPressed()
    {
        RunProgram(form =>
        {
            form.cmdMenu_AppearanceV2.PerformClick();
            var button = form.MyCommandButtonNET23;
            using (var picture = new System.Drawing.Bitmap(button.Width, button.Height))
            {
                button.DrawToBitmap(picture, new System.Drawing.Rectangle(0, 0, button.Width, button.Height));
                // Pixel (3,3) lies inside the one-pixel border, so it samples the fill. The stub's
                // OnPaint uses BackColorDown for a set ToggleValue only when AppearanceMode is 1,
                // 3 or 4.
                Assert.Equal(button.BackColor.ToArgb(), picture.GetPixel(3, 3).ToArgb());
            }
        });
    }

    [Fact]
    public void QuitEndsTheProgram()
    {
        RunProgram(form =>
        {
            form.cmdQuit.PerformClick();
            // PerformClick runs the Click handlers before returning, so the quit handler must
            // already have disposed the form here.
            Assert.True(form.IsDisposed);
        });
    }
}
