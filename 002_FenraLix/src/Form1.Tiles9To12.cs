/*
 * Handles clicks on tiles 9 to 12 of a grid of 21 hidden-prize buttons. Each handler maps its own
 * prize code (ok9 to ok12, with branches for codes 1 to 21) to a reward, and writes the reward
 * text on the label paired with that tile. All four handlers share the form's counters g
 * (remaining games), M (multiplier) and P (points), and refresh Label3, Label5 and Label6 right
 * after changing them. Each click applies the reward while g is still positive, then spends one
 * game, and locks every tile once g reaches zero. The handlers only read the prize codes and never
 * change them.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace FenraLix
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Reveals tile 9. At most one branch fires, because ok9 holds a single value and no branch
        /// changes it. Codes 1–7 add free games (3,3,4,2,2,2,2) and codes 8–11 raise the multiplier
        /// (1,1,2,3). Codes 12–21 add points scaled by M (10 for four codes, 20 for three, 50 for
        /// two, 100 for one). Example: ok9 = 3 with g = 2 gives g = 6, and the spend step then
        /// leaves 5.
        /// </summary>
        private void Button9_Click(object sender, System.EventArgs e)
        {
            // The g > 0 guard means a click with g at zero or below reveals nothing; only the
            // final lock and focus steps still run.
            if (ok9 == 1 && g > 0)
            {
                // The "\r\n" pieces split the prize text over three lines. Hiding Button9 takes
                // the tile out of play, so it cannot be clicked and claimed twice.
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button9.Visible = false;
                // Free games are added before the per-click decrement below. A tile picked with g
                // = 1 therefore ends at 1 + 3 − 1 = 3 instead of ending the round.
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            // From here on the branches use the non-short-circuit & while the first uses &&. With
            // two plain int comparisons, both forms give the same result.
            if (ok9 == 2 & g > 0)
            {
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button9.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok9 == 3 & g > 0)
            {
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+4";
                Button9.Visible = false;
                g += 4;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok9 == 4 & g > 0)
            {
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button9.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok9 == 5 & g > 0)
            {
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button9.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok9 == 6 & g > 0)
            {
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button9.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok9 == 7 & g > 0)
            {
                Label16.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button9.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            // Codes 8 and 9 both add 1 to M. The label shows the increment, while Label5 shows the
            // new total.
            if (ok9 == 8 & g > 0)
            {
                Label16.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button9.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok9 == 9 & g > 0)
            {
                Label16.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button9.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok9 == 10 & g > 0)
            {
                Label16.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x2";
                Button9.Visible = false;
                M += 2;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok9 == 11 & g > 0)
            {
                Label16.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x3";
                Button9.Visible = false;
                M += 3;
                Label5.Text = Conversions.ToString(M);
            }

            // Points are scaled by M as it stands at this click, so multiplier tiles only raise
            // points from tiles picked after them. Example: with M = 3 this adds 30 to P.
            if (ok9 == 12 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+10";
                Button9.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 13 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+10";
                Button9.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 14 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+10";
                Button9.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 15 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+10";
                Button9.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 16 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+20";
                Button9.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 17 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+20";
                Button9.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 18 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+20";
                Button9.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 19 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+50";
                Button9.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 20 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+50";
                Button9.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok9 == 21 & g > 0)
            {
                Label16.Text = "Punkte" + "\r\n" + "+100";
                Button9.Visible = false;
                // This is the largest single prize; with M = 2 it adds 200 to P.
                P += 100 * M;
                Label6.Text = Conversions.ToString(P);
            }

            // Every click costs one game, whether or not ok9 matched a code. An unmatched code
            // leaves Button9 visible and Label16 unchanged.
            if (g > 0)
            {
                g -= 1;
                Label3.Text = Conversions.ToString(g);
            }

            // Reaching zero disables all 21 tiles, including ones already hidden, so no tile
            // handler can fire again through a click.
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

            // Focus moves to Button22 after every click. That button is not among the 21 tiles, so
            // keyboard focus does not stay on a tile that may now be hidden or disabled.
            Button22.Select();
        }

        /// <summary>
        /// Uses the same scheme as Button9_Click, but reads ok10 and writes to Label17. A change to
        /// the prize table has to be repeated in all four handlers here to keep the tiles equal.
        /// </summary>
        private void Button10_Click(object sender, System.EventArgs e)
        {
            // ok10 = 1 and ok10 = 2 give identical rewards. Across the table, two codes give +3
            // free games and one gives +4.
            if (ok10 == 1 && g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button10.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok10 == 2 & g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button10.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok10 == 3 & g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+4";
                Button10.Visible = false;
                g += 4;
                Label3.Text = Conversions.ToString(g);
            }

            // Codes 4 to 7 all add 2 games; with g = 5 on entry, a click here ends at 5 + 2 − 1 =
            // 6.
            if (ok10 == 4 & g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button10.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok10 == 5 & g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button10.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok10 == 6 & g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button10.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok10 == 7 & g > 0)
            {
                Label17.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button10.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            // The multiplier is cumulative. Picking codes 10 and then 11 on two tiles raises M by
            // 2 + 3 = 5 in total.
            if (ok10 == 8 & g > 0)
            {
                Label17.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button10.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok10 == 9 & g > 0)
            {
                Label17.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button10.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok10 == 10 & g > 0)
            {
                Label17.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x2";
                Button10.Visible = false;
                M += 2;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok10 == 11 & g > 0)
            {
                Label17.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x3";
                Button10.Visible = false;
                M += 3;
                Label5.Text = Conversions.ToString(M);
            }

            // Codes 12 to 15 all pay 10 × M: 10 points with M = 1, or 40 with M = 4.
            if (ok10 == 12 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+10";
                Button10.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 13 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+10";
                Button10.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 14 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+10";
                Button10.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 15 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+10";
                Button10.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 16 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+20";
                Button10.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 17 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+20";
                Button10.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 18 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+20";
                Button10.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 19 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+50";
                Button10.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 20 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+50";
                Button10.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok10 == 21 & g > 0)
            {
                Label17.Text = "Punkte" + "\r\n" + "+100";
                Button10.Visible = false;
                // Label6 is refreshed from P at once, so the display matches the field after every
                // points reward.
                P += 100 * M;
                Label6.Text = Conversions.ToString(P);
            }

            // The decrement comes after all reward branches. A free-games reward is therefore
            // counted before the game is spent, and this step never takes g below zero.
            if (g > 0)
            {
                g -= 1;
                Label3.Text = Conversions.ToString(g);
            }

            // This check runs after the decrement. With g = 1 on entry and a points tile, g
            // becomes 0 here and the grid locks at once.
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

            // The same focus move as in the other handlers, run on every path through the method.
            Button22.Select();
        }

        /// <summary>
        /// Handles tile 11: Label18 shows the prize and Button11 is hidden. The reward rules, spend
        /// step and lock step match those of tiles 9, 10 and 12.
        /// </summary>
        private void Button11_Click(object sender, System.EventArgs e)
        {
            // A code of 0, or any value above 21, matches no branch. The tile then stays visible
            // and Label18 keeps its text, yet the click still costs a game below.
            if (ok11 == 1 && g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button11.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok11 == 2 & g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button11.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            // This is the only +4 free-games code; with g = 3 on entry, g goes to 7 and then 6.
            if (ok11 == 3 & g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+4";
                Button11.Visible = false;
                g += 4;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok11 == 4 & g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button11.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok11 == 5 & g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button11.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok11 == 6 & g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button11.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok11 == 7 & g > 0)
            {
                Label18.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button11.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            // For codes 8 to 11 the labels read x1, x1, x2, x3, which match the amounts added to
            // M.
            if (ok11 == 8 & g > 0)
            {
                Label18.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button11.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok11 == 9 & g > 0)
            {
                Label18.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button11.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok11 == 10 & g > 0)
            {
                Label18.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x2";
                Button11.Visible = false;
                M += 2;
                Label5.Text = Conversions.ToString(M);
            }

            // With M = 2 before this tile, M becomes 5, so a later +20 tile adds 100 points.
            if (ok11 == 11 & g > 0)
            {
                Label18.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x3";
                Button11.Visible = false;
                M += 3;
                Label5.Text = Conversions.ToString(M);
            }

            // Points use M at click time; a multiplier found later does not rescale points already
            // in P.
            if (ok11 == 12 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+10";
                Button11.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 13 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+10";
                Button11.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 14 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+10";
                Button11.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 15 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+10";
                Button11.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 16 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+20";
                Button11.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 17 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+20";
                Button11.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 18 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+20";
                Button11.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 19 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+50";
                Button11.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok11 == 20 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+50";
                Button11.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            // Pays 100 × M points; with M = 5 from earlier multipliers this adds 500.
            if (ok11 == 21 & g > 0)
            {
                Label18.Text = "Punkte" + "\r\n" + "+100";
                Button11.Visible = false;
                P += 100 * M;
                Label6.Text = Conversions.ToString(P);
            }

            // The game is spent only while g is positive, which keeps this step from pushing g
            // below zero.
            if (g > 0)
            {
                g -= 1;
                Label3.Text = Conversions.ToString(g);
            }

            // This lock is what ends the round; nothing in this handler enables the tiles again.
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

            // Keeps keyboard focus off the tiles after each click.
            Button22.Select();
        }

        /// <summary>
        /// Handles tile 12, writing to Label19. Each handler updates g, M and P directly, so the
        /// order in which tiles are clicked decides the final score.
        /// </summary>
        private void Button12_Click(object sender, System.EventArgs e)
        {
            // The branches run free games first, then multipliers, then points; only the one
            // matching ok12 fires.
            if (ok12 == 1 && g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button12.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok12 == 2 & g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+3";
                Button12.Visible = false;
                g += 3;
                Label3.Text = Conversions.ToString(g);
            }

            // Adds 4 free games. Label3 is updated here and again after the decrement below.
            if (ok12 == 3 & g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+4";
                Button12.Visible = false;
                g += 4;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok12 == 4 & g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button12.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok12 == 5 & g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button12.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok12 == 6 & g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button12.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            if (ok12 == 7 & g > 0)
            {
                Label19.Text = "Free" + "\r\n" + "Games" + "\r\n" + "+2";
                Button12.Visible = false;
                g += 2;
                Label3.Text = Conversions.ToString(g);
            }

            // Adds to M and shows it in Label5 without touching P, so the multiplier pays off only
            // on later point tiles.
            if (ok12 == 8 & g > 0)
            {
                Label19.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button12.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok12 == 9 & g > 0)
            {
                Label19.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x1";
                Button12.Visible = false;
                M += 1;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok12 == 10 & g > 0)
            {
                Label19.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x2";
                Button12.Visible = false;
                M += 2;
                Label5.Text = Conversions.ToString(M);
            }

            if (ok12 == 11 & g > 0)
            {
                Label19.Text = "Multi" + "\r\n" + "plikator" + "\r\n" + "x3";
                Button12.Visible = false;
                M += 3;
                Label5.Text = Conversions.ToString(M);
            }

            // Example: with M = 3 and ok12 = 14, P grows by 30.
            if (ok12 == 12 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+10";
                Button12.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 13 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+10";
                Button12.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 14 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+10";
                Button12.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 15 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+10";
                Button12.Visible = false;
                P += 10 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 16 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+20";
                Button12.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 17 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+20";
                Button12.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 18 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+20";
                Button12.Visible = false;
                P += 20 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 19 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+50";
                Button12.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            if (ok12 == 20 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+50";
                Button12.Visible = false;
                P += 50 * M;
                Label6.Text = Conversions.ToString(P);
            }

            // This is the top prize: Label19 shows +100, while P actually gains 100 × M.
            if (ok12 == 21 & g > 0)
            {
                Label19.Text = "Punkte" + "\r\n" + "+100";
                Button12.Visible = false;
                P += 100 * M;
                Label6.Text = Conversions.ToString(P);
            }

            // Leaves g unchanged when it is already zero or negative.
            if (g > 0)
            {
                g -= 1;
                Label3.Text = Conversions.ToString(g);
            }

            // With g = 1 and a multiplier tile, g reaches 0 and all tiles lock, so that multiplier
            // never scales any points.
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

            // Focus goes to Button22 in every case, even when no reward branch fired.
            Button22.Select();
        }
    }
}
