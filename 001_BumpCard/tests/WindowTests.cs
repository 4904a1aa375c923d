/*
 * Constructs and shows Form1, then checks its title, that each of nine legend picture boxes holds
 * a 35-pixel-wide image, and that an icon is set; using disposes it.
 */
using System.Windows.Forms;
using Xunit;

public class WindowTests
{
    [Fact]
    public void OpensWithItsTitleAndLegend()
    {
        using (var card = new Bump_Card.Form1())
        {
            card.Show();
            Assert.Equal("Bump Card v1.04", card.Text);
            foreach (PictureBox legend in new[] { card.PictureBox1, card.PictureBox4, card.PictureBox5, card.PictureBox6,
                card.PictureBox26, card.PictureBox27, card.PictureBox28, card.PictureBox29, card.PictureBox30 })
            {
                Assert.Equal(35, legend.Image.Width);
            }
            Assert.NotNull(card.Icon);
        }
    }
}
