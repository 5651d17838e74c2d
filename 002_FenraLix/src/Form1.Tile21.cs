/*
 * Handles a click on the twenty-first tile of a reveal game, giving the reward that ok21 picks and
 * then spending one of the remaining turns counted in g. The reward either adds free turns to g,
 * raises the multiplier M, or adds points to P scaled by M, so M must be set before any later
 * point reward. Labels 3, 5 and 6 mirror g, M and P, and Label28 shows what the tile gave. Once g
 * reaches zero every tile button is disabled, and focus always moves to Button22.
 */
namespace FenraLix
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Windows.Forms;

    public partial class Form1 : Form
    {
        /// <summary>
        /// Nothing happens unless g is above zero when the click arrives. If g is zero, no reward
        /// is given and no turn is spent, but the tile buttons are still disabled again and focus
        /// still moves.
        /// </summary>
        private void Button21_Click(object sender, EventArgs e)
        {
            // Each branch tests one ok21 value from 1 to 21, so at most one branch runs per click.
            // Any other ok21 value gives no reward but still costs a turn below. The & operator
            // evaluates both sides, which has no side effects here.
            if (this.ok21 == 1 & (this.g > 0))
            {
                // Hiding the button means this tile can be claimed only once.
                this.Label28.Text = "Free\r\nGames\r\n+3";
                this.Button21.Visible = false;
                // The free turns are added before the turn for this click is taken off, so the net
                // gain is one less than shown. For example, with g = 5 and ok21 = 1, g becomes 8
                // here and 7 after the decrement below. The checked addition throws
                // OverflowException instead of wrapping.
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok21 == 2 & (this.g > 0))
            {
                this.Label28.Text = "Free\r\nGames\r\n+3";
                this.Button21.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok21 == 3 & (this.g > 0))
            {
                this.Label28.Text = "Free\r\nGames\r\n+4";
                this.Button21.Visible = false;
                this.g = checked(this.g + 4);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok21 == 4 & (this.g > 0))
            {
                this.Label28.Text = "Free\r\nGames\r\n+2";
                this.Button21.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok21 == 5 & (this.g > 0))
            {
                this.Label28.Text = "Free\r\nGames\r\n+2";
                this.Button21.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok21 == 6 & (this.g > 0))
            {
                this.Label28.Text = "Free\r\nGames\r\n+2";
                this.Button21.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok21 == 7 & (this.g > 0))
            {
                this.Label28.Text = "Free\r\nGames\r\n+2";
                this.Button21.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            // Values 8 to 11 raise the multiplier by the amount shown in Label28, so later point
            // rewards grow. For example, M = 1 becomes 3 with ok21 = 10.
            if (this.ok21 == 8 & (this.g > 0))
            {
                this.Label28.Text = "Multi\r\nplikator\r\nx1";
                this.Button21.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok21 == 9 & (this.g > 0))
            {
                this.Label28.Text = "Multi\r\nplikator\r\nx1";
                this.Button21.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok21 == 10 & (this.g > 0))
            {
                this.Label28.Text = "Multi\r\nplikator\r\nx2";
                this.Button21.Visible = false;
                this.M = checked(this.M + 2);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok21 == 11 & (this.g > 0))
            {
                this.Label28.Text = "Multi\r\nplikator\r\nx3";
                this.Button21.Visible = false;
                this.M = checked(this.M + 3);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok21 == 12 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+10";
                this.Button21.Visible = false;
                // Point rewards are multiplied by the current M. For example, with P = 40 and M =
                // 3, ok21 = 16 makes P equal to 40 + 20 × 3 = 100. If M is zero, the label still
                // shows the base amount but P does not change.
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 13 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+10";
                this.Button21.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 14 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+10";
                this.Button21.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 15 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+10";
                this.Button21.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 16 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+20";
                this.Button21.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 17 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+20";
                this.Button21.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 18 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+20";
                this.Button21.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 19 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+50";
                this.Button21.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 20 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+50";
                this.Button21.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok21 == 21 & (this.g > 0))
            {
                this.Label28.Text = "Punkte\r\n+100";
                this.Button21.Visible = false;
                this.P = checked(this.P + 100 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            // This spends the turn used by this click. It runs after any free-turn reward, so g is
            // still above zero at this point whenever the guard in the reward branches passed.
            if (this.g > 0)
            {
                this.g = checked(this.g - 1);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            // A game with no turns left locks all twenty-one tiles at once. This includes tiles
            // that were never revealed, whose buttons stay visible but disabled.
            if (this.g == 0)
            {
                this.Button1.Enabled = false;
                this.Button2.Enabled = false;
                this.Button3.Enabled = false;
                this.Button4.Enabled = false;
                this.Button5.Enabled = false;
                this.Button6.Enabled = false;
                this.Button7.Enabled = false;
                this.Button8.Enabled = false;
                this.Button9.Enabled = false;
                this.Button10.Enabled = false;
                this.Button11.Enabled = false;
                this.Button12.Enabled = false;
                this.Button13.Enabled = false;
                this.Button14.Enabled = false;
                this.Button15.Enabled = false;
                this.Button16.Enabled = false;
                this.Button17.Enabled = false;
                this.Button18.Enabled = false;
                this.Button19.Enabled = false;
                this.Button20.Enabled = false;
                this.Button21.Enabled = false;
            }
            // Focus moves to Button22 so that keyboard input does not stay on this tile, which may
            // now be hidden or disabled.
            this.Button22.Select();
        }
    }
}
