/*
 * Handles clicks on four tile buttons, Button1 to Button4, in a game where each tile is hidden
 * once its prize is taken. Each handler reads its own code field, ok1 to ok4. While g is above
 * zero, it pays the matching prize into one of three shared counters: g itself, M, or P, where
 * point prizes are multiplied by the current M. After the prize it spends one from g and refreshes
 * Label3, and when g reaches zero it disables all 21 buttons, Button1 to Button21. Because M only
 * scales point prizes taken later, the order in which tiles are opened changes the final P.
 */
namespace FenraLix
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Windows.Forms;

    public partial class Form1 : Form
    {
        private void Form1_Load(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Turns the code in ok1 into a prize shown on Label8, then charges the click against g.
        /// The other three handlers here follow the same steps with their own code field, label and
        /// button.
        /// </summary>
        private void Button1_Click(object sender, EventArgs e)
        {
            // The & evaluates both bool operands, which here gives the same result as &&. No
            // branch changes ok1, so at most one of the 21 prize branches runs per click. A code
            // outside 1 to 21 pays nothing, but the click is still charged below.
            if (this.ok1 == 1 & (this.g > 0))
            {
                // Codes 1 and 2 both pay +3 to g, code 3 pays +4, and codes 4 to 7 pay +2. The
                // Label8 text is the only on-screen trace of which prize this tile held.
                this.Label8.Text = "Free\r\nGames\r\n+3";
                // Hiding the tile keeps it from being clicked twice. A tile whose code matched no
                // branch stays visible, and each further click on it still costs one from g.
                this.Button1.Visible = false;
                // Under checked, an integer overflow throws OverflowException instead of wrapping.
                // The prize is added before the charge below, so clicking with g at 1 on code 3
                // leaves 1 + 4 - 1 = 4.
                this.g = checked(this.g + 3);
                // Label3 shows g and is rewritten after every change to it, both here and after
                // the charge at the bottom.
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 2 & (this.g > 0))
            {
                this.Label8.Text = "Free\r\nGames\r\n+3";
                this.Button1.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 3 & (this.g > 0))
            {
                // Code 3 is the only free-games code worth 4; every other free-games code pays 3
                // or 2.
                this.Label8.Text = "Free\r\nGames\r\n+4";
                this.Button1.Visible = false;
                this.g = checked(this.g + 4);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 4 & (this.g > 0))
            {
                this.Label8.Text = "Free\r\nGames\r\n+2";
                this.Button1.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 5 & (this.g > 0))
            {
                this.Label8.Text = "Free\r\nGames\r\n+2";
                this.Button1.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 6 & (this.g > 0))
            {
                this.Label8.Text = "Free\r\nGames\r\n+2";
                this.Button1.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 7 & (this.g > 0))
            {
                this.Label8.Text = "Free\r\nGames\r\n+2";
                this.Button1.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok1 == 8 & (this.g > 0))
            {
                // Codes 8 and 9 raise M by 1, code 10 by 2 and code 11 by 3. The x-value on the
                // label is the increase, not the new value of M.
                this.Label8.Text = "Multi\r\nplikator\r\nx1";
                this.Button1.Visible = false;
                // A higher M scales only point prizes taken after this click. What is already in P
                // is not recomputed.
                this.M = checked(this.M + 1);
                // Label5 mirrors M. A multiplier prize leaves g and Label3 unchanged until the
                // charge below.
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok1 == 9 & (this.g > 0))
            {
                this.Label8.Text = "Multi\r\nplikator\r\nx1";
                this.Button1.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok1 == 10 & (this.g > 0))
            {
                this.Label8.Text = "Multi\r\nplikator\r\nx2";
                this.Button1.Visible = false;
                this.M = checked(this.M + 2);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok1 == 11 & (this.g > 0))
            {
                this.Label8.Text = "Multi\r\nplikator\r\nx3";
                this.Button1.Visible = false;
                this.M = checked(this.M + 3);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok1 == 12 & (this.g > 0))
            {
                // Codes 12 to 15 pay 10 points, 16 to 18 pay 20, 19 and 20 pay 50, and code 21
                // pays 100. Each amount is multiplied by M as it stands at this click.
                this.Label8.Text = "Punkte\r\n+10";
                this.Button1.Visible = false;
                // With M at 3 this adds 10 * 3 = 30 to P. The multiplication is inside checked as
                // well, so an overflow in either the product or the sum throws.
                this.P = checked(this.P + 10 * this.M);
                // Label6 mirrors P, while Label8 shows the base amount rather than the multiplied
                // one, so the two differ whenever M is above 1.
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 13 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+10";
                this.Button1.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 14 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+10";
                this.Button1.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 15 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+10";
                this.Button1.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 16 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+20";
                this.Button1.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 17 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+20";
                this.Button1.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 18 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+20";
                this.Button1.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 19 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+50";
                this.Button1.Visible = false;
                // With M at 1, opening a code 10 tile first makes M 3, so this adds 50 * 3 = 150.
                // Opening this tile first instead adds only 50.
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 20 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+50";
                this.Button1.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok1 == 21 & (this.g > 0))
            {
                this.Label8.Text = "Punkte\r\n+100";
                this.Button1.Visible = false;
                // Code 21 is the largest single point prize: with M at 2 it adds 200.
                this.P = checked(this.P + 100 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            // The charge comes after the prize, so the prize test above sees g before it is spent
            // and the last remaining click still pays. The guard stops g from going below zero if
            // this runs with g already at 0.
            if (this.g > 0)
            {
                // Example: with g at 1, code 12 and M at 2, the prize adds 20 to P, then g drops
                // to 0 and the block below disables every tile.
                this.g = checked(this.g - 1);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            // At zero, all 21 tile buttons are disabled to end play. None of these four handlers
            // enables them again.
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
            // Runs on every click, even one that changed nothing, so focus always ends on Button22
            // rather than on a tile.
            this.Button22.Select();
        }

        /// <summary>
        /// Same steps as Button1_Click, driven by ok2, shown on Label9 and hiding Button2. The
        /// prize table is written out in each handler, so a change to any amount must be made in
        /// all four alike.
        /// </summary>
        private void Button2_Click(object sender, EventArgs e)
        {
            // Each branch requires g above zero, so with g at 0 no prize is paid and only the
            // closing steps run.
            if (this.ok2 == 1 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+3";
                // Button2 is hidden only when a branch matched, which is what takes an opened tile
                // out of play.
                this.Button2.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 2 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+3";
                this.Button2.Visible = false;
                // Codes 1 and 2 give the same result; only this table of branches decides what
                // each code pays.
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 3 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+4";
                this.Button2.Visible = false;
                // Example: with g at 5 and ok2 at 3, g becomes 5 + 4 = 9 here and 8 after the
                // charge.
                this.g = checked(this.g + 4);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 4 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+2";
                this.Button2.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 5 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+2";
                this.Button2.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 6 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+2";
                this.Button2.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 7 & (this.g > 0))
            {
                this.Label9.Text = "Free\r\nGames\r\n+2";
                this.Button2.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok2 == 8 & (this.g > 0))
            {
                // Multiplier prizes change only M and Label5. P is untouched until a later point
                // tile is opened.
                this.Label9.Text = "Multi\r\nplikator\r\nx1";
                this.Button2.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok2 == 9 & (this.g > 0))
            {
                this.Label9.Text = "Multi\r\nplikator\r\nx1";
                this.Button2.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok2 == 10 & (this.g > 0))
            {
                this.Label9.Text = "Multi\r\nplikator\r\nx2";
                this.Button2.Visible = false;
                // Example: M at 1 becomes 3 here, and every later 10-point tile then adds 30.
                this.M = checked(this.M + 2);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok2 == 11 & (this.g > 0))
            {
                this.Label9.Text = "Multi\r\nplikator\r\nx3";
                this.Button2.Visible = false;
                this.M = checked(this.M + 3);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok2 == 12 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+10";
                this.Button2.Visible = false;
                // The points use the M left by earlier clicks in any of the four handlers, since
                // all of them share M.
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 13 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+10";
                this.Button2.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 14 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+10";
                this.Button2.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 15 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+10";
                this.Button2.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 16 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+20";
                this.Button2.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 17 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+20";
                this.Button2.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 18 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+20";
                this.Button2.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 19 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+50";
                this.Button2.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 20 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+50";
                this.Button2.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok2 == 21 & (this.g > 0))
            {
                this.Label9.Text = "Punkte\r\n+100";
                this.Button2.Visible = false;
                // With M at 1 this adds exactly 100. Under checked, an integer overflow of P + 100
                // * M throws instead of wrapping.
                this.P = checked(this.P + 100 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.g > 0)
            {
                // g drops by one on every click, even when the tile paid free games, so a +2 prize
                // nets only +1.
                this.g = checked(this.g - 1);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            // The test runs after the charge, so the click that spends the last unit disables
            // every tile at once.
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
            // Focus also moves to Button22 after the last click, when all tiles are already
            // disabled.
            this.Button22.Select();
        }

        /// <summary>
        /// The same flow for the third tile: ok3 picks the prize, Label10 shows it, and Button3 is
        /// hidden once the prize is paid.
        /// </summary>
        private void Button3_Click(object sender, EventArgs e)
        {
            // ok3 is read in every branch but never written here, so repeated clicks on an
            // unmatched tile keep landing in no branch.
            if (this.ok3 == 1 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+3";
                // Once hidden, Button3 takes no more clicks, so its prize cannot be paid twice
                // while it stays hidden.
                this.Button3.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 2 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+3";
                this.Button3.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 3 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+4";
                this.Button3.Visible = false;
                // Free-games prizes raise g before the zero test at the bottom, so a tile that
                // pays free games can never be the click that ends play.
                this.g = checked(this.g + 4);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 4 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+2";
                this.Button3.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 5 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+2";
                this.Button3.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 6 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+2";
                this.Button3.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 7 & (this.g > 0))
            {
                this.Label10.Text = "Free\r\nGames\r\n+2";
                this.Button3.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok3 == 8 & (this.g > 0))
            {
                this.Label10.Text = "Multi\r\nplikator\r\nx1";
                this.Button3.Visible = false;
                // M is raised by adding, not multiplying, so two x1 tiles and one x2 tile together
                // raise M by 1 + 1 + 2 = 4.
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok3 == 9 & (this.g > 0))
            {
                this.Label10.Text = "Multi\r\nplikator\r\nx1";
                this.Button3.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok3 == 10 & (this.g > 0))
            {
                this.Label10.Text = "Multi\r\nplikator\r\nx2";
                this.Button3.Visible = false;
                this.M = checked(this.M + 2);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok3 == 11 & (this.g > 0))
            {
                this.Label10.Text = "Multi\r\nplikator\r\nx3";
                this.Button3.Visible = false;
                this.M = checked(this.M + 3);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok3 == 12 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+10";
                this.Button3.Visible = false;
                // Point prizes scale with M, so with M at 0 this branch hides the tile and adds
                // nothing to P.
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 13 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+10";
                this.Button3.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 14 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+10";
                this.Button3.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 15 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+10";
                this.Button3.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 16 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+20";
                this.Button3.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 17 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+20";
                this.Button3.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 18 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+20";
                this.Button3.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 19 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+50";
                this.Button3.Visible = false;
                // Example: M at 4 turns this 50-point tile into 200, while Label10 still reads
                // +50.
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 20 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+50";
                this.Button3.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok3 == 21 & (this.g > 0))
            {
                this.Label10.Text = "Punkte\r\n+100";
                this.Button3.Visible = false;
                this.P = checked(this.P + 100 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            // When g is 0 on entry, every prize branch is skipped and this guard skips the charge,
            // so only the disabling block and the focus move below run.
            if (this.g > 0)
            {
                this.g = checked(this.g - 1);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            // The disabling lists Button1 to Button21 one by one, including tiles already hidden,
            // on which it has no visible effect.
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
            // Focus leaves the tile whether or not a prize was paid.
            this.Button22.Select();
        }

        /// <summary>
        /// The fourth tile handler, using ok4, Label11 and Button4. Like the others it reads and
        /// writes the shared g, M and P, so its results depend on what the other tiles already
        /// paid.
        /// </summary>
        private void Button4_Click(object sender, EventArgs e)
        {
            // The prize is chosen by comparing the code field. The label text is only written
            // here, never read.
            if (this.ok4 == 1 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+3";
                this.Button4.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 2 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+3";
                this.Button4.Visible = false;
                this.g = checked(this.g + 3);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 3 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+4";
                this.Button4.Visible = false;
                // Example: with g at 2 and code 3, g becomes 6 here, and the charge then leaves 5.
                this.g = checked(this.g + 4);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 4 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+2";
                this.Button4.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 5 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+2";
                this.Button4.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 6 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+2";
                this.Button4.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 7 & (this.g > 0))
            {
                this.Label11.Text = "Free\r\nGames\r\n+2";
                this.Button4.Visible = false;
                this.g = checked(this.g + 2);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            if (this.ok4 == 8 & (this.g > 0))
            {
                this.Label11.Text = "Multi\r\nplikator\r\nx1";
                this.Button4.Visible = false;
                // Like every multiplier branch, this leaves g to the shared charge below, so
                // taking a multiplier still costs one unit of g.
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok4 == 9 & (this.g > 0))
            {
                this.Label11.Text = "Multi\r\nplikator\r\nx1";
                this.Button4.Visible = false;
                this.M = checked(this.M + 1);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok4 == 10 & (this.g > 0))
            {
                this.Label11.Text = "Multi\r\nplikator\r\nx2";
                this.Button4.Visible = false;
                this.M = checked(this.M + 2);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok4 == 11 & (this.g > 0))
            {
                this.Label11.Text = "Multi\r\nplikator\r\nx3";
                this.Button4.Visible = false;
                // Code 11 gives the largest multiplier step, +3: with M at 2 it becomes 5.
                this.M = checked(this.M + 3);
                this.Label5.Text = Conversions.ToString(this.M);
            }
            if (this.ok4 == 12 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+10";
                this.Button4.Visible = false;
                // The product uses whatever M holds when the click arrives, after any multiplier
                // prizes already taken.
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 13 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+10";
                this.Button4.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 14 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+10";
                this.Button4.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 15 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+10";
                this.Button4.Visible = false;
                this.P = checked(this.P + 10 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 16 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+20";
                this.Button4.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 17 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+20";
                this.Button4.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 18 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+20";
                this.Button4.Visible = false;
                this.P = checked(this.P + 20 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 19 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+50";
                this.Button4.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 20 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+50";
                this.Button4.Visible = false;
                this.P = checked(this.P + 50 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.ok4 == 21 & (this.g > 0))
            {
                this.Label11.Text = "Punkte\r\n+100";
                this.Button4.Visible = false;
                // Example: M at 5 makes code 21 worth 500 points.
                this.P = checked(this.P + 100 * this.M);
                this.Label6.Text = Conversions.ToString(this.P);
            }
            if (this.g > 0)
            {
                // This decrement is the only place in the handler that lowers g, by one unit per
                // click.
                this.g = checked(this.g - 1);
                this.Label3.Text = Conversions.ToString(this.g);
            }
            // A g of 1 on entry reaches exactly 0 here, unless the click paid free games, which
            // keeps it at 2 or more.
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
            // Selecting Button22 is the last step of every handler in this file, after all
            // counters and labels are updated.
            this.Button22.Select();
        }
    }
}
