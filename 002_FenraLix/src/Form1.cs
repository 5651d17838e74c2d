/*
 * Builds a Windows Forms window whose constructor fills a few form-level integers and twenty-one
 * random values before the designer setup runs. Each control is reached through an internal
 * property whose setter takes a lock on the form instance. For Button1 through Button21, the
 * setter also moves a Click subscription from the old button to the new one, so the event wiring
 * follows whichever button is currently assigned. Button22 and ListBox1 get no handler through
 * their setters. Dispose releases the designer container before handing off to the base form.
 */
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

        /// <summary>
        /// Work happens in a fixed order: the Load subscription, then the numeric fields, then the
        /// random draws, and only then InitializeComponent. So every field already holds its
        /// starting value before InitializeComponent runs and before Load can fire.
        /// </summary>
        public Form1()
        {
            // Load is raised later, just before the form is first shown. By then the handler sees
            // the random values drawn below rather than zeros.
            Load += new EventHandler(Form1_Load);
            // These are starting values only: g begins at 3, M at 1 and P at 0. Every new form
            // starts from these three numbers.
            g = 3;
            M = 1;
            P = 0;
            // There is one Random per form. All twenty-one draws below come from this single
            // generator in sequence, with no reseeding between calls.
            r = new Random();
            // Next(1, 22) excludes its upper bound, so each value lands in 1 to 21 inclusive. A
            // draw can return 1 or 21 but never 0 or 22.
            ok1 = r.Next(1, 22);
            // The draws are independent, so duplicates are possible: ok1 and ok2 may both come out
            // as 14. Nothing here forces the twenty-one values to be distinct or to cover 1 to 21.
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
            // ok21 is the last draw. Nothing loops over these fields, so adding or removing one
            // means editing both this list and the declarations further down.
            ok21 = r.Next(1, 22);
            // This runs last so the designer setup sees the fields already filled. Moving it above
            // the draws would let anything it triggers read the default zeros.
            InitializeComponent();
        }

        // Fields
        private Panel _Panel1;
        /// <summary>
        /// These are the backing fields for the controls. Assign through the matching properties
        /// instead, because only the property setters for Button1 to Button21 attach Click
        /// handlers; writing a button field directly leaves that button unsubscribed.
        /// </summary>
        private Label _Label6, _Label7, _Label5, _Label4, _Label3, _Label2, _Label1;
        private Panel _Panel2, _Panel3;
        private Button _Button1;
        private Label _Label8;
        /// <summary>
        /// From here each line declares one panel, one button and one label together, but the
        /// numbers are offset. Panel k sits with Button k-2 and Label k+5, so Panel23 is with
        /// Button21 and Label28, and Panel4 with Button2 and Label9.
        /// </summary>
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
        /// <summary>
        /// ListBox1 and Button22 stand outside the three-per-line groups above. Their properties
        /// attach no events.
        /// </summary>
        private ListBox _ListBox1; private Button _Button22;

        // Controls (WithEvents)
        internal virtual Panel Panel1 { get { return _Panel1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel1 = value; } }
        /// <summary>
        /// This is a plain property: the getter returns the field, and the Synchronized setter
        /// locks on this form. Assignments through any synchronized setter of the same form
        /// therefore run one at a time.
        /// </summary>
        internal virtual Panel Panel2 { get { return _Panel2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel2 = value; } }
        internal virtual Panel Panel3 { get { return _Panel3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel3 = value; } }
        internal virtual Panel Panel4 { get { return _Panel4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel4 = value; } }
        internal virtual Panel Panel5 { get { return _Panel5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel5 = value; } }
        internal virtual Panel Panel6 { get { return _Panel6; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel6 = value; } }
        internal virtual Panel Panel7 { get { return _Panel7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel7 = value; } }
        internal virtual Panel Panel8 { get { return _Panel8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel8 = value; } }
        internal virtual Panel Panel9 { get { return _Panel9; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel9 = value; } }
        internal virtual Panel Panel10 { get { return _Panel10; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel10 = value; } }
        internal virtual Panel Panel11 { get { return _Panel11; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel11 = value; } }
        internal virtual Panel Panel12 { get { return _Panel12; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel12 = value; } }
        internal virtual Panel Panel13 { get { return _Panel13; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel13 = value; } }
        internal virtual Panel Panel14 { get { return _Panel14; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel14 = value; } }
        internal virtual Panel Panel15 { get { return _Panel15; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel15 = value; } }
        internal virtual Panel Panel16 { get { return _Panel16; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel16 = value; } }
        internal virtual Panel Panel17 { get { return _Panel17; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel17 = value; } }
        internal virtual Panel Panel18 { get { return _Panel18; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel18 = value; } }
        internal virtual Panel Panel19 { get { return _Panel19; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel19 = value; } }
        internal virtual Panel Panel20 { get { return _Panel20; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel20 = value; } }
        internal virtual Panel Panel21 { get { return _Panel21; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel21 = value; } }
        internal virtual Panel Panel22 { get { return _Panel22; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel22 = value; } }
        internal virtual Panel Panel23 { get { return _Panel23; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Panel23 = value; } }
        /// <summary>
        /// Labels 1 to 28 follow the same plain pattern as the panels: no events, just a locked
        /// store into the backing field.
        /// </summary>
        internal virtual Label Label1 { get { return _Label1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label1 = value; } }
        internal virtual Label Label2 { get { return _Label2; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label2 = value; } }
        internal virtual Label Label3 { get { return _Label3; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label3 = value; } }
        internal virtual Label Label4 { get { return _Label4; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label4 = value; } }
        internal virtual Label Label5 { get { return _Label5; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label5 = value; } }
        internal virtual Label Label6 { get { return _Label6; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label6 = value; } }
        internal virtual Label Label7 { get { return _Label7; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label7 = value; } }
        internal virtual Label Label8 { get { return _Label8; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label8 = value; } }
        internal virtual Label Label9 { get { return _Label9; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label9 = value; } }
        internal virtual Label Label10 { get { return _Label10; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label10 = value; } }
        internal virtual Label Label11 { get { return _Label11; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label11 = value; } }
        internal virtual Label Label12 { get { return _Label12; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label12 = value; } }
        internal virtual Label Label13 { get { return _Label13; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label13 = value; } }
        internal virtual Label Label14 { get { return _Label14; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label14 = value; } }
        internal virtual Label Label15 { get { return _Label15; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label15 = value; } }
        internal virtual Label Label16 { get { return _Label16; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label16 = value; } }
        internal virtual Label Label17 { get { return _Label17; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label17 = value; } }
        internal virtual Label Label18 { get { return _Label18; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label18 = value; } }
        internal virtual Label Label19 { get { return _Label19; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label19 = value; } }
        internal virtual Label Label20 { get { return _Label20; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label20 = value; } }
        internal virtual Label Label21 { get { return _Label21; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label21 = value; } }
        internal virtual Label Label22 { get { return _Label22; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label22 = value; } }
        internal virtual Label Label23 { get { return _Label23; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label23 = value; } }
        internal virtual Label Label24 { get { return _Label24; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label24 = value; } }
        internal virtual Label Label25 { get { return _Label25; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label25 = value; } }
        internal virtual Label Label26 { get { return _Label26; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label26 = value; } }
        internal virtual Label Label27 { get { return _Label27; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label27 = value; } }
        internal virtual Label Label28 { get { return _Label28; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Label28 = value; } }
        /// <summary>
        /// Button1 to Button21 share one setter shape. It keeps exactly one Click subscription on
        /// the current button and removes it from a replaced one.
        /// </summary>
        internal virtual Button Button1
        {
            get { return _Button1; }
            // The lock covers the whole detach, store and attach sequence. Two assignments through
            // this setter cannot interleave between the removal from the old button and the
            // addition to the new one.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate is built on each call. Removal still works because delegates
                // compare equal when they point at the same method on the same target, so the
                // removal below finds the one added on the previous assignment.
                EventHandler handler = new EventHandler(Button1_Click);
                // Detaching first matters: if the old button stays alive somewhere, clicking it
                // would otherwise still run Button1_Click on this form. The null check covers the
                // first assignment, when the field is still empty.
                if (_Button1 != null) _Button1.Click -= handler;
                // Reassigning the same button is harmless: the handler is removed, the same
                // instance is stored, and the handler is added back, so the subscription count
                // stays at one.
                _Button1 = value;
                // Assigning null only detaches, leaving the form with no Button1 and no
                // subscription.
                if (_Button1 != null) _Button1.Click += handler;
            }
        }
        /// <summary>
        /// This follows the same pattern as Button1, bound to Button2_Click. Each button in this
        /// run pairs with the handler of its own number, so Button7 goes to Button7_Click.
        /// </summary>
        internal virtual Button Button2
        {
            get { return _Button2; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button2_Click);
                if (_Button2 != null) _Button2.Click -= handler;
                _Button2 = value;
                if (_Button2 != null) _Button2.Click += handler;
            }
        }
        internal virtual Button Button3
        {
            get { return _Button3; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button3_Click);
                if (_Button3 != null) _Button3.Click -= handler;
                _Button3 = value;
                if (_Button3 != null) _Button3.Click += handler;
            }
        }
        internal virtual Button Button4
        {
            get { return _Button4; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button4_Click);
                if (_Button4 != null) _Button4.Click -= handler;
                _Button4 = value;
                if (_Button4 != null) _Button4.Click += handler;
            }
        }
        internal virtual Button Button5
        {
            get { return _Button5; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button5_Click);
                if (_Button5 != null) _Button5.Click -= handler;
                _Button5 = value;
                if (_Button5 != null) _Button5.Click += handler;
            }
        }
        internal virtual Button Button6
        {
            get { return _Button6; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button6_Click);
                if (_Button6 != null) _Button6.Click -= handler;
                _Button6 = value;
                if (_Button6 != null) _Button6.Click += handler;
            }
        }
        internal virtual Button Button7
        {
            get { return _Button7; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button7_Click);
                if (_Button7 != null) _Button7.Click -= handler;
                _Button7 = value;
                if (_Button7 != null) _Button7.Click += handler;
            }
        }
        internal virtual Button Button8
        {
            get { return _Button8; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button8_Click);
                if (_Button8 != null) _Button8.Click -= handler;
                _Button8 = value;
                if (_Button8 != null) _Button8.Click += handler;
            }
        }
        internal virtual Button Button9
        {
            get { return _Button9; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button9_Click);
                if (_Button9 != null) _Button9.Click -= handler;
                _Button9 = value;
                if (_Button9 != null) _Button9.Click += handler;
            }
        }
        /// <summary>
        /// Button10 uses the identical detach, store and attach sequence. Changing the pattern
        /// means changing all twenty-one setters, since no shared helper exists.
        /// </summary>
        internal virtual Button Button10
        {
            get { return _Button10; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button10_Click);
                if (_Button10 != null) _Button10.Click -= handler;
                _Button10 = value;
                if (_Button10 != null) _Button10.Click += handler;
            }
        }
        internal virtual Button Button11
        {
            get { return _Button11; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button11_Click);
                if (_Button11 != null) _Button11.Click -= handler;
                _Button11 = value;
                if (_Button11 != null) _Button11.Click += handler;
            }
        }
        internal virtual Button Button12
        {
            get { return _Button12; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button12_Click);
                if (_Button12 != null) _Button12.Click -= handler;
                _Button12 = value;
                if (_Button12 != null) _Button12.Click += handler;
            }
        }
        internal virtual Button Button13
        {
            get { return _Button13; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button13_Click);
                if (_Button13 != null) _Button13.Click -= handler;
                _Button13 = value;
                if (_Button13 != null) _Button13.Click += handler;
            }
        }
        internal virtual Button Button14
        {
            get { return _Button14; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button14_Click);
                if (_Button14 != null) _Button14.Click -= handler;
                _Button14 = value;
                if (_Button14 != null) _Button14.Click += handler;
            }
        }
        internal virtual Button Button15
        {
            get { return _Button15; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button15_Click);
                if (_Button15 != null) _Button15.Click -= handler;
                _Button15 = value;
                if (_Button15 != null) _Button15.Click += handler;
            }
        }
        internal virtual Button Button16
        {
            get { return _Button16; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button16_Click);
                if (_Button16 != null) _Button16.Click -= handler;
                _Button16 = value;
                if (_Button16 != null) _Button16.Click += handler;
            }
        }
        internal virtual Button Button17
        {
            get { return _Button17; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button17_Click);
                if (_Button17 != null) _Button17.Click -= handler;
                _Button17 = value;
                if (_Button17 != null) _Button17.Click += handler;
            }
        }
        internal virtual Button Button18
        {
            get { return _Button18; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button18_Click);
                if (_Button18 != null) _Button18.Click -= handler;
                _Button18 = value;
                if (_Button18 != null) _Button18.Click += handler;
            }
        }
        internal virtual Button Button19
        {
            get { return _Button19; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button19_Click);
                if (_Button19 != null) _Button19.Click -= handler;
                _Button19 = value;
                if (_Button19 != null) _Button19.Click += handler;
            }
        }
        internal virtual Button Button20
        {
            get { return _Button20; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button20_Click);
                if (_Button20 != null) _Button20.Click -= handler;
                _Button20 = value;
                if (_Button20 != null) _Button20.Click += handler;
            }
        }
        /// <summary>
        /// Button21 is the last button whose setter wires a Click handler.
        /// </summary>
        internal virtual Button Button21
        {
            get { return _Button21; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(Button21_Click);
                if (_Button21 != null) _Button21.Click -= handler;
                _Button21 = value;
                if (_Button21 != null) _Button21.Click += handler;
            }
        }
        /// <summary>
        /// Unlike Button1 to Button21, this setter only stores the field and attaches no Click
        /// handler.
        /// </summary>
        internal virtual Button Button22 { get { return _Button22; } [MethodImpl(MethodImplOptions.Synchronized)] set { _Button22 = value; } }
        /// <summary>
        /// ListBox1 likewise gets no event wiring from its setter.
        /// </summary>
        internal virtual ListBox ListBox1 { get { return _ListBox1; } [MethodImpl(MethodImplOptions.Synchronized)] set { _ListBox1 = value; } }

        /// <summary>
        /// None of these fields has an initializer, so each holds 0 until the constructor sets it.
        /// The constructor does that before InitializeComponent.
        /// </summary>
        private int g, M, P;
        /// <summary>
        /// The generator is stored on the form, so it outlives the constructor, and any further
        /// draws on r continue the same sequence.
        /// </summary>
        private Random r;
        /// <summary>
        /// These are twenty-one separate ints rather than an array, one per draw. Each holds a
        /// value from 1 to 21 once construction finishes.
        /// </summary>
        private int ok1, ok2, ok3, ok4, ok5, ok6, ok7, ok8, ok9, ok10;
        /// <summary>
        /// The bound 22 is repeated literally in every Next call. Changing the range means editing
        /// all twenty-one calls.
        /// </summary>
        private int ok11, ok12, ok13, ok14, ok15, ok16, ok17, ok18, ok19, ok20, ok21;

        /// <summary>
        /// DebuggerNonUserCode marks this method as non-user code, so the debugger steps over it
        /// when Just My Code is enabled.
        /// </summary>
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // components is disposed only when disposing is true, meaning a call from Dispose
            // rather than from the finalizer, and only if it is not null. The finally block makes
            // base.Dispose run even if that throws, so the form and its child controls are still
            // released.
            try { if (disposing && components != null) components.Dispose(); }
            finally { base.Dispose(disposing); }
        }
    }
}
