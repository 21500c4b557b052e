using System;
using System.Linq;
using System.Windows.Forms;
using GeniusHirai.ColorfulControls;
using Xunit;
using static FormHelper;

public class EasyInvokeTests
{
    static readonly string[] Steps = { "---START---", "1", "2", "3", "4", "5", "---FINISH---" };

#pragma warning disable 618 // the form lists AppDomain.GetCurrentThreadId
    static string[] Expected => Steps.Select(s => AppDomain.GetCurrentThreadId() + " : " + s).ToArray();
#pragma warning restore 618

    // The steps run on the UI thread, under the busy cursor, and are listed before Click returns.
    [Fact]
    public void StartListsTheStepsOnTheUIThread()
    {
        using (var form = new EasyInvoke.Form1())
        {
            form.Show();
            Click(form, "Button1");
            Assert.Equal(Expected, Find<ListBox>(form, "ListBox1").Items.Cast<string>());
            Assert.Equal(Cursors.Default, form.Cursor);
        }
    }

    // With the check box checked, Click returns at once and a pool thread fills the list through
    // Invoke.
    [Fact]
    public void StartAsynchronouslyFillsTheListFromAPoolThread()
    {
        using (var form = new EasyInvoke.Form1())
        {
            form.Show();
            Find<BigCheckBox>(form, "CheckBox1").Checked = true;
            var list = Find<ListBox>(form, "ListBox1");
            Click(form, "Button1");
            Assert.Equal(Expected.Take(1), list.Items.Cast<string>());
            PumpUntil(() => list.Items.Count == Steps.Length, 15000);
            Assert.Equal(Expected, list.Items.Cast<string>());
        }
    }
}
