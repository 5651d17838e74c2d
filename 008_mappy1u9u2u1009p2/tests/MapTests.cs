using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace mappy1u9u2u1009p2.Tests
{
    public class MapTests
    {
        [Fact]
        public void OpenMapShowsMonstersPlayerPanelAndHiddenPanels()
        {
            using (var f = new map1())
            {
                f.Show();
                Assert.Equal(FormBorderStyle.None, f.FormBorderStyle);
                // the monsters on the map, with their life and attack
                Assert.Equal(23, f.Panel1.Controls.OfType<Button>().Count(b => b.Visible));
                Assert.Same(f.Panel1, f.Button2.Parent);
                Assert.Equal("3/3 Ang:16", f.Label1.Text);
                Assert.True(f.Button2.Visible && f.Label1.Visible);
                // the player's panel
                Assert.True(f.Panel2.Visible);
                Assert.Same(f.Panel3, f.Label2.Parent);
                Assert.Equal("Leben 240/240", f.Label2.Text);
                // panels hidden until opened, and the game over text
                Assert.All(new Control[] { f.Panel9, f.Panel11, f.Panel12, f.Panel14, f.Label35 }, c => Assert.False(c.Visible));
                f.Close();
            }
        }
    }
}
