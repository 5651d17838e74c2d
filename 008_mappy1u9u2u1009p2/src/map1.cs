/*
 * Declares the map window's panels, buttons, labels, picture boxes, layout table and timers as
 * internal fields, so that form setup and the tests can read their text, parent and visibility.
 * The constructor builds the window, and Dispose frees its component container.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;

namespace mappy1u9u2u1009p2
{
    public partial class map1 : Form
    {
        // Required designer variable.
        private IContainer components;

        /// <summary>
        /// The control fields have no initializers and stay null until assigned, so this call must
        /// come before any use of them.
        /// </summary>
        public map1()
        {
            InitializeComponent();
        }

        // Fields
        internal Panel Panel1, Panel2, Panel10, Panel8, Panel6, Panel5, Panel4, Panel3, Panel7, Panel9, Panel11, Panel12, Panel13, Panel14;
        /// <summary>
        /// Button numbers don't match placement: the map test expects Button2 inside Panel1, with
        /// 23 buttons visible there.
        /// </summary>
        internal Button Button1, Button33, Button30, Button31, Button32, Button29, Button28, Button27, Button23, Button24;
        internal Button Button25, Button26, Button22, Button16, Button14, Button13, Button12, Button10, Button7, Button6;
        internal Button Button5, Button4, Button3, Button2, Button15, Button11, Button9, Button8, Button37, Button36;
        internal Button Button34, Button20, Button19, Button17, Button18, Button21, Button35, Button38;
        /// <summary>
        /// Labels hold the shown values as exact text, such as a monster's life and attack in
        /// Label1 and the player's life in Label2 inside Panel3. Changing their format breaks the
        /// tests that compare these strings.
        /// </summary>
        internal Label Label60, Label61, Label54, Label55, Label56, Label57, Label58, Label59, Label52, Label53, Label50, Label51;
        internal Label Label46, Label47, Label45, Label38, Label39, Label40, Label41, Label42, Label43, Label44, Label36, Label37;
        internal Label Label33, Label34, Label28, Label29, Label26, Label27, Label24, Label25, Label20, Label21, Label12, Label13;
        internal Label Label10, Label11, Label8, Label9, Label6, Label7, Label4, Label3, Label5, Label1, Label49, Label48;
        internal Label Label32, Label91, Label23, Label22, Label18, Label19, Label17, Label16, Label14, Label15, Label2, Label92;
        internal Label Label30, Label31, Label90, Label89, Label87, Label86, Label85, Label84, Label82, Label78, Label77, Label76;
        internal Label Label75, Label74, Label73, Label72, Label71, Label70, Label69, Label68, Label67, Label35, Label79, Label66;
        internal Label Label65, Label64, Label63, Label62, Label83, Label81, Label80, Label88, Label101, Label100, Label99, Label98;
        internal Label Label97, Label96, Label95, Label94, Label93;
        internal PictureBox PictureBox12, PictureBox1, PictureBox24, PictureBox23, PictureBox8, PictureBox7, PictureBox6, PictureBox5, PictureBox4, PictureBox3, PictureBox2;
        internal TableLayoutPanel TableLayoutPanel1;
        /// <summary>
        /// These are Windows Forms timers, so their Tick handlers run on the UI thread while
        /// enabled and can change controls directly.
        /// </summary>
        internal Timer Timer1, Timer2, tf3, tf4, tf5, tf6, tf7, tf8, tf9, tf10, tf11, tf12;
        internal Timer tf13, tf14, tf15, tf16, tf17, tf18, tf19, tf20, tf21, tf22, tf23, ladt;

        /// <summary>
        /// components is null when no component needed a container, so it is checked first. The
        /// finally block makes base.Dispose run even if freeing the container throws.
        /// </summary>
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try { if (disposing && components != null) components.Dispose(); }
            finally { base.Dispose(disposing); }
        }
    }
}
