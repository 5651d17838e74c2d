/*
 * Tests the tile game window by clicking tile buttons and comparing label texts and button states.
 * Each test opens the form through Open, which pins the randomly drawn codes of the clicked tiles
 * so the expected prizes and counts repeat.
 */
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using FenraLix;
using Xunit;

public class GameTests
{
    // The codes 1-21 are drawn at random in the constructor: fix the drawn code of the tiles used.
    static Form1 Open(params (string tile, int code)[] codes)
    {
        var f = new Form1();
        foreach (var (tile, code) in codes)
            typeof(Form1).GetField(tile, BindingFlags.NonPublic | BindingFlags.Instance).SetValue(f, code);
        f.Show();
        return f;
    }

    [Fact]
    public void OpenedTileGivesItsPrizeForOneGame()
    {
        using (var f = Open(("ok5", 3)))
        {
            f.Button5.PerformClick();
            Assert.Equal("Free\r\nGames\r\n+4", f.Label12.Text);
            Assert.False(f.Button5.Visible);
            Assert.Equal("6", f.Label3.Text);
        }
    }

    [Fact]
    public void CountersFollowEachClickAndPointsAreMultiplied()
    {
        using (var f = Open(("ok2", 11), ("ok5", 21)))
        {
            f.Button2.PerformClick();
            Assert.Equal(new[] { "2", "4", "0" }, new[] { f.Label3.Text, f.Label5.Text, f.Label6.Text });
            f.Button5.PerformClick();
            Assert.Equal(new[] { "1", "4", "400" }, new[] { f.Label3.Text, f.Label5.Text, f.Label6.Text });
        }
    }

    [Fact]
    public void RoundEndsAtZeroGamesWithEveryTileDisabled()
    {
        using (var f = Open(("ok3", 12), ("ok4", 16), ("ok21", 19)))
        {
            // Tiles are buttons one level below Panel2's child controls. Asserting that there are
            // 21 of them makes the final check cover the whole board.
            var tiles = f.Panel2.Controls.Cast<Control>().SelectMany(p => p.Controls.OfType<Button>()).ToList();
            f.Button3.PerformClick();
            f.Button4.PerformClick();
            // Two clicks leave the board enabled; only the third click, which reaches zero games,
            // disables every tile.
            Assert.True(f.Button21.Enabled);
            f.Button21.PerformClick();
            Assert.Equal("0", f.Label3.Text);
            Assert.Equal("80", f.Label6.Text);
            Assert.Equal(21, tiles.Count);
            Assert.All(tiles, b => Assert.False(b.Enabled));
        }
    }
}
