/*
 * Drives BeginUpdateDemo.Form1 by control name. FillList sets the BeginUpdate check box and the
 * round count, clicks Button1 and hands back the shown form, which each test disposes through
 * using.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using GeniusHirai.ColorfulControls;
using Xunit;
using static FormHelper;

public class BeginUpdateDemoTests
{
    static BeginUpdateDemo.Form1 FillList(bool beginUpdate, int rounds)
    {
        var form = new BeginUpdateDemo.Form1();
        form.Show();
        Find<BigCheckBox>(form, "CheckBox1").Checked = beginUpdate;
        Find<NumericUpDown>(form, "NumericUpDown1").Value = rounds;
        // -1 is a sentinel that the click must overwrite, and it is checked later as non-negative.
        Find<NumericLabel>(form, "NumericLabel1").Value = -1;
        Click(form, "Button1");
        return form;
    }

    // Each round adds the 141 named colours of Color, with or without BeginUpdate.
    [Theory]
    [InlineData(false)]
    [InlineData(true)]
    public void AddFillsTheListWithTheColorNamesForEachRound(bool beginUpdate)
    {
        using (var form = FillList(beginUpdate, 2))
        {
            Assert.NotNull(form.BackgroundImage);
            var items = Find<ListBox>(form, "ListBox1").Items.Cast<string>().ToArray();
            Assert.Equal(2 * 141, items.Length);
            // Both rounds must list the same names in the same order.
            Assert.Equal(items.Take(141), items.Skip(141));
            Assert.All(items, name => Assert.True(Color.FromName(name).IsKnownColor, name));
            Assert.Contains("AliceBlue", items);
            Assert.True(Find<NumericLabel>(form, "NumericLabel1").Value >= 0);
        }
    }

    // Each item is drawn with a swatch of its colour before its name.
    [Fact]
    public void ItemsAreDrawnWithTheirColourSwatch()
    {
        using (var form = FillList(true, 1))
        {
            var list = Find<ListBox>(form, "ListBox1");
            // Scrolling Red to the top keeps its item inside the rendered area.
            list.TopIndex = list.Items.IndexOf("Red");
            var picture = new Bitmap(list.Width, list.Height);
            list.DrawToBitmap(picture, new Rectangle(Point.Empty, list.Size));
            var item = list.GetItemRectangle(list.TopIndex);
            // Samples the centre of a square at the item's left edge whose side is the item
            // height. With an item 16 high, that is X+8, Y+8, and the pixel there must be pure
            // red.
            Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(item.X + item.Height / 2, item.Y + item.Height / 2).ToArgb());
        }
    }

    [Fact]
    public void SelectingAnItemPaintsTheLabelInThatColour()
    {
        using (var form = FillList(false, 1))
        {
            Find<ListBox>(form, "ListBox1").SelectedItem = "Orchid";
            // The selection takes effect at once, with no button click needed.
            Assert.Equal(Color.Orchid, Find<RichLabel>(form, "Label1").BackColor);
        }
    }
}
