using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace FenraLix
{
    public partial class Form1 : Form
    {
        // Required designer variable.
        private IContainer components;

        public Form1()
        {
            Load += new EventHandler(Form1_Load);
            g = 3;
            M = 1;
            P = 0;
            r = new Random();
            ok1 = r.Next(1, 22);
            ok2 = r.Next(1, 22);
            ok3 = r.Next(1, 22);
            ok4 = r.Next(1, 22);
            ok5 = r.Next(1, 22);
            ok6 = r.Next(1, 22);
            ok7 = r.Next(1, 22);
            ok8 = r.Next(1, 22);
            ok9 = r.Next(1, 22);
            ok10 = r.Next(1, 22);
            ok11 = r.Next(1, 22);
            ok12 = r.Next(1, 22);
            ok13 = r.Next(1, 22);
            ok14 = r.Next(1, 22);
            ok15 = r.Next(1, 22);
            ok16 = r.Next(1, 22);
            ok17 = r.Next(1, 22);
            ok18 = r.Next(1, 22);
            ok19 = r.Next(1, 22);
            ok20 = r.Next(1, 22);
            ok21 = r.Next(1, 22);
            InitializeComponent();
        }

        // Fields
        private Panel _Panel1;
        private Label _Label6, _Label7, _Label5, _Label4, _Label3, _Label2, _Label1;
        private Panel _Panel2, _Panel3;
        private Button _Button1;
        private Label _Label8;
        private Panel _Panel23; private Button _Button21; private Label _Label28;
        private Panel _Panel22; private Button _Button20; private Label _Label27;
        private Panel _Panel21; private Button _Button19; private Label _Label26;
        private Panel _Panel20; private Button _Button18; private Label _Label25;
        private Panel _Panel19; private Button _Button17; private Label _Label24;
        private Panel _Panel18; private Button _Button16; private Label _Label23;
        private Panel _Panel17; private Button _Button15; private Label _Label22;
        private Panel _Panel16; private Button _Button14; private Label _Label21;
        private Panel _Panel15; private Button _Button13; private Label _Label20;
        private Panel _Panel14; private Button _Button12; private Label _Label19;
        private Panel _Panel13; private Button _Button11; private Label _Label18;
        private Panel _Panel12; private Button _Button10; private Label _Label17;
        private Panel _Panel11; private Button _Button9; private Label _Label16;
        private Panel _Panel10; private Button _Button8; private Label _Label15;
        private Panel _Panel9; private Button _Button7; private Label _Label14;
        private Panel _Panel8; private Button _Button6; private Label _Label13;
        private Panel _Panel7; private Button _Button5; private Label _Label12;
        private Panel _Panel6; private Button _Button4; private Label _Label11;
        private Panel _Panel5; private Button _Button3; private Label _Label10;
        private Panel _Panel4; private Button _Button2; private Label _Label9;
        private ListBox _ListBox1; private Button _Button22;

        private int g, M, P;
        private Random r;
        private int ok1, ok2, ok3, ok4, ok5, ok6, ok7, ok8, ok9, ok10;
        private int ok11, ok12, ok13, ok14, ok15, ok16, ok17, ok18, ok19, ok20, ok21;

        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try { if (disposing && components != null) components.Dispose(); }
            finally { base.Dispose(disposing); }
        }
    }
}
