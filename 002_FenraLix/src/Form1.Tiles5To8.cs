/*
 * Handles clicks on tiles 5 to 8 of a 21-tile grid, each revealing a prize selected by that tile's
 * value in ok5, ok6, ok7 or ok8. Each handler shares three counters with the rest of the form: g
 * (remaining games, shown in Label3), M (the multiplier, shown in Label5) and P (points, shown in
 * Label6). A click first applies the prize, then charges one game, and finally disables every tile
 * once g reaches zero. The four methods are identical apart from the value, label and button they
 * use, so a change to one usually has to be repeated in the other three.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace FenraLix
	{
	public partial class Form1 : Form
	    {
		/// <summary>
		/// Reveals tile 5's prize in Label12 and hides Button5, then charges the click against g.
		/// Values 1 to 7 add free games, 8 to 11 raise the multiplier, and 12 to 21 add points
		/// scaled by the current multiplier.
		/// </summary>
		private void Button5_Click(object sender, EventArgs e)
		    {
		    // Every prize test also requires g > 0, so a click arriving with no games left awards
		    // nothing. The non-short-circuit & evaluates both comparisons, which is harmless here
		    // because neither has side effects.
		    bool a = ok5 == 1 & g > 0;
		    if (a)
		        {
		        // The CRLF pairs split the prize text into stacked lines inside the label.
		        Label12.Text = "Free\r\nGames\r\n+3";
		        Button5.Visible = false;
		        // Because this is checked arithmetic, an overflow of g throws OverflowException
		        // instead of wrapping to a negative count.
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // These are independent ifs rather than else-ifs, but at most one of them can match
		    // because ok5 is compared with distinct constants and nothing in this method changes
		    // it. The g > 0 part stays true after a free-games prize, since that branch only
		    // raises g.
		    a = ok5 == 2 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Free\r\nGames\r\n+3";
		        Button5.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Value 3 is the largest free-games prize at +4. Values 1 and 2 give +3, and values 4
		    // to 7 give +2.
		    a = ok5 == 3 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Free\r\nGames\r\n+4";
		        Button5.Visible = false;
		        g = checked(g + 4);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok5 == 4 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Free\r\nGames\r\n+2";
		        Button5.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok5 == 5 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Free\r\nGames\r\n+2";
		        Button5.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok5 == 6 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Free\r\nGames\r\n+2";
		        Button5.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok5 == 7 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Free\r\nGames\r\n+2";
		        Button5.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Values 8 to 11 raise M instead of g or P. Value 8 or 9 adds 1, 10 adds 2 and 11 adds
		    // 3, and the label shows the step added, not the new total in M.
		    a = ok5 == 8 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Multi\r\nplikator\r\nx1";
		        Button5.Visible = false;
		        // A raised M affects only points tiles opened after this one, because points are
		        // multiplied at the moment of their own click.
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok5 == 9 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Multi\r\nplikator\r\nx1";
		        Button5.Visible = false;
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok5 == 10 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Multi\r\nplikator\r\nx2";
		        Button5.Visible = false;
		        M = checked(M + 2);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok5 == 11 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Multi\r\nplikator\r\nx3";
		        Button5.Visible = false;
		        M = checked(M + 3);
		        Label5.Text = Conversions.ToString(M);
		        }

		    // Values 12 to 21 add points scaled by the multiplier in force right now. Values 12 to
		    // 15 give 10, 16 to 18 give 20, 19 and 20 give 50, and 21 gives 100, each times M.
		    a = ok5 == 12 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+10";
		        Button5.Visible = false;
		        // For example, with M at 3 this adds 10 * 3 = 30, so P goes from 40 to 70. If M is
		        // 0, a points tile adds nothing to P.
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 13 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+10";
		        Button5.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 14 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+10";
		        Button5.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 15 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+10";
		        Button5.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 16 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+20";
		        Button5.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 17 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+20";
		        Button5.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 18 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+20";
		        Button5.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 19 & g > 0;
		    if (a)
		        {
		        // The label shows the base 50, while P actually grows by 50 * M. With M at 2 that
		        // is 100.
		        Label12.Text = "Punkte\r\n+50";
		        Button5.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 20 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+50";
		        Button5.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok5 == 21 & g > 0;
		    if (a)
		        {
		        Label12.Text = "Punkte\r\n+100";
		        Button5.Visible = false;
		        // Value 21 is the largest single points prize; with M at 4 it adds 400 to P.
		        P = checked(P + 100 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    // The click is charged only after the prize is applied, so a free-games tile opened
		    // with g at 1 leaves 1 + 3 - 1 = 3 games instead of ending the round. A value outside
		    // 1 to 21 awards nothing and leaves Button5 visible, but still costs one game.
		    a = g > 0;
		    if (a)
		        {
		        g = checked(g - 1);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Once the last game is used, all 21 tile buttons are disabled, including tiles
		    // already hidden. Button22 is not touched here. This also runs when g was already 0 on
		    // entry, since that path skips both the prize and the decrement.
		    a = g == 0;
		    if (a)
		        {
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

		    // Moves input focus to Button22, the one button this code never hides or disables, so
		    // focus does not stay on a tile that was just hidden or disabled.
		    Button22.Select();
		    }

		/// <summary>
		/// Same sequence as the tile 5 handler, but it reads ok6, writes the prize into Label13 and
		/// hides Button6. The prize table for values 1 to 21 is identical.
		/// </summary>
		private void Button6_Click(object sender, EventArgs e)
		    {
		    // Every branch needs g > 0, so nothing is revealed once the games are used up, even if
		    // this button could still be clicked.
		    bool a = ok6 == 1 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Free\r\nGames\r\n+3";
		        Button6.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok6 == 2 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Free\r\nGames\r\n+3";
		        Button6.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok6 == 3 & g > 0;
		    if (a)
		        {
		        // Value 3 gives +4 games. Because the click is charged afterwards, a click with g
		        // at 2 ends with 2 + 4 - 1 = 5.
		        Label13.Text = "Free\r\nGames\r\n+4";
		        Button6.Visible = false;
		        g = checked(g + 4);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok6 == 4 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Free\r\nGames\r\n+2";
		        Button6.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok6 == 5 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Free\r\nGames\r\n+2";
		        Button6.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok6 == 6 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Free\r\nGames\r\n+2";
		        Button6.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok6 == 7 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Free\r\nGames\r\n+2";
		        Button6.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Multiplier tiles add to M rather than replacing it. Opening values 8 then 11 on two
		    // tiles takes M from 1 to 2 to 5, while the labels read x1 and x3.
		    a = ok6 == 8 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Multi\r\nplikator\r\nx1";
		        Button6.Visible = false;
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok6 == 9 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Multi\r\nplikator\r\nx1";
		        Button6.Visible = false;
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok6 == 10 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Multi\r\nplikator\r\nx2";
		        Button6.Visible = false;
		        M = checked(M + 2);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok6 == 11 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Multi\r\nplikator\r\nx3";
		        Button6.Visible = false;
		        M = checked(M + 3);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok6 == 12 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+10";
		        Button6.Visible = false;
		        // Points use M at the time of this click. With M at 5, value 12 adds 50, but the
		        // same tile opened before the multiplier tiles, with M at 1, would have added only
		        // 10.
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 13 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+10";
		        Button6.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 14 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+10";
		        Button6.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 15 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+10";
		        Button6.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 16 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+20";
		        Button6.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 17 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+20";
		        Button6.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 18 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+20";
		        Button6.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 19 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+50";
		        Button6.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 20 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+50";
		        Button6.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok6 == 21 & g > 0;
		    if (a)
		        {
		        Label13.Text = "Punkte\r\n+100";
		        Button6.Visible = false;
		        P = checked(P + 100 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    // This is the one place where g goes down. It is guarded by g > 0, so g never drops
		    // below zero from a click.
		    a = g > 0;
		    if (a)
		        {
		        g = checked(g - 1);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Zero games disables the whole grid of Button1 to Button21, not only the tiles that
		    // are still visible.
		    a = g == 0;
		    if (a)
		        {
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

		    // Focus goes to Button22 after every click, whether or not a prize was awarded.
		    Button22.Select();
		    }

		/// <summary>
		/// Same sequence for tile 7: ok7 selects the prize, Label14 shows it and Button7 is hidden.
		/// </summary>
		private void Button7_Click(object sender, EventArgs e)
		    {
		    // The prize branches test only ok7 and g, so a value of 0 or above 21 reaches the
		    // charge step without revealing anything.
		    bool a = ok7 == 1 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+3";
		        Button7.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 2 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+3";
		        Button7.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 3 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+4";
		        Button7.Visible = false;
		        g = checked(g + 4);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 4 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+2";
		        Button7.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 5 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+2";
		        Button7.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 6 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+2";
		        Button7.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 7 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Free\r\nGames\r\n+2";
		        Button7.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok7 == 8 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Multi\r\nplikator\r\nx1";
		        Button7.Visible = false;
		        // Each multiplier tile raises M by a fixed step, and a later points tile
		        // multiplies its base value by the sum of all steps so far plus M's starting
		        // value.
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok7 == 9 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Multi\r\nplikator\r\nx1";
		        Button7.Visible = false;
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok7 == 10 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Multi\r\nplikator\r\nx2";
		        Button7.Visible = false;
		        M = checked(M + 2);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok7 == 11 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Multi\r\nplikator\r\nx3";
		        Button7.Visible = false;
		        M = checked(M + 3);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok7 == 12 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+10";
		        Button7.Visible = false;
		        // Worked case: P = 120 and M = 2 with value 13 gives P = 120 + 10 * 2 = 140, which
		        // Label6 then displays.
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 13 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+10";
		        Button7.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 14 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+10";
		        Button7.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 15 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+10";
		        Button7.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 16 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+20";
		        Button7.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 17 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+20";
		        Button7.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 18 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+20";
		        Button7.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    // Values 19 and 20 share the 50-point prize, so two tiles with those values yield the
		    // same amount when M is unchanged between the clicks.
		    a = ok7 == 19 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+50";
		        Button7.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 20 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+50";
		        Button7.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok7 == 21 & g > 0;
		    if (a)
		        {
		        Label14.Text = "Punkte\r\n+100";
		        Button7.Visible = false;
		        P = checked(P + 100 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    // The charge comes after the prize. A tile opened with g at 1 that gives only points
		    // or a multiplier drops g to 0 and ends the round below.
		    a = g > 0;
		    if (a)
		        {
		        g = checked(g - 1);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Because this test runs after the decrement, the click that spends the last game also
		    // disables the grid within the same event.
		    a = g == 0;
		    if (a)
		        {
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

		    Button22.Select();
		    }

		/// <summary>
		/// Same sequence for tile 8: ok8 selects the prize, Label15 shows it and Button8 is hidden.
		/// It updates the same g, M and P counters as the other three handlers.
		/// </summary>
		private void Button8_Click(object sender, EventArgs e)
		    {
		    // The value in ok8 decides the whole outcome. Checked against 1 to 21 in turn, at most
		    // one branch fires.
		    bool a = ok8 == 1 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+3";
		        Button8.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 2 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+3";
		        Button8.Visible = false;
		        g = checked(g + 3);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 3 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+4";
		        Button8.Visible = false;
		        // Free games are added before the one-game charge, so with g at 1 this tile leaves
		        // 1 + 4 - 1 = 4 and play continues.
		        g = checked(g + 4);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 4 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+2";
		        Button8.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 5 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+2";
		        Button8.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 6 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+2";
		        Button8.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 7 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Free\r\nGames\r\n+2";
		        Button8.Visible = false;
		        g = checked(g + 2);
		        Label3.Text = Conversions.ToString(g);
		        }

		    a = ok8 == 8 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Multi\r\nplikator\r\nx1";
		        Button8.Visible = false;
		        // Label15 reads x1 while M grows by 1, so the on-screen total in Label5 is the
		        // value to go by.
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok8 == 9 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Multi\r\nplikator\r\nx1";
		        Button8.Visible = false;
		        M = checked(M + 1);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok8 == 10 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Multi\r\nplikator\r\nx2";
		        Button8.Visible = false;
		        M = checked(M + 2);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok8 == 11 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Multi\r\nplikator\r\nx3";
		        Button8.Visible = false;
		        M = checked(M + 3);
		        Label5.Text = Conversions.ToString(M);
		        }

		    a = ok8 == 12 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+10";
		        Button8.Visible = false;
		        // With M = 1 this adds the plain 10 points; each multiplier tile opened earlier
		        // raises that amount.
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 13 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+10";
		        Button8.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 14 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+10";
		        Button8.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 15 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+10";
		        Button8.Visible = false;
		        P = checked(P + 10 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 16 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+20";
		        Button8.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 17 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+20";
		        Button8.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 18 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+20";
		        Button8.Visible = false;
		        P = checked(P + 20 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 19 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+50";
		        Button8.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 20 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+50";
		        Button8.Visible = false;
		        P = checked(P + 50 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    a = ok8 == 21 & g > 0;
		    if (a)
		        {
		        Label15.Text = "Punkte\r\n+100";
		        Button8.Visible = false;
		        // Largest prize: 100 * M, for example 100 * 3 = 300 added to P.
		        P = checked(P + 100 * M);
		        Label6.Text = Conversions.ToString(P);
		        }

		    // The one-game charge applies to every tile value, including prizes that only add
		    // points or raise M.
		    a = g > 0;
		    if (a)
		        {
		        g = checked(g - 1);
		        Label3.Text = Conversions.ToString(g);
		        }

		    // Ending the round disables all twenty-one tile buttons in one pass; nothing in this
		    // method enables them again.
		    a = g == 0;
		    if (a)
		        {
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

		    // Focus is parked on Button22 so that keyboard focus does not remain on the hidden or
		    // disabled Button8.
		    Button22.Select();
		    }
	    }
	} //FenraLix
