/*
 * Drives AddRangeDemo.Form1 through FormHelper's Find and Click by control name. NumericUpDown1
 * sets the number of rounds, Button1 or Button2 fills ListBox1, and picking an entry in the list
 * changes the form's border style.
 */
using System.Linq;
using System.Windows.Forms;
using GeniusHirai.ColorfulControls;
using Xunit;
using static FormHelper;

public class AddRangeDemoTests
{
    static readonly string[] BorderStyles = { "None", "FixedSingle", "Fixed3D", "FixedDialog", "Sizable", "FixedToolWindow", "SizableToolWindow" };

    // Add and AddRange each fill the list with the seven names once a round.
    [Theory]
    [InlineData("Button1")]
    [InlineData("Button2")]
    public void ButtonAddsTheBorderStyleNamesForEachRound(string button)
    {
        using (var form = new AddRangeDemo.Form1())
        {
            form.Show();
            Assert.NotNull(form.BackgroundImage);
            Find<NumericUpDown>(form, "NumericUpDown1").Value = 3;
            // -1 is a sentinel that the click must overwrite, so the later non-negative check
            // proves the label was updated.
            Find<NumericLabel>(form, "NumericLabel1").Value = -1;
            Click(form, button);
            // A second click with three rounds must still leave three copies, not six, so each
            // click replaces the list.
            Click(form, button);
            Assert.Equal(BorderStyles.Concat(BorderStyles).Concat(BorderStyles), Find<ListBox>(form, "ListBox1").Items.Cast<string>());
            Assert.True(Find<NumericLabel>(form, "NumericLabel1").Value >= 0);
        }
    }

    [Fact]
    public void SelectingANameSetsTheFormsBorderStyle()
    {
        using (var form = new AddRangeDemo.Form1())
        {
            form.Show();
            Find<NumericUpDown>(form, "NumericUpDown1").Value = 1;
            Click(form, "Button2");
            Find<ListBox>(form, "ListBox1").SelectedItem = "FixedToolWindow";
            Assert.Equal(FormBorderStyle.FixedToolWindow, form.FormBorderStyle);
        }
    }
}
