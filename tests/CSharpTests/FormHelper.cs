using System;
using System.Diagnostics;
using System.Threading;
using System.Windows.Forms;
using GeniusHirai.ColorfulControls;

// Finds the designer's controls by name, as the forms keep them internal.
static class FormHelper
{
    public static T Find<T>(Form form, string name) where T : Control
    {
        return (T)form.Controls.Find(name, true)[0];
    }

    public static void Click(Form form, string buttonName)
    {
        Find<OvalButton>(form, buttonName).PerformClick();
    }

    // Runs the message loop, as Application.Run would, until the condition holds or time runs out.
    public static void PumpUntil(Func<bool> done, int milliseconds)
    {
        var watch = Stopwatch.StartNew();
        while (!done() && watch.ElapsedMilliseconds < milliseconds)
        {
            Application.DoEvents();
            Thread.Sleep(10);
        }
    }
}
