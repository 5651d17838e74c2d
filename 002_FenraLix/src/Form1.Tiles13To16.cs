/*
 * Handles clicks on four tiles of a prize board. Each handler reads the prize code stored for its
 * tile (ok13 to ok16, which these handlers only read). While the game counter g is above zero, it
 * pays one reward: codes 1 to 7 add free games to g, codes 8 to 11 raise the multiplier M, and
 * codes 12 to 21 add a base value times the current M to the score P. Each change is copied into
 * Label3, Label5 or Label6. The clicked tile's button is hidden, one game is spent, and when g
 * reaches zero all tile buttons Button1 to Button21 are disabled. All four handlers share g, M and
 * P, so the order in which tiles are opened decides what each points tile is worth.
 */
using System;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
namespace FenraLix
{
	public partial class Form1 : Form
	{
		
		/// <summary>
		/// Opens the tile whose prize code is ok13 and whose caption is Label20. It picks the prize
		/// through a chain of independent ifs rather than a switch.
		/// </summary>
		private void Button13_Click(object sender, EventArgs e)
		{
			// Every branch also requires g > 0, so no prize is paid once the games have run out.
			// The single & evaluates both sides, which is harmless for these int comparisons. No
			// branch changes ok13, so at most one of the 21 blocks runs per click. A code outside
			// 1 to 21 pays nothing but still costs a game further down.
			if (ok13 == 1 & g > 0)
			{
				// Free games are added before the one-game charge below. With g = 1 and code 1, g
				// goes 1 → 4 → 3, and the board stays enabled.
				Label20.Text = "Free\r\nGames\r\n+3";
				// Hiding the button is what stops this tile from being opened twice, since the
				// tile buttons are only disabled once g is zero.
				Button13.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok13 == 2 & g > 0)
			{
				Label20.Text = "Free\r\nGames\r\n+3";
				Button13.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			// Code 3 is the largest free-game prize, at four games.
			if (ok13 == 3 & g > 0)
			{
				Label20.Text = "Free\r\nGames\r\n+4";
				Button13.Visible = false;
				g += 4;
				Label3.Text = Conversions.ToString(g);
			}

			// Codes 4 to 7 each add two games.
			if (ok13 == 4 & g > 0)
			{
				Label20.Text = "Free\r\nGames\r\n+2";
				Button13.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok13 == 5 & g > 0)
			{
				Label20.Text = "Free\r\nGames\r\n+2";
				Button13.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok13 == 6 & g > 0)
			{
				Label20.Text = "Free\r\nGames\r\n+2";
				Button13.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok13 == 7 & g > 0)
			{
				Label20.Text = "Free\r\nGames\r\n+2";
				Button13.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			// Codes 8 and 9 raise M by one. The caption's "x1" names the increase, not the
			// resulting multiplier, so M = 1 becomes 2.
			if (ok13 == 8 & g > 0)
			{
				Label20.Text = "Multi\r\nplikator\r\nx1";
				Button13.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok13 == 9 & g > 0)
			{
				Label20.Text = "Multi\r\nplikator\r\nx1";
				Button13.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			// Code 10 adds two to M, so M = 1 becomes 3.
			if (ok13 == 10 & g > 0)
			{
				Label20.Text = "Multi\r\nplikator\r\nx2";
				Button13.Visible = false;
				M += 2;
				Label5.Text = Conversions.ToString(M);
			}

			// Code 11 adds three to M, the largest multiplier step.
			if (ok13 == 11 & g > 0)
			{
				Label20.Text = "Multi\r\nplikator\r\nx3";
				Button13.Visible = false;
				M += 3;
				Label5.Text = Conversions.ToString(M);
			}

			// Points are scaled by M at the moment the tile opens, and a later multiplier tile
			// does not rescale them. With M = 3, code 12 adds 30 to P, while the caption still
			// reads +10.
			if (ok13 == 12 & g > 0)
			{
				Label20.Text = "Punkte\r\n+10";
				Button13.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok13 == 13 & g > 0)
			{
				Label20.Text = "Punkte\r\n+10";
				Button13.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok13 == 14 & g > 0)
			{
				Label20.Text = "Punkte\r\n+10";
				Button13.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok13 == 15 & g > 0)
			{
				Label20.Text = "Punkte\r\n+10";
				Button13.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Codes 16 to 18 use a base of 20. With M = 2, P grows by 40.
			if (ok13 == 16 & g > 0)
			{
				Label20.Text = "Punkte\r\n+20";
				Button13.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok13 == 17 & g > 0)
			{
				Label20.Text = "Punkte\r\n+20";
				Button13.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok13 == 18 & g > 0)
			{
				Label20.Text = "Punkte\r\n+20";
				Button13.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Codes 19 and 20 use a base of 50. With M = 4, this one tile adds 200.
			if (ok13 == 19 & g > 0)
			{
				Label20.Text = "Punkte\r\n+50";
				Button13.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok13 == 20 & g > 0)
			{
				Label20.Text = "Punkte\r\n+50";
				Button13.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Code 21 has the highest base, 100, times the current M.
			if (ok13 == 21 & g > 0)
			{
				Label20.Text = "Punkte\r\n+100";
				Button13.Visible = false;
				P += 100 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Each click on a board with games left costs exactly one game, charged after any
			// prize above. The guard keeps g from going below zero when the handler runs with g
			// already at zero.
			if (g > 0)
			{
				g -= 1;
				Label3.Text = Conversions.ToString(g);
			}

			// Reaching zero ends play by disabling all 21 tile buttons, including ones already
			// hidden. A prize of free games on the last game keeps g above zero and skips this
			// step.
			if (g == 0)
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

			// Focus moves to Button22 after every click, paid or not, so it does not stay on a
			// tile button that was just hidden or disabled.
			Button22.Select();
		}

		/// <summary>
		/// Applies the same payout table as Button13_Click to the tile with code ok14 and caption
		/// Label21. A change to any prize has to be repeated in all four handlers for the tiles to
		/// stay alike.
		/// </summary>
		private void Button14_Click(object sender, EventArgs e)
		{
			// The prize blocks are mutually exclusive because ok14 is fixed for the whole call.
			// The g > 0 test in each stays true after a free-game prize raises g.
			if (ok14 == 1 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+3";
				Button14.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok14 == 2 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+3";
				Button14.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok14 == 3 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+4";
				Button14.Visible = false;
				g += 4;
				Label3.Text = Conversions.ToString(g);
			}

			// Codes 4 to 7 share the two-game prize, so four of the seven free-game codes pay two.
			if (ok14 == 4 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+2";
				Button14.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok14 == 5 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+2";
				Button14.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok14 == 6 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+2";
				Button14.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok14 == 7 & g > 0)
			{
				Label21.Text = "Free\r\nGames\r\n+2";
				Button14.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok14 == 8 & g > 0)
			{
				Label21.Text = "Multi\r\nplikator\r\nx1";
				Button14.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok14 == 9 & g > 0)
			{
				Label21.Text = "Multi\r\nplikator\r\nx1";
				Button14.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			// Code 10 raises M by two. Every points tile opened afterwards, on any of the four
			// handlers, is scaled by the new value.
			if (ok14 == 10 & g > 0)
			{
				Label21.Text = "Multi\r\nplikator\r\nx2";
				Button14.Visible = false;
				M += 2;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok14 == 11 & g > 0)
			{
				Label21.Text = "Multi\r\nplikator\r\nx3";
				Button14.Visible = false;
				M += 3;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok14 == 12 & g > 0)
			{
				Label21.Text = "Punkte\r\n+10";
				Button14.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 13 & g > 0)
			{
				Label21.Text = "Punkte\r\n+10";
				Button14.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 14 & g > 0)
			{
				Label21.Text = "Punkte\r\n+10";
				Button14.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 15 & g > 0)
			{
				Label21.Text = "Punkte\r\n+10";
				Button14.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Base 20 times M. For example, M = 5 gives P += 100.
			if (ok14 == 16 & g > 0)
			{
				Label21.Text = "Punkte\r\n+20";
				Button14.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 17 & g > 0)
			{
				Label21.Text = "Punkte\r\n+20";
				Button14.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 18 & g > 0)
			{
				Label21.Text = "Punkte\r\n+20";
				Button14.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 19 & g > 0)
			{
				Label21.Text = "Punkte\r\n+50";
				Button14.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok14 == 20 & g > 0)
			{
				Label21.Text = "Punkte\r\n+50";
				Button14.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Code 21: 100 times M. Opened with M = 1 it adds 100, but after codes 10 and 11 (M =
			// 6) it adds 600.
			if (ok14 == 21 & g > 0)
			{
				Label21.Text = "Punkte\r\n+100";
				Button14.Visible = false;
				P += 100 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// The game is spent only after the prize, so a tile opened on the last game can still
			// pay points or a multiplier before the board locks.
			if (g > 0)
			{
				g -= 1;
				Label3.Text = Conversions.ToString(g);
			}

			// All tile buttons, not only this one, are disabled here. This is the single point
			// where this handler ends a round.
			if (g == 0)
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

			// Moves focus off the clicked tile regardless of which branch ran.
			Button22.Select();
		}

		/// <summary>
		/// Button15's handler follows the same steps as the other three, reading ok15 and writing
		/// its caption to Label22.
		/// </summary>
		private void Button15_Click(object sender, EventArgs e)
		{
			// Checks only the prize code and the remaining games; M and P do not affect which
			// branch is taken.
			if (ok15 == 1 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+3";
				Button15.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok15 == 2 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+3";
				Button15.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok15 == 3 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+4";
				Button15.Visible = false;
				g += 4;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok15 == 4 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+2";
				Button15.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok15 == 5 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+2";
				Button15.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok15 == 6 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+2";
				Button15.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok15 == 7 & g > 0)
			{
				Label22.Text = "Free\r\nGames\r\n+2";
				Button15.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			// Both multiplier-one codes, 8 and 9, change only M and Label5. They leave g and P
			// untouched until the shared charge below.
			if (ok15 == 8 & g > 0)
			{
				Label22.Text = "Multi\r\nplikator\r\nx1";
				Button15.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok15 == 9 & g > 0)
			{
				Label22.Text = "Multi\r\nplikator\r\nx1";
				Button15.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok15 == 10 & g > 0)
			{
				Label22.Text = "Multi\r\nplikator\r\nx2";
				Button15.Visible = false;
				M += 2;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok15 == 11 & g > 0)
			{
				Label22.Text = "Multi\r\nplikator\r\nx3";
				Button15.Visible = false;
				M += 3;
				Label5.Text = Conversions.ToString(M);
			}

			// Codes 12 to 15 all use base 10. With M = 2, P rises by 20 and Label6 shows the new
			// total.
			if (ok15 == 12 & g > 0)
			{
				Label22.Text = "Punkte\r\n+10";
				Button15.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 13 & g > 0)
			{
				Label22.Text = "Punkte\r\n+10";
				Button15.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 14 & g > 0)
			{
				Label22.Text = "Punkte\r\n+10";
				Button15.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 15 & g > 0)
			{
				Label22.Text = "Punkte\r\n+10";
				Button15.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 16 & g > 0)
			{
				Label22.Text = "Punkte\r\n+20";
				Button15.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 17 & g > 0)
			{
				Label22.Text = "Punkte\r\n+20";
				Button15.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 18 & g > 0)
			{
				Label22.Text = "Punkte\r\n+20";
				Button15.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Base 50 for codes 19 and 20. If M were 0, this tile would add nothing to P.
			if (ok15 == 19 & g > 0)
			{
				Label22.Text = "Punkte\r\n+50";
				Button15.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 20 & g > 0)
			{
				Label22.Text = "Punkte\r\n+50";
				Button15.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok15 == 21 & g > 0)
			{
				Label22.Text = "Punkte\r\n+100";
				Button15.Visible = false;
				P += 100 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Spends one game and refreshes Label3. After a free-game prize, Label3 is thus
			// written twice in one click, and the second value is the one shown.
			if (g > 0)
			{
				g -= 1;
				Label3.Text = Conversions.ToString(g);
			}

			// g can only be zero here if it was already zero or dropped from one. Either way,
			// every tile button is disabled.
			if (g == 0)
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

			// Sends focus to Button22 at the end of every click.
			Button22.Select();
		}

		/// <summary>
		/// Handles the last of these four tiles, reading ok16 and captioning Label23, with the same
		/// prize table and game charge as the others.
		/// </summary>
		private void Button16_Click(object sender, EventArgs e)
		{
			// With g at zero, none of these blocks match, so the caption stays unchanged and the
			// button stays visible.
			if (ok16 == 1 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+3";
				Button16.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok16 == 2 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+3";
				Button16.Visible = false;
				g += 3;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok16 == 3 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+4";
				Button16.Visible = false;
				g += 4;
				Label3.Text = Conversions.ToString(g);
			}

			// Codes 4 to 7 add two free games. For example, g = 2 becomes 4, then 3 after the
			// charge.
			if (ok16 == 4 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+2";
				Button16.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok16 == 5 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+2";
				Button16.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok16 == 6 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+2";
				Button16.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok16 == 7 & g > 0)
			{
				Label23.Text = "Free\r\nGames\r\n+2";
				Button16.Visible = false;
				g += 2;
				Label3.Text = Conversions.ToString(g);
			}

			if (ok16 == 8 & g > 0)
			{
				Label23.Text = "Multi\r\nplikator\r\nx1";
				Button16.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok16 == 9 & g > 0)
			{
				Label23.Text = "Multi\r\nplikator\r\nx1";
				Button16.Visible = false;
				M += 1;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok16 == 10 & g > 0)
			{
				Label23.Text = "Multi\r\nplikator\r\nx2";
				Button16.Visible = false;
				M += 2;
				Label5.Text = Conversions.ToString(M);
			}

			// Code 11 adds three to M. For M = 1, M becomes 4, so a later code 21 tile would add
			// 400.
			if (ok16 == 11 & g > 0)
			{
				Label23.Text = "Multi\r\nplikator\r\nx3";
				Button16.Visible = false;
				M += 3;
				Label5.Text = Conversions.ToString(M);
			}

			if (ok16 == 12 & g > 0)
			{
				Label23.Text = "Punkte\r\n+10";
				Button16.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 13 & g > 0)
			{
				Label23.Text = "Punkte\r\n+10";
				Button16.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 14 & g > 0)
			{
				Label23.Text = "Punkte\r\n+10";
				Button16.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 15 & g > 0)
			{
				Label23.Text = "Punkte\r\n+10";
				Button16.Visible = false;
				P += 10 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Codes 16 to 18: twenty points times the current multiplier.
			if (ok16 == 16 & g > 0)
			{
				Label23.Text = "Punkte\r\n+20";
				Button16.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 17 & g > 0)
			{
				Label23.Text = "Punkte\r\n+20";
				Button16.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 18 & g > 0)
			{
				Label23.Text = "Punkte\r\n+20";
				Button16.Visible = false;
				P += 20 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 19 & g > 0)
			{
				Label23.Text = "Punkte\r\n+50";
				Button16.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			if (ok16 == 20 & g > 0)
			{
				Label23.Text = "Punkte\r\n+50";
				Button16.Visible = false;
				P += 50 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Code 21 pays the largest base, 100 times M, like its counterparts in the other three
			// handlers.
			if (ok16 == 21 & g > 0)
			{
				Label23.Text = "Punkte\r\n+100";
				Button16.Visible = false;
				P += 100 * M;
				Label6.Text = Conversions.ToString(P);
			}

			// Charges the game for this click after the prize has been applied.
			if (g > 0)
			{
				g -= 1;
				Label3.Text = Conversions.ToString(g);
			}

			// Disables Button1 to Button21 together once no games remain.
			if (g == 0)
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

			// Returns focus to Button22 so the next input does not go to the hidden tile.
			Button22.Select();
		}
	}
}
