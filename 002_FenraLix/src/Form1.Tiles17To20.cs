/*
 * Handles clicks on tiles 17 to 20 of a prize grid, with one handler per tile and all four
 * following the same steps. Each handler reads its tile's code from ok17 to ok20. While g is above
 * zero, a code from 1 to 21 hides the clicked button, writes the prize text into the paired label
 * (Label24 to Label27) and raises g, M or P. The four handlers share g, M and P, which are shown
 * in Label3, Label5 and Label6. After the prize, each click takes one from g; when g reaches zero
 * all 21 tile buttons are disabled, and focus then moves to Button22.
 */
using System;

namespace FenraLix {
    public partial class Form1 : System.Windows.Forms.Form {
        /// <summary>
        /// Applies tile 17's prize and then charges the click. The 21 checks run one after another,
        /// but none of them changes ok17, so at most one can match. After a match the g &gt; 0 test
        /// stays true, because every branch can only raise g. A code outside 1 to 21 matches
        /// nothing: the button stays visible and Label24 is unchanged, yet g is still decremented
        /// further down.
        /// </summary>
        private void Button17_Click(object sender, EventArgs e) {
            // The non-short-circuit & evaluates both sides. Neither side has side effects, so the
            // result is the same as with &&. The g > 0 guard means a click made once g is zero
            // grants nothing.
            bool match = ok17 == 1 & g > 0;
            if (match) {
                // Codes 1 and 2 both grant three free games. The label text and the amount added
                // to g are kept in step by hand in every branch, so changing a prize means editing
                // both.
                Label24.Text = "Free\r\nGames\r\n+3";
                Button17.Visible = false;
                // checked makes the addition throw OverflowException instead of wrapping. Example:
                // g = 1 and ok17 = 1 gives g = 4 here and 3 after the per-click charge below, so
                // this prize nets two extra clicks.
                g = checked(g + 3);
                // In these handlers every change to g is followed at once by a refresh of Label3,
                // so the shown count matches the field after each step.
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 2 & g > 0;
            if (match) {
                Label24.Text = "Free\r\nGames\r\n+3";
                Button17.Visible = false;
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 3 & g > 0;
            if (match) {
                // Code 3 is the only code that grants four free games; codes 4 to 7 grant two
                // each.
                Label24.Text = "Free\r\nGames\r\n+4";
                Button17.Visible = false;
                g = checked(g + 4);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 4 & g > 0;
            if (match) {
                Label24.Text = "Free\r\nGames\r\n+2";
                Button17.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 5 & g > 0;
            if (match) {
                Label24.Text = "Free\r\nGames\r\n+2";
                Button17.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 6 & g > 0;
            if (match) {
                Label24.Text = "Free\r\nGames\r\n+2";
                Button17.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 7 & g > 0;
            if (match) {
                Label24.Text = "Free\r\nGames\r\n+2";
                Button17.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok17 == 8 & g > 0;
            if (match) {
                // Codes 8 to 11 raise the multiplier M instead of g, by 1, 1, 2 and 3. The label
                // shows the amount added, not M's new value: with M = 2, code 11 shows x3 and
                // leaves M = 5.
                Label24.Text = "Multi\r\nplikator\r\nx1";
                Button17.Visible = false;
                // M only grows in these handlers and it scales every later points prize, so the
                // order in which tiles are opened changes the final P.
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok17 == 9 & g > 0;
            if (match) {
                Label24.Text = "Multi\r\nplikator\r\nx1";
                Button17.Visible = false;
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok17 == 10 & g > 0;
            if (match) {
                Label24.Text = "Multi\r\nplikator\r\nx2";
                Button17.Visible = false;
                M = checked(M + 2);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok17 == 11 & g > 0;
            if (match) {
                Label24.Text = "Multi\r\nplikator\r\nx3";
                Button17.Visible = false;
                M = checked(M + 3);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok17 == 12 & g > 0;
            if (match) {
                // Codes 12 to 21 add points scaled by the current M: 10 for codes 12 to 15, 20 for
                // 16 to 18, 50 for 19 and 20, and 100 for 21. The label shows only the unscaled
                // base.
                Label24.Text = "Punkte\r\n+10";
                Button17.Visible = false;
                // The product 10 * M is computed inside checked, so both the multiplication and
                // the addition throw on overflow. Example: with M = 3 and P = 40, P becomes 70
                // while Label24 still reads +10.
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 13 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+10";
                Button17.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 14 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+10";
                Button17.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 15 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+10";
                Button17.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 16 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+20";
                Button17.Visible = false;
                // Example: with M = 1 and P = 0, code 16 makes P = 20. Had a multiplier tile
                // raised M to 4 first, the same code would add 80.
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 17 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+20";
                Button17.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 18 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+20";
                Button17.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 19 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+50";
                Button17.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 20 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+50";
                Button17.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok17 == 21 & g > 0;
            if (match) {
                Label24.Text = "Punkte\r\n+100";
                Button17.Visible = false;
                // The largest prize. It uses the same formula as the others, base times M, so with
                // M = 5 it adds 500.
                P = checked(P + 100 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            // The charge comes after the prize, so a free-games prize taken on the last remaining
            // click still counts. With g = 1 and code 4, g goes 1, then 3, then 2, instead of
            // ending at zero. The g > 0 guard keeps this step from taking g below zero.
            match = g > 0;
            if (match) {
                g = checked(g - 1);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            // Once g is zero, every tile is disabled, including hidden ones and this one. That
            // ends play on the grid, and this handler never re-enables them.
            match = g == 0;
            if (match) {
                Button1.Enabled = false;
                Button2.Enabled = false;
                Button3.Enabled = false;
                Button4.Enabled = false;
                Button5.Enabled = false;
                Button6.Enabled = false;
                Button7.Enabled = false;
                Button8.Enabled = false;
                Button9.Enabled = false;
                Button10.Enabled = false;
                Button11.Enabled = false;
                Button12.Enabled = false;
                Button13.Enabled = false;
                Button14.Enabled = false;
                Button15.Enabled = false;
                Button16.Enabled = false;
                Button17.Enabled = false;
                Button18.Enabled = false;
                Button19.Enabled = false;
                Button20.Enabled = false;
                Button21.Enabled = false;
            }
            // Runs on every click whatever the outcome, so focus ends on Button22 and does not
            // stay on a tile that may just have been hidden or disabled.
            Button22.Select();
        }
        /// <summary>
        /// Follows the same rules as Button17_Click but is driven by ok18 and writes tile 18's
        /// prize text into Label25. Because g, M and P are shared, a prize here changes what later
        /// clicks on any of the four tiles are worth.
        /// </summary>
        private void Button18_Click(object sender, EventArgs e) {
            // ok18 holds one value per click, so the 21 checks below act as a lookup in which the
            // single match, if any, decides the prize.
            bool match = ok18 == 1 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+3";
                Button18.Visible = false;
                // Example: with g = 2 and code 1, g becomes 5 here and 4 after the charge.
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 2 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+3";
                Button18.Visible = false;
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 3 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+4";
                Button18.Visible = false;
                g = checked(g + 4);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 4 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+2";
                Button18.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 5 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+2";
                Button18.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 6 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+2";
                Button18.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 7 & g > 0;
            if (match) {
                Label25.Text = "Free\r\nGames\r\n+2";
                Button18.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok18 == 8 & g > 0;
            if (match) {
                Label25.Text = "Multi\r\nplikator\r\nx1";
                Button18.Visible = false;
                // Shows how the multiplier feeds later points. Starting from M = 1, code 8 here
                // makes M = 2, so a later code 21 on any tile adds 200 instead of 100.
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok18 == 9 & g > 0;
            if (match) {
                Label25.Text = "Multi\r\nplikator\r\nx1";
                Button18.Visible = false;
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok18 == 10 & g > 0;
            if (match) {
                Label25.Text = "Multi\r\nplikator\r\nx2";
                Button18.Visible = false;
                M = checked(M + 2);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok18 == 11 & g > 0;
            if (match) {
                Label25.Text = "Multi\r\nplikator\r\nx3";
                Button18.Visible = false;
                M = checked(M + 3);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok18 == 12 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+10";
                Button18.Visible = false;
                // Uses M as it stands at this click. Raising M later does not rescale points
                // already added to P.
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 13 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+10";
                Button18.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 14 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+10";
                Button18.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 15 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+10";
                Button18.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 16 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+20";
                Button18.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 17 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+20";
                Button18.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 18 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+20";
                Button18.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 19 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+50";
                Button18.Visible = false;
                // Example: with M = 4, code 19 adds 50 * 4 = 200 to P, shown in Label6.
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 20 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+50";
                Button18.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok18 == 21 & g > 0;
            if (match) {
                Label25.Text = "Punkte\r\n+100";
                Button18.Visible = false;
                P = checked(P + 100 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            // A code of 0, or any value above 21, also reaches this charge with nothing granted,
            // so the click is spent while Button18 stays visible.
            match = g > 0;
            if (match) {
                g = checked(g - 1);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            // Example: with g = 1 and ok18 = 15, P rises by 10 * M, the prize leaves g alone, the
            // charge drops g to 0, and this block disables Button1 to Button21.
            match = g == 0;
            if (match) {
                Button1.Enabled = false;
                Button2.Enabled = false;
                Button3.Enabled = false;
                Button4.Enabled = false;
                Button5.Enabled = false;
                Button6.Enabled = false;
                Button7.Enabled = false;
                Button8.Enabled = false;
                Button9.Enabled = false;
                Button10.Enabled = false;
                Button11.Enabled = false;
                Button12.Enabled = false;
                Button13.Enabled = false;
                Button14.Enabled = false;
                Button15.Enabled = false;
                Button16.Enabled = false;
                Button17.Enabled = false;
                Button18.Enabled = false;
                Button19.Enabled = false;
                Button20.Enabled = false;
                Button21.Enabled = false;
            }
            // Focus leaves Button18 for Button22 on every path, including when the tile has just
            // been hidden.
            Button22.Select();
        }
        /// <summary>
        /// Tile 19's handler applies the same rules as the other three but reads ok19 and writes
        /// into Label26.
        /// </summary>
        private void Button19_Click(object sender, EventArgs e) {
            // If g is already zero on entry, every check fails, the charge is skipped and g stays
            // at zero, but the disable block below still runs again.
            bool match = ok19 == 1 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+3";
                Button19.Visible = false;
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 2 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+3";
                Button19.Visible = false;
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 3 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+4";
                Button19.Visible = false;
                // Example: with g = 3, code 3 gives g = 7 here and 6 after the charge.
                g = checked(g + 4);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 4 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+2";
                Button19.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 5 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+2";
                Button19.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 6 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+2";
                Button19.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 7 & g > 0;
            if (match) {
                Label26.Text = "Free\r\nGames\r\n+2";
                Button19.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok19 == 8 & g > 0;
            if (match) {
                Label26.Text = "Multi\r\nplikator\r\nx1";
                Button19.Visible = false;
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok19 == 9 & g > 0;
            if (match) {
                Label26.Text = "Multi\r\nplikator\r\nx1";
                Button19.Visible = false;
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok19 == 10 & g > 0;
            if (match) {
                Label26.Text = "Multi\r\nplikator\r\nx2";
                Button19.Visible = false;
                // Code 10 adds 2 to M, so M = 1 becomes 3 and Label5 shows 3 while Label26 shows
                // x2.
                M = checked(M + 2);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok19 == 11 & g > 0;
            if (match) {
                Label26.Text = "Multi\r\nplikator\r\nx3";
                Button19.Visible = false;
                M = checked(M + 3);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok19 == 12 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+10";
                Button19.Visible = false;
                // This is the first of four codes, 12 to 15, that share the +10 base; with M = 2
                // each of them adds 20.
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 13 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+10";
                Button19.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 14 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+10";
                Button19.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 15 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+10";
                Button19.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 16 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+20";
                Button19.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 17 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+20";
                Button19.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 18 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+20";
                Button19.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 19 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+50";
                Button19.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 20 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+50";
                Button19.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok19 == 21 & g > 0;
            if (match) {
                Label26.Text = "Punkte\r\n+100";
                Button19.Visible = false;
                // With M = 2, the top prize adds 200 to P while Label26 shows +100.
                P = checked(P + 100 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = g > 0;
            if (match) {
                // Decrements g once per click whatever the prize was; a free-games prize on this
                // click is already included in g at this point.
                g = checked(g - 1);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = g == 0;
            // Reached only when the charge or an earlier click has left g at exactly zero.
            // Disabling all 21 buttons also blocks tiles that still hold prizes.
            if (match) {
                Button1.Enabled = false;
                Button2.Enabled = false;
                Button3.Enabled = false;
                Button4.Enabled = false;
                Button5.Enabled = false;
                Button6.Enabled = false;
                Button7.Enabled = false;
                Button8.Enabled = false;
                Button9.Enabled = false;
                Button10.Enabled = false;
                Button11.Enabled = false;
                Button12.Enabled = false;
                Button13.Enabled = false;
                Button14.Enabled = false;
                Button15.Enabled = false;
                Button16.Enabled = false;
                Button17.Enabled = false;
                Button18.Enabled = false;
                Button19.Enabled = false;
                Button20.Enabled = false;
                Button21.Enabled = false;
            }
            // Leaves focus on Button22 after tile 19 has been handled.
            Button22.Select();
        }
        /// <summary>
        /// Tile 20's handler applies the same prize table, reading ok20 and showing the result in
        /// Label27. Label3, Label5 and Label6 are shared with the other tiles.
        /// </summary>
        private void Button20_Click(object sender, EventArgs e) {
            // The prize checks below run only while g is positive; g is read again at each test,
            // but no branch can lower it before the charge.
            bool match = ok20 == 1 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+3";
                Button20.Visible = false;
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 2 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+3";
                Button20.Visible = false;
                g = checked(g + 3);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 3 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+4";
                Button20.Visible = false;
                // Code 3 on this tile: with g = 1, g becomes 5 here and 4 after the charge.
                g = checked(g + 4);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 4 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+2";
                Button20.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 5 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+2";
                Button20.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 6 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+2";
                Button20.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 7 & g > 0;
            if (match) {
                Label27.Text = "Free\r\nGames\r\n+2";
                Button20.Visible = false;
                g = checked(g + 2);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = ok20 == 8 & g > 0;
            if (match) {
                Label27.Text = "Multi\r\nplikator\r\nx1";
                Button20.Visible = false;
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok20 == 9 & g > 0;
            if (match) {
                Label27.Text = "Multi\r\nplikator\r\nx1";
                Button20.Visible = false;
                M = checked(M + 1);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok20 == 10 & g > 0;
            if (match) {
                Label27.Text = "Multi\r\nplikator\r\nx2";
                Button20.Visible = false;
                // Example: with M = 3, code 10 makes M = 5, so a later code 12 adds 50 points
                // instead of 30.
                M = checked(M + 2);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok20 == 11 & g > 0;
            if (match) {
                Label27.Text = "Multi\r\nplikator\r\nx3";
                Button20.Visible = false;
                M = checked(M + 3);
                Label5.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(M);
            }
            match = ok20 == 12 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+10";
                Button20.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 13 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+10";
                Button20.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 14 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+10";
                Button20.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 15 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+10";
                Button20.Visible = false;
                P = checked(P + 10 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 16 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+20";
                Button20.Visible = false;
                // The 20-point base covers codes 16, 17 and 18; with M = 3 each adds 60.
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 17 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+20";
                Button20.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 18 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+20";
                Button20.Visible = false;
                P = checked(P + 20 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 19 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+50";
                Button20.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 20 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+50";
                Button20.Visible = false;
                P = checked(P + 50 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = ok20 == 21 & g > 0;
            if (match) {
                Label27.Text = "Punkte\r\n+100";
                Button20.Visible = false;
                // Example: with M = 1 and P = 0, code 21 makes P = 100; checked still guards the
                // product for large M.
                P = checked(P + 100 * M);
                Label6.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(P);
            }
            match = g > 0;
            if (match) {
                // As in the other tiles, this charge follows the prize, so a click that wins free
                // games cannot end play on this turn.
                g = checked(g - 1);
                Label3.Text = Microsoft.VisualBasic.CompilerServices.Conversions.ToString(g);
            }
            match = g == 0;
            // If this click used up the last free game, every tile from Button1 to Button21 is
            // disabled here, including Button20 itself.
            if (match) {
                Button1.Enabled = false;
                Button2.Enabled = false;
                Button3.Enabled = false;
                Button4.Enabled = false;
                Button5.Enabled = false;
                Button6.Enabled = false;
                Button7.Enabled = false;
                Button8.Enabled = false;
                Button9.Enabled = false;
                Button10.Enabled = false;
                Button11.Enabled = false;
                Button12.Enabled = false;
                Button13.Enabled = false;
                Button14.Enabled = false;
                Button15.Enabled = false;
                Button16.Enabled = false;
                Button17.Enabled = false;
                Button18.Enabled = false;
                Button19.Enabled = false;
                Button20.Enabled = false;
                Button21.Enabled = false;
            }
            // Focus moves to Button22 on every path through the handler.
            Button22.Select();
        }
    }
}
