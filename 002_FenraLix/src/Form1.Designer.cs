namespace FenraLix
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.Panel1 = new System.Windows.Forms.Panel();
            this.Label6 = new System.Windows.Forms.Label();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this.Label3 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.Panel2 = new System.Windows.Forms.Panel();
            this.Panel23 = new System.Windows.Forms.Panel();
            this.Button21 = new System.Windows.Forms.Button();
            this.Label28 = new System.Windows.Forms.Label();
            this.Panel22 = new System.Windows.Forms.Panel();
            this.Button20 = new System.Windows.Forms.Button();
            this.Label27 = new System.Windows.Forms.Label();
            this.Panel21 = new System.Windows.Forms.Panel();
            this.Button19 = new System.Windows.Forms.Button();
            this.Label26 = new System.Windows.Forms.Label();
            this.Panel20 = new System.Windows.Forms.Panel();
            this.Button18 = new System.Windows.Forms.Button();
            this.Label25 = new System.Windows.Forms.Label();
            this.Panel19 = new System.Windows.Forms.Panel();
            this.Button17 = new System.Windows.Forms.Button();
            this.Label24 = new System.Windows.Forms.Label();
            this.Panel18 = new System.Windows.Forms.Panel();
            this.Button16 = new System.Windows.Forms.Button();
            this.Label23 = new System.Windows.Forms.Label();
            this.Panel17 = new System.Windows.Forms.Panel();
            this.Button15 = new System.Windows.Forms.Button();
            this.Label22 = new System.Windows.Forms.Label();
            this.Panel16 = new System.Windows.Forms.Panel();
            this.Button14 = new System.Windows.Forms.Button();
            this.Label21 = new System.Windows.Forms.Label();
            this.Panel15 = new System.Windows.Forms.Panel();
            this.Button13 = new System.Windows.Forms.Button();
            this.Label20 = new System.Windows.Forms.Label();
            this.Panel14 = new System.Windows.Forms.Panel();
            this.Button12 = new System.Windows.Forms.Button();
            this.Label19 = new System.Windows.Forms.Label();
            this.Panel13 = new System.Windows.Forms.Panel();
            this.Button11 = new System.Windows.Forms.Button();
            this.Label18 = new System.Windows.Forms.Label();
            this.Panel12 = new System.Windows.Forms.Panel();
            this.Button10 = new System.Windows.Forms.Button();
            this.Label17 = new System.Windows.Forms.Label();
            this.Panel11 = new System.Windows.Forms.Panel();
            this.Button9 = new System.Windows.Forms.Button();
            this.Label16 = new System.Windows.Forms.Label();
            this.Panel10 = new System.Windows.Forms.Panel();
            this.Button8 = new System.Windows.Forms.Button();
            this.Label15 = new System.Windows.Forms.Label();
            this.Panel9 = new System.Windows.Forms.Panel();
            this.Button7 = new System.Windows.Forms.Button();
            this.Label14 = new System.Windows.Forms.Label();
            this.Panel8 = new System.Windows.Forms.Panel();
            this.Button6 = new System.Windows.Forms.Button();
            this.Label13 = new System.Windows.Forms.Label();
            this.Panel7 = new System.Windows.Forms.Panel();
            this.Button5 = new System.Windows.Forms.Button();
            this.Label12 = new System.Windows.Forms.Label();
            this.Panel6 = new System.Windows.Forms.Panel();
            this.Button4 = new System.Windows.Forms.Button();
            this.Label11 = new System.Windows.Forms.Label();
            this.Panel5 = new System.Windows.Forms.Panel();
            this.Button3 = new System.Windows.Forms.Button();
            this.Label10 = new System.Windows.Forms.Label();
            this.Panel4 = new System.Windows.Forms.Panel();
            this.Button2 = new System.Windows.Forms.Button();
            this.Label9 = new System.Windows.Forms.Label();
            this.Panel3 = new System.Windows.Forms.Panel();
            this.Button1 = new System.Windows.Forms.Button();
            this.Label8 = new System.Windows.Forms.Label();
            this.ListBox1 = new System.Windows.Forms.ListBox();
            this.Button22 = new System.Windows.Forms.Button();
            this.Panel1.SuspendLayout();
            this.Panel2.SuspendLayout();
            this.Panel23.SuspendLayout();
            this.Panel22.SuspendLayout();
            this.Panel21.SuspendLayout();
            this.Panel20.SuspendLayout();
            this.Panel19.SuspendLayout();
            this.Panel18.SuspendLayout();
            this.Panel17.SuspendLayout();
            this.Panel16.SuspendLayout();
            this.Panel15.SuspendLayout();
            this.Panel14.SuspendLayout();
            this.Panel13.SuspendLayout();
            this.Panel12.SuspendLayout();
            this.Panel11.SuspendLayout();
            this.Panel10.SuspendLayout();
            this.Panel9.SuspendLayout();
            this.Panel8.SuspendLayout();
            this.Panel7.SuspendLayout();
            this.Panel6.SuspendLayout();
            this.Panel5.SuspendLayout();
            this.Panel4.SuspendLayout();
            this.Panel3.SuspendLayout();
            this.SuspendLayout();
            // 
            // Panel1
            // 
            this.Panel1.BackColor = System.Drawing.Color.LimeGreen;
            this.Panel1.BorderStyle = global::System.Windows.Forms.BorderStyle.Fixed3D;
            this.Panel1.Controls.Add(this.Label6);
            this.Panel1.Controls.Add(this.Label7);
            this.Panel1.Controls.Add(this.Label5);
            this.Panel1.Controls.Add(this.Label4);
            this.Panel1.Controls.Add(this.Label3);
            this.Panel1.Controls.Add(this.Label2);
            this.Panel1.Location = new System.Drawing.Point(53, 142);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new System.Drawing.Size(213, 310);
            this.Panel1.TabIndex = 0;
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label6.Location = new System.Drawing.Point(43, 245);
            this.Label6.MinimumSize = new System.Drawing.Size(120, 0);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(120, 39);
            this.Label6.TabIndex = 5;
            this.Label6.Text = "0";
            this.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label7
            // 
            this.Label7.AutoSize = true;
            this.Label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label7.Location = new System.Drawing.Point(28, 206);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(157, 39);
            this.Label7.TabIndex = 4;
            this.Label7.Text = "PUNKTE";
            // 
            // Label5
            // 
            this.Label5.AutoSize = true;
            this.Label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label5.Location = new System.Drawing.Point(45, 158);
            this.Label5.MinimumSize = new System.Drawing.Size(120, 0);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(120, 39);
            this.Label5.TabIndex = 3;
            this.Label5.Text = "1";
            this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label4
            // 
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label4.Location = new System.Drawing.Point(35, 119);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(153, 39);
            this.Label4.TabIndex = 2;
            this.Label4.Text = "MULTIP.";
            // 
            // Label3
            // 
            this.Label3.AutoSize = true;
            this.Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label3.Location = new System.Drawing.Point(45, 67);
            this.Label3.MinimumSize = new System.Drawing.Size(120, 0);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(120, 39);
            this.Label3.TabIndex = 1;
            this.Label3.Text = "3";
            this.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label2.Location = new System.Drawing.Point(36, 28);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(142, 39);
            this.Label2.TabIndex = 0;
            this.Label2.Text = "GAMES";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 48f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.Location = new System.Drawing.Point(51, 23);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(943, 73);
            this.Label1.TabIndex = 1;
            this.Label1.Text = "Operation RENRAVIK Multi Score";
            // 
            // Panel2
            // 
            this.Panel2.BackColor = System.Drawing.Color.SpringGreen;
            this.Panel2.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            this.Panel2.Controls.Add(this.Panel23);
            this.Panel2.Controls.Add(this.Panel22);
            this.Panel2.Controls.Add(this.Panel21);
            this.Panel2.Controls.Add(this.Panel20);
            this.Panel2.Controls.Add(this.Panel19);
            this.Panel2.Controls.Add(this.Panel18);
            this.Panel2.Controls.Add(this.Panel17);
            this.Panel2.Controls.Add(this.Panel16);
            this.Panel2.Controls.Add(this.Panel15);
            this.Panel2.Controls.Add(this.Panel14);
            this.Panel2.Controls.Add(this.Panel13);
            this.Panel2.Controls.Add(this.Panel12);
            this.Panel2.Controls.Add(this.Panel11);
            this.Panel2.Controls.Add(this.Panel10);
            this.Panel2.Controls.Add(this.Panel9);
            this.Panel2.Controls.Add(this.Panel8);
            this.Panel2.Controls.Add(this.Panel7);
            this.Panel2.Controls.Add(this.Panel6);
            this.Panel2.Controls.Add(this.Panel5);
            this.Panel2.Controls.Add(this.Panel4);
            this.Panel2.Controls.Add(this.Panel3);
            this.Panel2.Location = new System.Drawing.Point(330, 142);
            this.Panel2.Name = "Panel2";
            this.Panel2.Size = new System.Drawing.Size(685, 310);
            this.Panel2.TabIndex = 2;
            // 
            // Panel23
            // 
            this.Panel23.Controls.Add(this.Button21);
            this.Panel23.Controls.Add(this.Label28);
            this.Panel23.Location = new System.Drawing.Point(575, 203);
            this.Panel23.Name = "Panel23";
            this.Panel23.Size = new System.Drawing.Size(86, 86);
            this.Panel23.TabIndex = 2;
            // 
            // Button21
            // 
            this.Button21.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button21.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button21.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button21.Location = new System.Drawing.Point(0, 0);
            this.Button21.Name = "Button21";
            this.Button21.Size = new System.Drawing.Size(86, 86);
            this.Button21.TabIndex = 1;
            this.Button21.TabStop = false;
            this.Button21.UseVisualStyleBackColor = true;
            // 
            // Label28
            // 
            this.Label28.AutoSize = true;
            this.Label28.Location = new System.Drawing.Point(8, 8);
            this.Label28.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label28.Name = "Label28";
            this.Label28.Size = new System.Drawing.Size(70, 70);
            this.Label28.TabIndex = 0;
            this.Label28.Text = "Label28";
            this.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel22
            // 
            this.Panel22.Controls.Add(this.Button20);
            this.Panel22.Controls.Add(this.Label27);
            this.Panel22.Location = new System.Drawing.Point(483, 203);
            this.Panel22.Name = "Panel22";
            this.Panel22.Size = new System.Drawing.Size(86, 86);
            this.Panel22.TabIndex = 2;
            // 
            // Button20
            // 
            this.Button20.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button20.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button20.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button20.Location = new System.Drawing.Point(0, 0);
            this.Button20.Name = "Button20";
            this.Button20.Size = new System.Drawing.Size(86, 86);
            this.Button20.TabIndex = 1;
            this.Button20.TabStop = false;
            this.Button20.UseVisualStyleBackColor = true;
            // 
            // Label27
            // 
            this.Label27.AutoSize = true;
            this.Label27.Location = new System.Drawing.Point(8, 8);
            this.Label27.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label27.Name = "Label27";
            this.Label27.Size = new System.Drawing.Size(70, 70);
            this.Label27.TabIndex = 0;
            this.Label27.Text = "Label27";
            this.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel21
            // 
            this.Panel21.Controls.Add(this.Button19);
            this.Panel21.Controls.Add(this.Label26);
            this.Panel21.Location = new System.Drawing.Point(391, 203);
            this.Panel21.Name = "Panel21";
            this.Panel21.Size = new System.Drawing.Size(86, 86);
            this.Panel21.TabIndex = 2;
            // 
            // Button19
            // 
            this.Button19.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button19.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button19.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button19.Location = new System.Drawing.Point(0, 0);
            this.Button19.Name = "Button19";
            this.Button19.Size = new System.Drawing.Size(86, 86);
            this.Button19.TabIndex = 1;
            this.Button19.TabStop = false;
            this.Button19.UseVisualStyleBackColor = true;
            // 
            // Label26
            // 
            this.Label26.AutoSize = true;
            this.Label26.Location = new System.Drawing.Point(8, 8);
            this.Label26.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label26.Name = "Label26";
            this.Label26.Size = new System.Drawing.Size(70, 70);
            this.Label26.TabIndex = 0;
            this.Label26.Text = "Label26";
            this.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel20
            // 
            this.Panel20.Controls.Add(this.Button18);
            this.Panel20.Controls.Add(this.Label25);
            this.Panel20.Location = new System.Drawing.Point(299, 203);
            this.Panel20.Name = "Panel20";
            this.Panel20.Size = new System.Drawing.Size(86, 86);
            this.Panel20.TabIndex = 2;
            // 
            // Button18
            // 
            this.Button18.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button18.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button18.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button18.Location = new System.Drawing.Point(0, 0);
            this.Button18.Name = "Button18";
            this.Button18.Size = new System.Drawing.Size(86, 86);
            this.Button18.TabIndex = 1;
            this.Button18.TabStop = false;
            this.Button18.UseVisualStyleBackColor = true;
            // 
            // Label25
            // 
            this.Label25.AutoSize = true;
            this.Label25.Location = new System.Drawing.Point(8, 8);
            this.Label25.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label25.Name = "Label25";
            this.Label25.Size = new System.Drawing.Size(70, 70);
            this.Label25.TabIndex = 0;
            this.Label25.Text = "Label25";
            this.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel19
            // 
            this.Panel19.Controls.Add(this.Button17);
            this.Panel19.Controls.Add(this.Label24);
            this.Panel19.Location = new System.Drawing.Point(207, 203);
            this.Panel19.Name = "Panel19";
            this.Panel19.Size = new System.Drawing.Size(86, 86);
            this.Panel19.TabIndex = 2;
            // 
            // Button17
            // 
            this.Button17.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button17.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button17.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button17.Location = new System.Drawing.Point(0, 0);
            this.Button17.Name = "Button17";
            this.Button17.Size = new System.Drawing.Size(86, 86);
            this.Button17.TabIndex = 1;
            this.Button17.TabStop = false;
            this.Button17.UseVisualStyleBackColor = true;
            // 
            // Label24
            // 
            this.Label24.AutoSize = true;
            this.Label24.Location = new System.Drawing.Point(8, 8);
            this.Label24.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label24.Name = "Label24";
            this.Label24.Size = new System.Drawing.Size(70, 70);
            this.Label24.TabIndex = 0;
            this.Label24.Text = "Label24";
            this.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel18
            // 
            this.Panel18.Controls.Add(this.Button16);
            this.Panel18.Controls.Add(this.Label23);
            this.Panel18.Location = new System.Drawing.Point(115, 203);
            this.Panel18.Name = "Panel18";
            this.Panel18.Size = new System.Drawing.Size(86, 86);
            this.Panel18.TabIndex = 2;
            // 
            // Button16
            // 
            this.Button16.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button16.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button16.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button16.Location = new System.Drawing.Point(0, 0);
            this.Button16.Name = "Button16";
            this.Button16.Size = new System.Drawing.Size(86, 86);
            this.Button16.TabIndex = 1;
            this.Button16.TabStop = false;
            this.Button16.UseVisualStyleBackColor = true;
            // 
            // Label23
            // 
            this.Label23.AutoSize = true;
            this.Label23.Location = new System.Drawing.Point(8, 8);
            this.Label23.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label23.Name = "Label23";
            this.Label23.Size = new System.Drawing.Size(70, 70);
            this.Label23.TabIndex = 0;
            this.Label23.Text = "Label23";
            this.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel17
            // 
            this.Panel17.Controls.Add(this.Button15);
            this.Panel17.Controls.Add(this.Label22);
            this.Panel17.Location = new System.Drawing.Point(23, 203);
            this.Panel17.Name = "Panel17";
            this.Panel17.Size = new System.Drawing.Size(86, 86);
            this.Panel17.TabIndex = 5;
            // 
            // Button15
            // 
            this.Button15.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button15.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button15.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button15.Location = new System.Drawing.Point(0, 0);
            this.Button15.Name = "Button15";
            this.Button15.Size = new System.Drawing.Size(86, 86);
            this.Button15.TabIndex = 1;
            this.Button15.TabStop = false;
            this.Button15.UseVisualStyleBackColor = true;
            // 
            // Label22
            // 
            this.Label22.AutoSize = true;
            this.Label22.Location = new System.Drawing.Point(8, 8);
            this.Label22.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label22.Name = "Label22";
            this.Label22.Size = new System.Drawing.Size(70, 70);
            this.Label22.TabIndex = 0;
            this.Label22.Text = "Label22";
            this.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel16
            // 
            this.Panel16.Controls.Add(this.Button14);
            this.Panel16.Controls.Add(this.Label21);
            this.Panel16.Location = new System.Drawing.Point(575, 111);
            this.Panel16.Name = "Panel16";
            this.Panel16.Size = new System.Drawing.Size(86, 86);
            this.Panel16.TabIndex = 2;
            // 
            // Button14
            // 
            this.Button14.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button14.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button14.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button14.Location = new System.Drawing.Point(0, 0);
            this.Button14.Name = "Button14";
            this.Button14.Size = new System.Drawing.Size(86, 86);
            this.Button14.TabIndex = 1;
            this.Button14.TabStop = false;
            this.Button14.UseVisualStyleBackColor = true;
            // 
            // Label21
            // 
            this.Label21.AutoSize = true;
            this.Label21.Location = new System.Drawing.Point(8, 8);
            this.Label21.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label21.Name = "Label21";
            this.Label21.Size = new System.Drawing.Size(70, 70);
            this.Label21.TabIndex = 0;
            this.Label21.Text = "Label21";
            this.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel15
            // 
            this.Panel15.Controls.Add(this.Button13);
            this.Panel15.Controls.Add(this.Label20);
            this.Panel15.Location = new System.Drawing.Point(483, 111);
            this.Panel15.Name = "Panel15";
            this.Panel15.Size = new System.Drawing.Size(86, 86);
            this.Panel15.TabIndex = 2;
            // 
            // Button13
            // 
            this.Button13.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button13.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button13.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button13.Location = new System.Drawing.Point(0, 0);
            this.Button13.Name = "Button13";
            this.Button13.Size = new System.Drawing.Size(86, 86);
            this.Button13.TabIndex = 1;
            this.Button13.TabStop = false;
            this.Button13.UseVisualStyleBackColor = true;
            // 
            // Label20
            // 
            this.Label20.AutoSize = true;
            this.Label20.Location = new System.Drawing.Point(8, 8);
            this.Label20.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label20.Name = "Label20";
            this.Label20.Size = new System.Drawing.Size(70, 70);
            this.Label20.TabIndex = 0;
            this.Label20.Text = "Label20";
            this.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel14
            // 
            this.Panel14.Controls.Add(this.Button12);
            this.Panel14.Controls.Add(this.Label19);
            this.Panel14.Location = new System.Drawing.Point(391, 111);
            this.Panel14.Name = "Panel14";
            this.Panel14.Size = new System.Drawing.Size(86, 86);
            this.Panel14.TabIndex = 2;
            // 
            // Button12
            // 
            this.Button12.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button12.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button12.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button12.Location = new System.Drawing.Point(0, 0);
            this.Button12.Name = "Button12";
            this.Button12.Size = new System.Drawing.Size(86, 86);
            this.Button12.TabIndex = 1;
            this.Button12.TabStop = false;
            this.Button12.UseVisualStyleBackColor = true;
            // 
            // Label19
            // 
            this.Label19.AutoSize = true;
            this.Label19.Location = new System.Drawing.Point(8, 8);
            this.Label19.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label19.Name = "Label19";
            this.Label19.Size = new System.Drawing.Size(70, 70);
            this.Label19.TabIndex = 0;
            this.Label19.Text = "Label19";
            this.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel13
            // 
            this.Panel13.Controls.Add(this.Button11);
            this.Panel13.Controls.Add(this.Label18);
            this.Panel13.Location = new System.Drawing.Point(299, 111);
            this.Panel13.Name = "Panel13";
            this.Panel13.Size = new System.Drawing.Size(86, 86);
            this.Panel13.TabIndex = 2;
            // 
            // Button11
            // 
            this.Button11.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button11.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button11.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button11.Location = new System.Drawing.Point(0, 0);
            this.Button11.Name = "Button11";
            this.Button11.Size = new System.Drawing.Size(86, 86);
            this.Button11.TabIndex = 1;
            this.Button11.TabStop = false;
            this.Button11.UseVisualStyleBackColor = true;
            // 
            // Label18
            // 
            this.Label18.AutoSize = true;
            this.Label18.Location = new System.Drawing.Point(8, 8);
            this.Label18.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label18.Name = "Label18";
            this.Label18.Size = new System.Drawing.Size(70, 70);
            this.Label18.TabIndex = 0;
            this.Label18.Text = "Label18";
            this.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel12
            // 
            this.Panel12.Controls.Add(this.Button10);
            this.Panel12.Controls.Add(this.Label17);
            this.Panel12.Location = new System.Drawing.Point(207, 111);
            this.Panel12.Name = "Panel12";
            this.Panel12.Size = new System.Drawing.Size(86, 86);
            this.Panel12.TabIndex = 2;
            // 
            // Button10
            // 
            this.Button10.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button10.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button10.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button10.Location = new System.Drawing.Point(0, 0);
            this.Button10.Name = "Button10";
            this.Button10.Size = new System.Drawing.Size(86, 86);
            this.Button10.TabIndex = 1;
            this.Button10.TabStop = false;
            this.Button10.UseVisualStyleBackColor = true;
            // 
            // Label17
            // 
            this.Label17.AutoSize = true;
            this.Label17.Location = new System.Drawing.Point(8, 8);
            this.Label17.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(70, 70);
            this.Label17.TabIndex = 0;
            this.Label17.Text = "Label17";
            this.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel11
            // 
            this.Panel11.Controls.Add(this.Button9);
            this.Panel11.Controls.Add(this.Label16);
            this.Panel11.Location = new System.Drawing.Point(115, 111);
            this.Panel11.Name = "Panel11";
            this.Panel11.Size = new System.Drawing.Size(86, 86);
            this.Panel11.TabIndex = 2;
            // 
            // Button9
            // 
            this.Button9.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button9.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button9.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button9.Location = new System.Drawing.Point(0, 0);
            this.Button9.Name = "Button9";
            this.Button9.Size = new System.Drawing.Size(86, 86);
            this.Button9.TabIndex = 1;
            this.Button9.TabStop = false;
            this.Button9.UseVisualStyleBackColor = true;
            // 
            // Label16
            // 
            this.Label16.AutoSize = true;
            this.Label16.Location = new System.Drawing.Point(8, 8);
            this.Label16.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(70, 70);
            this.Label16.TabIndex = 0;
            this.Label16.Text = "Label16";
            this.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel10
            // 
            this.Panel10.Controls.Add(this.Button8);
            this.Panel10.Controls.Add(this.Label15);
            this.Panel10.Location = new System.Drawing.Point(23, 111);
            this.Panel10.Name = "Panel10";
            this.Panel10.Size = new System.Drawing.Size(86, 86);
            this.Panel10.TabIndex = 4;
            // 
            // Button8
            // 
            this.Button8.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button8.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button8.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button8.Location = new System.Drawing.Point(0, 0);
            this.Button8.Name = "Button8";
            this.Button8.Size = new System.Drawing.Size(86, 86);
            this.Button8.TabIndex = 1;
            this.Button8.TabStop = false;
            this.Button8.UseVisualStyleBackColor = true;
            // 
            // Label15
            // 
            this.Label15.AutoSize = true;
            this.Label15.Location = new System.Drawing.Point(8, 8);
            this.Label15.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(70, 70);
            this.Label15.TabIndex = 0;
            this.Label15.Text = "Label15";
            this.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel9
            // 
            this.Panel9.Controls.Add(this.Button7);
            this.Panel9.Controls.Add(this.Label14);
            this.Panel9.Location = new System.Drawing.Point(575, 19);
            this.Panel9.Name = "Panel9";
            this.Panel9.Size = new System.Drawing.Size(86, 86);
            this.Panel9.TabIndex = 3;
            // 
            // Button7
            // 
            this.Button7.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button7.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button7.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button7.Location = new System.Drawing.Point(0, 0);
            this.Button7.Name = "Button7";
            this.Button7.Size = new System.Drawing.Size(86, 86);
            this.Button7.TabIndex = 1;
            this.Button7.TabStop = false;
            this.Button7.UseVisualStyleBackColor = true;
            // 
            // Label14
            // 
            this.Label14.AutoSize = true;
            this.Label14.Location = new System.Drawing.Point(8, 8);
            this.Label14.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(70, 70);
            this.Label14.TabIndex = 0;
            this.Label14.Text = "Label14";
            this.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel8
            // 
            this.Panel8.Controls.Add(this.Button6);
            this.Panel8.Controls.Add(this.Label13);
            this.Panel8.Location = new System.Drawing.Point(483, 19);
            this.Panel8.Name = "Panel8";
            this.Panel8.Size = new System.Drawing.Size(86, 86);
            this.Panel8.TabIndex = 2;
            // 
            // Button6
            // 
            this.Button6.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button6.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button6.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button6.Location = new System.Drawing.Point(0, 0);
            this.Button6.Name = "Button6";
            this.Button6.Size = new System.Drawing.Size(86, 86);
            this.Button6.TabIndex = 1;
            this.Button6.TabStop = false;
            this.Button6.UseVisualStyleBackColor = true;
            // 
            // Label13
            // 
            this.Label13.AutoSize = true;
            this.Label13.Location = new System.Drawing.Point(8, 8);
            this.Label13.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label13.Name = "Label13";
            this.Label13.Size = new System.Drawing.Size(70, 70);
            this.Label13.TabIndex = 0;
            this.Label13.Text = "Label13";
            this.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel7
            // 
            this.Panel7.Controls.Add(this.Button5);
            this.Panel7.Controls.Add(this.Label12);
            this.Panel7.Location = new System.Drawing.Point(391, 19);
            this.Panel7.Name = "Panel7";
            this.Panel7.Size = new System.Drawing.Size(86, 86);
            this.Panel7.TabIndex = 2;
            // 
            // Button5
            // 
            this.Button5.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button5.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button5.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button5.Location = new System.Drawing.Point(0, 0);
            this.Button5.Name = "Button5";
            this.Button5.Size = new System.Drawing.Size(86, 86);
            this.Button5.TabIndex = 1;
            this.Button5.TabStop = false;
            this.Button5.UseVisualStyleBackColor = true;
            // 
            // Label12
            // 
            this.Label12.AutoSize = true;
            this.Label12.Location = new System.Drawing.Point(8, 8);
            this.Label12.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(70, 70);
            this.Label12.TabIndex = 0;
            this.Label12.Text = "Label12";
            this.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel6
            // 
            this.Panel6.Controls.Add(this.Button4);
            this.Panel6.Controls.Add(this.Label11);
            this.Panel6.Location = new System.Drawing.Point(299, 19);
            this.Panel6.Name = "Panel6";
            this.Panel6.Size = new System.Drawing.Size(86, 86);
            this.Panel6.TabIndex = 2;
            // 
            // Button4
            // 
            this.Button4.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button4.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button4.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button4.Location = new System.Drawing.Point(0, 0);
            this.Button4.Name = "Button4";
            this.Button4.Size = new System.Drawing.Size(86, 86);
            this.Button4.TabIndex = 1;
            this.Button4.TabStop = false;
            this.Button4.UseVisualStyleBackColor = true;
            // 
            // Label11
            // 
            this.Label11.AutoSize = true;
            this.Label11.Location = new System.Drawing.Point(8, 8);
            this.Label11.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label11.Name = "Label11";
            this.Label11.Size = new System.Drawing.Size(70, 70);
            this.Label11.TabIndex = 0;
            this.Label11.Text = "Label11";
            this.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel5
            // 
            this.Panel5.Controls.Add(this.Button3);
            this.Panel5.Controls.Add(this.Label10);
            this.Panel5.Location = new System.Drawing.Point(207, 19);
            this.Panel5.Name = "Panel5";
            this.Panel5.Size = new System.Drawing.Size(86, 86);
            this.Panel5.TabIndex = 2;
            // 
            // Button3
            // 
            this.Button3.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button3.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button3.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button3.Location = new System.Drawing.Point(0, 0);
            this.Button3.Name = "Button3";
            this.Button3.Size = new System.Drawing.Size(86, 86);
            this.Button3.TabIndex = 1;
            this.Button3.TabStop = false;
            this.Button3.UseVisualStyleBackColor = true;
            // 
            // Label10
            // 
            this.Label10.AutoSize = true;
            this.Label10.Location = new System.Drawing.Point(8, 8);
            this.Label10.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label10.Name = "Label10";
            this.Label10.Size = new System.Drawing.Size(70, 70);
            this.Label10.TabIndex = 0;
            this.Label10.Text = "Label10";
            this.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel4
            // 
            this.Panel4.Controls.Add(this.Button2);
            this.Panel4.Controls.Add(this.Label9);
            this.Panel4.Location = new System.Drawing.Point(115, 19);
            this.Panel4.Name = "Panel4";
            this.Panel4.Size = new System.Drawing.Size(86, 86);
            this.Panel4.TabIndex = 1;
            // 
            // Button2
            // 
            this.Button2.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button2.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button2.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button2.Location = new System.Drawing.Point(0, 0);
            this.Button2.Name = "Button2";
            this.Button2.Size = new System.Drawing.Size(86, 86);
            this.Button2.TabIndex = 1;
            this.Button2.TabStop = false;
            this.Button2.UseVisualStyleBackColor = true;
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.Location = new System.Drawing.Point(8, 8);
            this.Label9.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(70, 70);
            this.Label9.TabIndex = 0;
            this.Label9.Text = "Label9";
            this.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Panel3
            // 
            this.Panel3.Controls.Add(this.Button1);
            this.Panel3.Controls.Add(this.Label8);
            this.Panel3.Location = new System.Drawing.Point(23, 19);
            this.Panel3.Name = "Panel3";
            this.Panel3.Size = new System.Drawing.Size(86, 86);
            this.Panel3.TabIndex = 0;
            // 
            // Button1
            // 
            this.Button1.BackgroundImage = global::FenraLix.My.Resources.Resources.Operation_Renravik;
            this.Button1.BackgroundImageLayout = global::System.Windows.Forms.ImageLayout.Stretch;
            this.Button1.Cursor = global::System.Windows.Forms.Cursors.Hand;
            this.Button1.Location = new System.Drawing.Point(0, 0);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(86, 86);
            this.Button1.TabIndex = 1;
            this.Button1.TabStop = false;
            this.Button1.UseVisualStyleBackColor = true;
            // 
            // Label8
            // 
            this.Label8.AutoSize = true;
            this.Label8.Location = new System.Drawing.Point(8, 8);
            this.Label8.MinimumSize = new System.Drawing.Size(70, 70);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(70, 70);
            this.Label8.TabIndex = 0;
            this.Label8.Text = "Label8";
            this.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // ListBox1
            // 
            this.ListBox1.FormattingEnabled = true;
            this.ListBox1.Items.AddRange(new object[]
                    {
                        "G3",
                        "G3",
                        "G4",
                        "G2",
                        "G2",
                        "G2",
                        "G2",
                        "M1",
                        "M1",
                        "M2",
                        "M3",
                        "P10",
                        "P10",
                        "P10",
                        "P10",
                        "P20",
                        "P20",
                        "P20",
                        "P50",
                        "P50",
                        "P100"});
            this.ListBox1.Location = new System.Drawing.Point(12, 122);
            this.ListBox1.Name = "ListBox1";
            this.ListBox1.Size = new System.Drawing.Size(30, 17);
            this.ListBox1.TabIndex = 3;
            this.ListBox1.Visible = false;
            // 
            // Button22
            // 
            this.Button22.Location = new System.Drawing.Point(12, 145);
            this.Button22.Name = "Button22";
            this.Button22.Size = new System.Drawing.Size(22, 23);
            this.Button22.TabIndex = 4;
            this.Button22.Text = "Button22";
            this.Button22.UseVisualStyleBackColor = true;
            this.Button22.Visible = false;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.AutoSizeMode = global::System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.BackColor = System.Drawing.Color.MediumSeaGreen;
            this.ClientSize = new System.Drawing.Size(1072, 500);
            this.Controls.Add(this.Button22);
            this.Controls.Add(this.ListBox1);
            this.Controls.Add(this.Panel2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.Panel1);
            this.MaximizeBox = false;
            this.Name = "Form1";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Operation RENRAVIK - Multi Score";
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.Panel2.ResumeLayout(false);
            this.Panel23.ResumeLayout(false);
            this.Panel23.PerformLayout();
            this.Panel22.ResumeLayout(false);
            this.Panel22.PerformLayout();
            this.Panel21.ResumeLayout(false);
            this.Panel21.PerformLayout();
            this.Panel20.ResumeLayout(false);
            this.Panel20.PerformLayout();
            this.Panel19.ResumeLayout(false);
            this.Panel19.PerformLayout();
            this.Panel18.ResumeLayout(false);
            this.Panel18.PerformLayout();
            this.Panel17.ResumeLayout(false);
            this.Panel17.PerformLayout();
            this.Panel16.ResumeLayout(false);
            this.Panel16.PerformLayout();
            this.Panel15.ResumeLayout(false);
            this.Panel15.PerformLayout();
            this.Panel14.ResumeLayout(false);
            this.Panel14.PerformLayout();
            this.Panel13.ResumeLayout(false);
            this.Panel13.PerformLayout();
            this.Panel12.ResumeLayout(false);
            this.Panel12.PerformLayout();
            this.Panel11.ResumeLayout(false);
            this.Panel11.PerformLayout();
            this.Panel10.ResumeLayout(false);
            this.Panel10.PerformLayout();
            this.Panel9.ResumeLayout(false);
            this.Panel9.PerformLayout();
            this.Panel8.ResumeLayout(false);
            this.Panel8.PerformLayout();
            this.Panel7.ResumeLayout(false);
            this.Panel7.PerformLayout();
            this.Panel6.ResumeLayout(false);
            this.Panel6.PerformLayout();
            this.Panel5.ResumeLayout(false);
            this.Panel5.PerformLayout();
            this.Panel4.ResumeLayout(false);
            this.Panel4.PerformLayout();
            this.Panel3.ResumeLayout(false);
            this.Panel3.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
