#pragma warning disable CS1591

using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace mappy1u9u2u1009p2
{
    public partial class map1 : System.Windows.Forms.Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(map1));
            Button1 = new System.Windows.Forms.Button();
            Panel1 = new System.Windows.Forms.Panel();
            Label60 = new System.Windows.Forms.Label();
            Button33 = new System.Windows.Forms.Button();
            Label61 = new System.Windows.Forms.Label();
            Label54 = new System.Windows.Forms.Label();
            Button30 = new System.Windows.Forms.Button();
            Label55 = new System.Windows.Forms.Label();
            Label56 = new System.Windows.Forms.Label();
            Button31 = new System.Windows.Forms.Button();
            Label57 = new System.Windows.Forms.Label();
            Label58 = new System.Windows.Forms.Label();
            Button32 = new System.Windows.Forms.Button();
            Label59 = new System.Windows.Forms.Label();
            Label52 = new System.Windows.Forms.Label();
            Button29 = new System.Windows.Forms.Button();
            Label53 = new System.Windows.Forms.Label();
            Label50 = new System.Windows.Forms.Label();
            Button28 = new System.Windows.Forms.Button();
            Label51 = new System.Windows.Forms.Label();
            Label46 = new System.Windows.Forms.Label();
            Button27 = new System.Windows.Forms.Button();
            Label47 = new System.Windows.Forms.Label();
            Label45 = new System.Windows.Forms.Label();
            Label38 = new System.Windows.Forms.Label();
            Button23 = new System.Windows.Forms.Button();
            Label39 = new System.Windows.Forms.Label();
            Label40 = new System.Windows.Forms.Label();
            Button24 = new System.Windows.Forms.Button();
            Label41 = new System.Windows.Forms.Label();
            Button25 = new System.Windows.Forms.Button();
            Label42 = new System.Windows.Forms.Label();
            Label43 = new System.Windows.Forms.Label();
            Button26 = new System.Windows.Forms.Button();
            Label44 = new System.Windows.Forms.Label();
            Label36 = new System.Windows.Forms.Label();
            Button22 = new System.Windows.Forms.Button();
            Label37 = new System.Windows.Forms.Label();
            Label33 = new System.Windows.Forms.Label();
            Button16 = new System.Windows.Forms.Button();
            Label34 = new System.Windows.Forms.Label();
            Label28 = new System.Windows.Forms.Label();
            Button14 = new System.Windows.Forms.Button();
            Label29 = new System.Windows.Forms.Label();
            Label26 = new System.Windows.Forms.Label();
            Button13 = new System.Windows.Forms.Button();
            Label27 = new System.Windows.Forms.Label();
            Label24 = new System.Windows.Forms.Label();
            Button12 = new System.Windows.Forms.Button();
            Label25 = new System.Windows.Forms.Label();
            Label20 = new System.Windows.Forms.Label();
            Button10 = new System.Windows.Forms.Button();
            Label21 = new System.Windows.Forms.Label();
            Label12 = new System.Windows.Forms.Label();
            Button7 = new System.Windows.Forms.Button();
            Label13 = new System.Windows.Forms.Label();
            Label10 = new System.Windows.Forms.Label();
            Button6 = new System.Windows.Forms.Button();
            Label11 = new System.Windows.Forms.Label();
            Label8 = new System.Windows.Forms.Label();
            Button5 = new System.Windows.Forms.Button();
            Label9 = new System.Windows.Forms.Label();
            Label6 = new System.Windows.Forms.Label();
            Button4 = new System.Windows.Forms.Button();
            Label7 = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            Button3 = new System.Windows.Forms.Button();
            Label3 = new System.Windows.Forms.Label();
            Label5 = new System.Windows.Forms.Label();
            Button2 = new System.Windows.Forms.Button();
            Label1 = new System.Windows.Forms.Label();
            PictureBox12 = new System.Windows.Forms.PictureBox();
            PictureBox1 = new System.Windows.Forms.PictureBox();
            Panel2 = new System.Windows.Forms.Panel();
            Panel10 = new System.Windows.Forms.Panel();
            Label49 = new System.Windows.Forms.Label();
            Label48 = new System.Windows.Forms.Label();
            Panel8 = new System.Windows.Forms.Panel();
            Button15 = new System.Windows.Forms.Button();
            Label32 = new System.Windows.Forms.Label();
            Panel6 = new System.Windows.Forms.Panel();
            Label91 = new System.Windows.Forms.Label();
            Label23 = new System.Windows.Forms.Label();
            Button11 = new System.Windows.Forms.Button();
            Label22 = new System.Windows.Forms.Label();
            Panel5 = new System.Windows.Forms.Panel();
            Button9 = new System.Windows.Forms.Button();
            Label18 = new System.Windows.Forms.Label();
            Label19 = new System.Windows.Forms.Label();
            Button8 = new System.Windows.Forms.Button();
            Label17 = new System.Windows.Forms.Label();
            Label16 = new System.Windows.Forms.Label();
            Panel4 = new System.Windows.Forms.Panel();
            Label14 = new System.Windows.Forms.Label();
            Label15 = new System.Windows.Forms.Label();
            PictureBox24 = new System.Windows.Forms.PictureBox();
            Panel3 = new System.Windows.Forms.Panel();
            Label2 = new System.Windows.Forms.Label();
            PictureBox23 = new System.Windows.Forms.PictureBox();
            Timer1 = new System.Windows.Forms.Timer(components);
            Timer2 = new System.Windows.Forms.Timer(components);
            tf3 = new System.Windows.Forms.Timer(components);
            tf4 = new System.Windows.Forms.Timer(components);
            tf5 = new System.Windows.Forms.Timer(components);
            tf6 = new System.Windows.Forms.Timer(components);
            tf7 = new System.Windows.Forms.Timer(components);
            Panel7 = new System.Windows.Forms.Panel();
            Label92 = new System.Windows.Forms.Label();
            Button37 = new System.Windows.Forms.Button();
            Button36 = new System.Windows.Forms.Button();
            Button34 = new System.Windows.Forms.Button();
            Button20 = new System.Windows.Forms.Button();
            Button19 = new System.Windows.Forms.Button();
            Button17 = new System.Windows.Forms.Button();
            Label30 = new System.Windows.Forms.Label();
            Label31 = new System.Windows.Forms.Label();
            tf8 = new System.Windows.Forms.Timer(components);
            tf9 = new System.Windows.Forms.Timer(components);
            tf10 = new System.Windows.Forms.Timer(components);
            tf11 = new System.Windows.Forms.Timer(components);
            Panel9 = new System.Windows.Forms.Panel();
            Label90 = new System.Windows.Forms.Label();
            Label89 = new System.Windows.Forms.Label();
            Label87 = new System.Windows.Forms.Label();
            Label86 = new System.Windows.Forms.Label();
            Label85 = new System.Windows.Forms.Label();
            Label84 = new System.Windows.Forms.Label();
            Label82 = new System.Windows.Forms.Label();
            PictureBox8 = new System.Windows.Forms.PictureBox();
            Label78 = new System.Windows.Forms.Label();
            PictureBox7 = new System.Windows.Forms.PictureBox();
            Label77 = new System.Windows.Forms.Label();
            PictureBox6 = new System.Windows.Forms.PictureBox();
            Label76 = new System.Windows.Forms.Label();
            Label75 = new System.Windows.Forms.Label();
            PictureBox5 = new System.Windows.Forms.PictureBox();
            Label74 = new System.Windows.Forms.Label();
            PictureBox4 = new System.Windows.Forms.PictureBox();
            Label73 = new System.Windows.Forms.Label();
            Label72 = new System.Windows.Forms.Label();
            Label71 = new System.Windows.Forms.Label();
            Label70 = new System.Windows.Forms.Label();
            Label69 = new System.Windows.Forms.Label();
            PictureBox3 = new System.Windows.Forms.PictureBox();
            Label68 = new System.Windows.Forms.Label();
            Label67 = new System.Windows.Forms.Label();
            Button18 = new System.Windows.Forms.Button();
            Label35 = new System.Windows.Forms.Label();
            Button21 = new System.Windows.Forms.Button();
            tf12 = new System.Windows.Forms.Timer(components);
            tf13 = new System.Windows.Forms.Timer(components);
            tf14 = new System.Windows.Forms.Timer(components);
            tf15 = new System.Windows.Forms.Timer(components);
            tf16 = new System.Windows.Forms.Timer(components);
            tf17 = new System.Windows.Forms.Timer(components);
            tf18 = new System.Windows.Forms.Timer(components);
            tf19 = new System.Windows.Forms.Timer(components);
            tf20 = new System.Windows.Forms.Timer(components);
            tf21 = new System.Windows.Forms.Timer(components);
            tf22 = new System.Windows.Forms.Timer(components);
            tf23 = new System.Windows.Forms.Timer(components);
            Panel11 = new System.Windows.Forms.Panel();
            Label79 = new System.Windows.Forms.Label();
            Label66 = new System.Windows.Forms.Label();
            PictureBox2 = new System.Windows.Forms.PictureBox();
            Label65 = new System.Windows.Forms.Label();
            Label64 = new System.Windows.Forms.Label();
            Label63 = new System.Windows.Forms.Label();
            Label62 = new System.Windows.Forms.Label();
            Panel12 = new System.Windows.Forms.Panel();
            Label83 = new System.Windows.Forms.Label();
            Label81 = new System.Windows.Forms.Label();
            Label80 = new System.Windows.Forms.Label();
            Button35 = new System.Windows.Forms.Button();
            Panel13 = new System.Windows.Forms.Panel();
            Label88 = new System.Windows.Forms.Label();
            ladt = new System.Windows.Forms.Timer(components);
            Panel14 = new System.Windows.Forms.Panel();
            Button38 = new System.Windows.Forms.Button();
            TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            Label101 = new System.Windows.Forms.Label();
            Label100 = new System.Windows.Forms.Label();
            Label99 = new System.Windows.Forms.Label();
            Label98 = new System.Windows.Forms.Label();
            Label97 = new System.Windows.Forms.Label();
            Label96 = new System.Windows.Forms.Label();
            Label95 = new System.Windows.Forms.Label();
            Label94 = new System.Windows.Forms.Label();
            Label93 = new System.Windows.Forms.Label();

            Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox12).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            Panel2.SuspendLayout();
            Panel10.SuspendLayout();
            Panel8.SuspendLayout();
            Panel6.SuspendLayout();
            Panel5.SuspendLayout();
            Panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox24).BeginInit();
            Panel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox23).BeginInit();
            Panel7.SuspendLayout();
            Panel9.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox8).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox7).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox5).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox3).BeginInit();
            Panel11.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox2).BeginInit();
            Panel12.SuspendLayout();
            Panel13.SuspendLayout();
            Panel14.SuspendLayout();
            TableLayoutPanel1.SuspendLayout();
            SuspendLayout();
            // 
            // Button1
            // 
            Button1.Location = new System.Drawing.Point(12, 12);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(75, 23);
            Button1.TabIndex = 1;
            Button1.Text = "leer";
            Button1.UseVisualStyleBackColor = true;
            Button1.Visible = false;
            // 
            // Panel1
            // 
            Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark;
            Panel1.Controls.Add(Label60);
            Panel1.Controls.Add(Button33);
            Panel1.Controls.Add(Label61);
            Panel1.Controls.Add(Label54);
            Panel1.Controls.Add(Button30);
            Panel1.Controls.Add(Label55);
            Panel1.Controls.Add(Label56);
            Panel1.Controls.Add(Button31);
            Panel1.Controls.Add(Label57);
            Panel1.Controls.Add(Label58);
            Panel1.Controls.Add(Button32);
            Panel1.Controls.Add(Label59);
            Panel1.Controls.Add(Label52);
            Panel1.Controls.Add(Button29);
            Panel1.Controls.Add(Label53);
            Panel1.Controls.Add(Label50);
            Panel1.Controls.Add(Button28);
            Panel1.Controls.Add(Label51);
            Panel1.Controls.Add(Label46);
            Panel1.Controls.Add(Button27);
            Panel1.Controls.Add(Label47);
            Panel1.Controls.Add(Label45);
            Panel1.Controls.Add(Label38);
            Panel1.Controls.Add(Button23);
            Panel1.Controls.Add(Label39);
            Panel1.Controls.Add(Label40);
            Panel1.Controls.Add(Button24);
            Panel1.Controls.Add(Label41);
            Panel1.Controls.Add(Button25);
            Panel1.Controls.Add(Label42);
            Panel1.Controls.Add(Label43);
            Panel1.Controls.Add(Button26);
            Panel1.Controls.Add(Label44);
            Panel1.Controls.Add(Label36);
            Panel1.Controls.Add(Button22);
            Panel1.Controls.Add(Label37);
            Panel1.Controls.Add(Label33);
            Panel1.Controls.Add(Button16);
            Panel1.Controls.Add(Label34);
            Panel1.Controls.Add(Label28);
            Panel1.Controls.Add(Button14);
            Panel1.Controls.Add(Label29);
            Panel1.Controls.Add(Label26);
            Panel1.Controls.Add(Button13);
            Panel1.Controls.Add(Label27);
            Panel1.Controls.Add(Label24);
            Panel1.Controls.Add(Button12);
            Panel1.Controls.Add(Label25);
            Panel1.Controls.Add(Label20);
            Panel1.Controls.Add(Button10);
            Panel1.Controls.Add(Label21);
            Panel1.Controls.Add(Label12);
            Panel1.Controls.Add(Button7);
            Panel1.Controls.Add(Label13);
            Panel1.Controls.Add(Label10);
            Panel1.Controls.Add(Button6);
            Panel1.Controls.Add(Label11);
            Panel1.Controls.Add(Label8);
            Panel1.Controls.Add(Button5);
            Panel1.Controls.Add(Label9);
            Panel1.Controls.Add(Label6);
            Panel1.Controls.Add(Button4);
            Panel1.Controls.Add(Label7);
            Panel1.Controls.Add(Label4);
            Panel1.Controls.Add(Button3);
            Panel1.Controls.Add(Label3);
            Panel1.Controls.Add(Label5);
            Panel1.Controls.Add(Button2);
            Panel1.Controls.Add(Label1);
            Panel1.Controls.Add(PictureBox12);
            Panel1.Controls.Add(PictureBox1);
            Panel1.Location = new System.Drawing.Point(133, 75);
            Panel1.Name = "Panel1";
            Panel1.Size = new System.Drawing.Size(1101, 489);
            Panel1.TabIndex = 2;
            // 
            // Label60
            // 
            Label60.AutoSize = true;
            Label60.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label60.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label60.Location = new System.Drawing.Point(266, 121);
            Label60.Name = "Label60";
            Label60.Size = new System.Drawing.Size(58, 13);
            Label60.TabIndex = 91;
            Label60.Text = "Gold +93";
            Label60.Visible = false;
            // 
            // Button33
            // 
            Button33.BackgroundImage = My.Resources.Resources.Borg;
            Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button33.Cursor = System.Windows.Forms.Cursors.Hand;
            Button33.Location = new System.Drawing.Point(264, 87);
            Button33.Name = "Button33";
            Button33.Size = new System.Drawing.Size(63, 57);
            Button33.TabIndex = 90;
            Button33.TabStop = false;
            Button33.UseVisualStyleBackColor = true;
            // 
            // Label61
            // 
            Label61.AutoSize = true;
            Label61.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label61.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label61.Location = new System.Drawing.Point(259, 147);
            Label61.Name = "Label61";
            Label61.Size = new System.Drawing.Size(73, 13);
            Label61.TabIndex = 89;
            Label61.Text = "14/14 Ang:25";
            // 
            // Label54
            // 
            Label54.AutoSize = true;
            Label54.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label54.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label54.Location = new System.Drawing.Point(461, 155);
            Label54.Name = "Label54";
            Label54.Size = new System.Drawing.Size(58, 13);
            Label54.TabIndex = 88;
            Label54.Text = "Gold +24";
            Label54.Visible = false;
            // 
            // Button30
            // 
            Button30.BackgroundImage = My.Resources.Resources.Borg;
            Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button30.Cursor = System.Windows.Forms.Cursors.Hand;
            Button30.Location = new System.Drawing.Point(471, 134);
            Button30.Name = "Button30";
            Button30.Size = new System.Drawing.Size(37, 36);
            Button30.TabIndex = 87;
            Button30.TabStop = false;
            Button30.UseVisualStyleBackColor = true;
            // 
            // Label55
            // 
            Label55.AutoSize = true;
            Label55.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label55.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label55.Location = new System.Drawing.Point(459, 173);
            Label55.Name = "Label55";
            Label55.Size = new System.Drawing.Size(61, 13);
            Label55.TabIndex = 86;
            Label55.Text = "5/5 Ang:22";
            // 
            // Label56
            // 
            Label56.AutoSize = true;
            Label56.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label56.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label56.Location = new System.Drawing.Point(464, 100);
            Label56.Name = "Label56";
            Label56.Size = new System.Drawing.Size(58, 13);
            Label56.TabIndex = 85;
            Label56.Text = "Gold +23";
            Label56.Visible = false;
            // 
            // Button31
            // 
            Button31.BackgroundImage = My.Resources.Resources.Borg;
            Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button31.Cursor = System.Windows.Forms.Cursors.Hand;
            Button31.Location = new System.Drawing.Point(475, 79);
            Button31.Name = "Button31";
            Button31.Size = new System.Drawing.Size(37, 36);
            Button31.TabIndex = 84;
            Button31.TabStop = false;
            Button31.UseVisualStyleBackColor = true;
            // 
            // Label57
            // 
            Label57.AutoSize = true;
            Label57.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label57.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label57.Location = new System.Drawing.Point(463, 118);
            Label57.Name = "Label57";
            Label57.Size = new System.Drawing.Size(61, 13);
            Label57.TabIndex = 83;
            Label57.Text = "5/5 Ang:21";
            // 
            // Label58
            // 
            Label58.AutoSize = true;
            Label58.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label58.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label58.Location = new System.Drawing.Point(526, 132);
            Label58.Name = "Label58";
            Label58.Size = new System.Drawing.Size(58, 13);
            Label58.TabIndex = 82;
            Label58.Text = "Gold +25";
            Label58.Visible = false;
            // 
            // Button32
            // 
            Button32.BackgroundImage = My.Resources.Resources.Borg;
            Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button32.Cursor = System.Windows.Forms.Cursors.Hand;
            Button32.Location = new System.Drawing.Point(536, 111);
            Button32.Name = "Button32";
            Button32.Size = new System.Drawing.Size(37, 36);
            Button32.TabIndex = 81;
            Button32.TabStop = false;
            Button32.UseVisualStyleBackColor = true;
            // 
            // Label59
            // 
            Label59.AutoSize = true;
            Label59.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label59.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label59.Location = new System.Drawing.Point(524, 150);
            Label59.Name = "Label59";
            Label59.Size = new System.Drawing.Size(61, 13);
            Label59.TabIndex = 80;
            Label59.Text = "5/5 Ang:22";
            // 
            // Label52
            // 
            Label52.AutoSize = true;
            Label52.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label52.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label52.Location = new System.Drawing.Point(712, 152);
            Label52.Name = "Label52";
            Label52.Size = new System.Drawing.Size(58, 13);
            Label52.TabIndex = 79;
            Label52.Text = "Gold +48";
            Label52.Visible = false;
            // 
            // Button29
            // 
            Button29.BackgroundImage = My.Resources.Resources.Spacebam;
            Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button29.Cursor = System.Windows.Forms.Cursors.Hand;
            Button29.Location = new System.Drawing.Point(715, 116);
            Button29.Name = "Button29";
            Button29.Size = new System.Drawing.Size(51, 57);
            Button29.TabIndex = 78;
            Button29.TabStop = false;
            Button29.UseVisualStyleBackColor = true;
            // 
            // Label53
            // 
            Label53.AutoSize = true;
            Label53.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label53.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label53.Location = new System.Drawing.Point(710, 176);
            Label53.Name = "Label53";
            Label53.Size = new System.Drawing.Size(61, 13);
            Label53.TabIndex = 77;
            Label53.Text = "7/7 Ang:34";
            // 
            // Label50
            // 
            Label50.AutoSize = true;
            Label50.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label50.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label50.Location = new System.Drawing.Point(783, 126);
            Label50.Name = "Label50";
            Label50.Size = new System.Drawing.Size(58, 13);
            Label50.TabIndex = 76;
            Label50.Text = "Gold +45";
            Label50.Visible = false;
            // 
            // Button28
            // 
            Button28.BackgroundImage = My.Resources.Resources.Spacebam;
            Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button28.Cursor = System.Windows.Forms.Cursors.Hand;
            Button28.Location = new System.Drawing.Point(786, 90);
            Button28.Name = "Button28";
            Button28.Size = new System.Drawing.Size(51, 57);
            Button28.TabIndex = 75;
            Button28.TabStop = false;
            Button28.UseVisualStyleBackColor = true;
            // 
            // Label51
            // 
            Label51.AutoSize = true;
            Label51.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label51.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label51.Location = new System.Drawing.Point(781, 150);
            Label51.Name = "Label51";
            Label51.Size = new System.Drawing.Size(61, 13);
            Label51.TabIndex = 74;
            Label51.Text = "8/8 Ang:33";
            // 
            // Label46
            // 
            Label46.AutoSize = true;
            Label46.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label46.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label46.Location = new System.Drawing.Point(160, 393);
            Label46.Name = "Label46";
            Label46.Size = new System.Drawing.Size(58, 13);
            Label46.TabIndex = 73;
            Label46.Text = "Gold +12";
            Label46.Visible = false;
            // 
            // Button27
            // 
            Button27.BackgroundImage = My.Resources.Resources.Flutch;
            Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button27.Cursor = System.Windows.Forms.Cursors.Hand;
            Button27.Location = new System.Drawing.Point(169, 372);
            Button27.Name = "Button27";
            Button27.Size = new System.Drawing.Size(37, 36);
            Button27.TabIndex = 72;
            Button27.TabStop = false;
            Button27.UseVisualStyleBackColor = true;
            // 
            // Label47
            // 
            Label47.AutoSize = true;
            Label47.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label47.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label47.Location = new System.Drawing.Point(157, 411);
            Label47.Name = "Label47";
            Label47.Size = new System.Drawing.Size(61, 13);
            Label47.TabIndex = 71;
            Label47.Text = "3/3 Ang:18";
            // 
            // Label45
            // 
            Label45.AutoSize = true;
            Label45.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label45.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label45.Location = new System.Drawing.Point(93, 348);
            Label45.Name = "Label45";
            Label45.Size = new System.Drawing.Size(61, 13);
            Label45.TabIndex = 70;
            Label45.Text = "2/2 Ang:19";
            // 
            // Label38
            // 
            Label38.AutoSize = true;
            Label38.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label38.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label38.Location = new System.Drawing.Point(31, 378);
            Label38.Name = "Label38";
            Label38.Size = new System.Drawing.Size(58, 13);
            Label38.TabIndex = 69;
            Label38.Text = "Gold +32";
            Label38.Visible = false;
            // 
            // Button23
            // 
            Button23.BackgroundImage = My.Resources.Resources.kup;
            Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button23.Cursor = System.Windows.Forms.Cursors.Hand;
            Button23.Location = new System.Drawing.Point(34, 342);
            Button23.Name = "Button23";
            Button23.Size = new System.Drawing.Size(51, 57);
            Button23.TabIndex = 68;
            Button23.TabStop = false;
            Button23.UseVisualStyleBackColor = true;
            // 
            // Label39
            // 
            Label39.AutoSize = true;
            Label39.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label39.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label39.Location = new System.Drawing.Point(29, 402);
            Label39.Name = "Label39";
            Label39.Size = new System.Drawing.Size(61, 13);
            Label39.TabIndex = 67;
            Label39.Text = "6/6 Ang:28";
            // 
            // Label40
            // 
            Label40.AutoSize = true;
            Label40.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label40.Location = new System.Drawing.Point(98, 330);
            Label40.Name = "Label40";
            Label40.Size = new System.Drawing.Size(51, 13);
            Label40.TabIndex = 66;
            Label40.Text = "Gold +8";
            Label40.Visible = false;
            // 
            // Button24
            // 
            Button24.BackgroundImage = My.Resources.Resources.Flutch;
            Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button24.Cursor = System.Windows.Forms.Cursors.Hand;
            Button24.Location = new System.Drawing.Point(105, 309);
            Button24.Name = "Button24";
            Button24.Size = new System.Drawing.Size(37, 36);
            Button24.TabIndex = 65;
            Button24.TabStop = false;
            Button24.UseVisualStyleBackColor = true;
            // 
            // Label41
            // 
            Label41.AutoSize = true;
            Label41.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label41.Location = new System.Drawing.Point(96, 388);
            Label41.Name = "Label41";
            Label41.Size = new System.Drawing.Size(58, 13);
            Label41.TabIndex = 64;
            Label41.Text = "Gold +11";
            Label41.Visible = false;
            // 
            // Button25
            // 
            Button25.BackgroundImage = My.Resources.Resources.Flutch;
            Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button25.Cursor = System.Windows.Forms.Cursors.Hand;
            Button25.Location = new System.Drawing.Point(105, 367);
            Button25.Name = "Button25";
            Button25.Size = new System.Drawing.Size(37, 36);
            Button25.TabIndex = 63;
            Button25.TabStop = false;
            Button25.UseVisualStyleBackColor = true;
            // 
            // Label42
            // 
            Label42.AutoSize = true;
            Label42.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label42.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label42.Location = new System.Drawing.Point(93, 406);
            Label42.Name = "Label42";
            Label42.Size = new System.Drawing.Size(61, 13);
            Label42.TabIndex = 62;
            Label42.Text = "2/2 Ang:17";
            // 
            // Label43
            // 
            Label43.AutoSize = true;
            Label43.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label43.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label43.Location = new System.Drawing.Point(162, 338);
            Label43.Name = "Label43";
            Label43.Size = new System.Drawing.Size(51, 13);
            Label43.TabIndex = 61;
            Label43.Text = "Gold +7";
            Label43.Visible = false;
            // 
            // Button26
            // 
            Button26.BackgroundImage = My.Resources.Resources.Flutch;
            Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button26.Cursor = System.Windows.Forms.Cursors.Hand;
            Button26.Location = new System.Drawing.Point(169, 317);
            Button26.Name = "Button26";
            Button26.Size = new System.Drawing.Size(37, 36);
            Button26.TabIndex = 60;
            Button26.TabStop = false;
            Button26.UseVisualStyleBackColor = true;
            // 
            // Label44
            // 
            Label44.AutoSize = true;
            Label44.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label44.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label44.Location = new System.Drawing.Point(157, 356);
            Label44.Name = "Label44";
            Label44.Size = new System.Drawing.Size(61, 13);
            Label44.TabIndex = 59;
            Label44.Text = "3/3 Ang:18";
            // 
            // Label36
            // 
            Label36.AutoSize = true;
            Label36.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label36.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label36.Location = new System.Drawing.Point(326, 364);
            Label36.Name = "Label36";
            Label36.Size = new System.Drawing.Size(58, 13);
            Label36.TabIndex = 58;
            Label36.Text = "Gold +98";
            Label36.Visible = false;
            // 
            // Button22
            // 
            Button22.BackgroundImage = My.Resources.Resources.Borg;
            Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button22.Cursor = System.Windows.Forms.Cursors.Hand;
            Button22.Location = new System.Drawing.Point(324, 330);
            Button22.Name = "Button22";
            Button22.Size = new System.Drawing.Size(63, 57);
            Button22.TabIndex = 57;
            Button22.TabStop = false;
            Button22.UseVisualStyleBackColor = true;
            // 
            // Label37
            // 
            Label37.AutoSize = true;
            Label37.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label37.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label37.Location = new System.Drawing.Point(319, 390);
            Label37.Name = "Label37";
            Label37.Size = new System.Drawing.Size(73, 13);
            Label37.TabIndex = 56;
            Label37.Text = "14/14 Ang:25";
            // 
            // Label33
            // 
            Label33.AutoSize = true;
            Label33.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label33.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label33.Location = new System.Drawing.Point(30, 101);
            Label33.Name = "Label33";
            Label33.Size = new System.Drawing.Size(88, 13);
            Label33.TabIndex = 55;
            Label33.Text = "SCORE 40000";
            Label33.Visible = false;
            // 
            // Button16
            // 
            Button16.BackgroundImage = My.Resources.Resources.Exo;
            Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button16.Cursor = System.Windows.Forms.Cursors.Hand;
            Button16.Location = new System.Drawing.Point(43, 55);
            Button16.Name = "Button16";
            Button16.Size = new System.Drawing.Size(61, 75);
            Button16.TabIndex = 54;
            Button16.TabStop = false;
            Button16.UseVisualStyleBackColor = true;
            // 
            // Label34
            // 
            Label34.AutoSize = true;
            Label34.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label34.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label34.Location = new System.Drawing.Point(32, 130);
            Label34.Name = "Label34";
            Label34.Size = new System.Drawing.Size(85, 13);
            Label34.TabIndex = 53;
            Label34.Text = "124/124 Ang:52";
            // 
            // Label28
            // 
            Label28.AutoSize = true;
            Label28.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label28.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label28.Location = new System.Drawing.Point(503, 396);
            Label28.Name = "Label28";
            Label28.Size = new System.Drawing.Size(58, 13);
            Label28.TabIndex = 52;
            Label28.Text = "Gold +25";
            Label28.Visible = false;
            // 
            // Button14
            // 
            Button14.BackgroundImage = My.Resources.Resources.Borg;
            Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button14.Cursor = System.Windows.Forms.Cursors.Hand;
            Button14.Location = new System.Drawing.Point(513, 375);
            Button14.Name = "Button14";
            Button14.Size = new System.Drawing.Size(37, 36);
            Button14.TabIndex = 51;
            Button14.TabStop = false;
            Button14.UseVisualStyleBackColor = true;
            // 
            // Label29
            // 
            Label29.AutoSize = true;
            Label29.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label29.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label29.Location = new System.Drawing.Point(501, 414);
            Label29.Name = "Label29";
            Label29.Size = new System.Drawing.Size(61, 13);
            Label29.TabIndex = 50;
            Label29.Text = "5/5 Ang:22";
            // 
            // Label26
            // 
            Label26.AutoSize = true;
            Label26.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label26.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label26.Location = new System.Drawing.Point(506, 341);
            Label26.Name = "Label26";
            Label26.Size = new System.Drawing.Size(58, 13);
            Label26.TabIndex = 49;
            Label26.Text = "Gold +25";
            Label26.Visible = false;
            // 
            // Button13
            // 
            Button13.BackgroundImage = My.Resources.Resources.Borg;
            Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button13.Cursor = System.Windows.Forms.Cursors.Hand;
            Button13.Location = new System.Drawing.Point(517, 320);
            Button13.Name = "Button13";
            Button13.Size = new System.Drawing.Size(37, 36);
            Button13.TabIndex = 48;
            Button13.TabStop = false;
            Button13.UseVisualStyleBackColor = true;
            // 
            // Label27
            // 
            Label27.AutoSize = true;
            Label27.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label27.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label27.Location = new System.Drawing.Point(505, 359);
            Label27.Name = "Label27";
            Label27.Size = new System.Drawing.Size(61, 13);
            Label27.TabIndex = 47;
            Label27.Text = "5/5 Ang:21";
            // 
            // Label24
            // 
            Label24.AutoSize = true;
            Label24.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label24.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label24.Location = new System.Drawing.Point(566, 359);
            Label24.Name = "Label24";
            Label24.Size = new System.Drawing.Size(58, 13);
            Label24.TabIndex = 46;
            Label24.Text = "Gold +23";
            Label24.Visible = false;
            // 
            // Button12
            // 
            Button12.BackgroundImage = My.Resources.Resources.Borg;
            Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button12.Cursor = System.Windows.Forms.Cursors.Hand;
            Button12.Location = new System.Drawing.Point(576, 338);
            Button12.Name = "Button12";
            Button12.Size = new System.Drawing.Size(37, 36);
            Button12.TabIndex = 45;
            Button12.TabStop = false;
            Button12.UseVisualStyleBackColor = true;
            // 
            // Label25
            // 
            Label25.AutoSize = true;
            Label25.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label25.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label25.Location = new System.Drawing.Point(564, 377);
            Label25.Name = "Label25";
            Label25.Size = new System.Drawing.Size(61, 13);
            Label25.TabIndex = 44;
            Label25.Text = "5/5 Ang:21";
            // 
            // Label20
            // 
            Label20.AutoSize = true;
            Label20.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label20.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label20.Location = new System.Drawing.Point(766, 364);
            Label20.Name = "Label20";
            Label20.Size = new System.Drawing.Size(58, 13);
            Label20.TabIndex = 43;
            Label20.Text = "Gold +42";
            Label20.Visible = false;
            // 
            // Button10
            // 
            Button10.BackgroundImage = My.Resources.Resources.Spacebam;
            Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button10.Cursor = System.Windows.Forms.Cursors.Hand;
            Button10.Location = new System.Drawing.Point(769, 328);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(51, 57);
            Button10.TabIndex = 42;
            Button10.TabStop = false;
            Button10.UseVisualStyleBackColor = true;
            // 
            // Label21
            // 
            Label21.AutoSize = true;
            Label21.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label21.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label21.Location = new System.Drawing.Point(764, 388);
            Label21.Name = "Label21";
            Label21.Size = new System.Drawing.Size(61, 13);
            Label21.TabIndex = 41;
            Label21.Text = "7/7 Ang:32";
            // 
            // Label12
            // 
            Label12.AutoSize = true;
            Label12.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label12.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label12.Location = new System.Drawing.Point(988, 94);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(58, 13);
            Label12.TabIndex = 40;
            Label12.Text = "Gold +34";
            Label12.Visible = false;
            // 
            // Button7
            // 
            Button7.BackgroundImage = My.Resources.Resources.kup;
            Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button7.Cursor = System.Windows.Forms.Cursors.Hand;
            Button7.Location = new System.Drawing.Point(991, 58);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(51, 57);
            Button7.TabIndex = 39;
            Button7.TabStop = false;
            Button7.UseVisualStyleBackColor = true;
            // 
            // Label13
            // 
            Label13.AutoSize = true;
            Label13.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label13.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label13.Location = new System.Drawing.Point(986, 118);
            Label13.Name = "Label13";
            Label13.Size = new System.Drawing.Size(61, 13);
            Label13.TabIndex = 38;
            Label13.Text = "6/6 Ang:26";
            // 
            // Label10
            // 
            Label10.AutoSize = true;
            Label10.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label10.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label10.Location = new System.Drawing.Point(913, 100);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(58, 13);
            Label10.TabIndex = 37;
            Label10.Text = "Gold +14";
            Label10.Visible = false;
            // 
            // Button6
            // 
            Button6.BackgroundImage = My.Resources.Resources.Flutch;
            Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button6.Cursor = System.Windows.Forms.Cursors.Hand;
            Button6.Location = new System.Drawing.Point(923, 79);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(37, 36);
            Button6.TabIndex = 36;
            Button6.TabStop = false;
            Button6.UseVisualStyleBackColor = true;
            // 
            // Label11
            // 
            Label11.AutoSize = true;
            Label11.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label11.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label11.Location = new System.Drawing.Point(911, 118);
            Label11.Name = "Label11";
            Label11.Size = new System.Drawing.Size(61, 13);
            Label11.TabIndex = 35;
            Label11.Text = "3/3 Ang:18";
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label8.Location = new System.Drawing.Point(930, 156);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(58, 13);
            Label8.TabIndex = 34;
            Label8.Text = "Gold +11";
            Label8.Visible = false;
            // 
            // Button5
            // 
            Button5.BackgroundImage = My.Resources.Resources.Flutch;
            Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button5.Cursor = System.Windows.Forms.Cursors.Hand;
            Button5.Location = new System.Drawing.Point(939, 135);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(37, 36);
            Button5.TabIndex = 33;
            Button5.TabStop = false;
            Button5.UseVisualStyleBackColor = true;
            // 
            // Label9
            // 
            Label9.AutoSize = true;
            Label9.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label9.Location = new System.Drawing.Point(927, 174);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(61, 13);
            Label9.TabIndex = 32;
            Label9.Text = "2/2 Ang:17";
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label6.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label6.Location = new System.Drawing.Point(1003, 160);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(58, 13);
            Label6.TabIndex = 31;
            Label6.Text = "Gold +12";
            Label6.Visible = false;
            // 
            // Button4
            // 
            Button4.BackgroundImage = My.Resources.Resources.Flutch;
            Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button4.Cursor = System.Windows.Forms.Cursors.Hand;
            Button4.Location = new System.Drawing.Point(1012, 139);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(37, 36);
            Button4.TabIndex = 30;
            Button4.TabStop = false;
            Button4.UseVisualStyleBackColor = true;
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label7.Location = new System.Drawing.Point(1000, 178);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(61, 13);
            Label7.TabIndex = 29;
            Label7.Text = "3/3 Ang:18";
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label4.Location = new System.Drawing.Point(936, 291);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(51, 13);
            Label4.TabIndex = 28;
            Label4.Text = "Gold +9";
            Label4.Visible = false;
            // 
            // Button3
            // 
            Button3.BackgroundImage = My.Resources.Resources.Flutch;
            Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button3.Cursor = System.Windows.Forms.Cursors.Hand;
            Button3.Location = new System.Drawing.Point(943, 270);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(37, 36);
            Button3.TabIndex = 27;
            Button3.TabStop = false;
            Button3.UseVisualStyleBackColor = true;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.BackColor = System.Drawing.Color.FromArgb(132, 91, 51);
            Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label3.Location = new System.Drawing.Point(998, 310);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(51, 13);
            Label3.TabIndex = 25;
            Label3.Text = "Gold +7";
            Label3.Visible = false;
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label5.Location = new System.Drawing.Point(931, 309);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(61, 13);
            Label5.TabIndex = 26;
            Label5.Text = "2/2 Ang:16";
            // 
            // Button2
            // 
            Button2.BackgroundImage = My.Resources.Resources.Flutch;
            Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button2.Cursor = System.Windows.Forms.Cursors.Hand;
            Button2.Location = new System.Drawing.Point(1005, 289);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(37, 36);
            Button2.TabIndex = 24;
            Button2.TabStop = false;
            Button2.UseVisualStyleBackColor = true;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label1.Location = new System.Drawing.Point(993, 328);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(61, 13);
            Label1.TabIndex = 23;
            Label1.Text = "3/3 Ang:16";
            // 
            // PictureBox12
            // 
            PictureBox12.BackgroundImage = My.Resources.Resources.logo1;
            PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox12.Location = new System.Drawing.Point(959, 400);
            PictureBox12.Name = "PictureBox12";
            PictureBox12.Size = new System.Drawing.Size(56, 52);
            PictureBox12.TabIndex = 12;
            PictureBox12.TabStop = false;
            // 
            // PictureBox1
            // 
            PictureBox1.BackgroundImage = My.Resources.Resources.hell1snipbig2;
            PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            PictureBox1.Location = new System.Drawing.Point(20, 19);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new System.Drawing.Size(1061, 450);
            PictureBox1.TabIndex = 0;
            PictureBox1.TabStop = false;
            // 
            // Panel2
            // 
            Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace;
            Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Panel2.Controls.Add(Panel10);
            Panel2.Controls.Add(Panel8);
            Panel2.Controls.Add(Panel6);
            Panel2.Controls.Add(Panel5);
            Panel2.Controls.Add(Panel4);
            Panel2.Controls.Add(Panel3);
            Panel2.Location = new System.Drawing.Point(40, 590);
            Panel2.Name = "Panel2";
            Panel2.Size = new System.Drawing.Size(1284, 148);
            Panel2.TabIndex = 3;
            // 
            // Panel10
            // 
            Panel10.BackColor = System.Drawing.SystemColors.WindowFrame;
            Panel10.Controls.Add(Label49);
            Panel10.Controls.Add(Label48);
            Panel10.Location = new System.Drawing.Point(1102, 22);
            Panel10.Name = "Panel10";
            Panel10.Size = new System.Drawing.Size(158, 100);
            Panel10.TabIndex = 10;
            // 
            // Label49
            // 
            Label49.AutoSize = true;
            Label49.Font = new System.Drawing.Font("Microsoft Sans Serif", 24f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label49.Location = new System.Drawing.Point(4, 50);
            Label49.MinimumSize = new System.Drawing.Size(150, 0);
            Label49.Name = "Label49";
            Label49.Size = new System.Drawing.Size(150, 37);
            Label49.TabIndex = 1;
            Label49.Text = "0";
            Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label48
            // 
            Label48.AutoSize = true;
            Label48.Font = new System.Drawing.Font("Microsoft Sans Serif", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label48.Location = new System.Drawing.Point(11, 7);
            Label48.Name = "Label48";
            Label48.Size = new System.Drawing.Size(137, 37);
            Label48.TabIndex = 0;
            Label48.Text = "Angriffe:";
            // 
            // Panel8
            // 
            Panel8.BackColor = System.Drawing.SystemColors.WindowFrame;
            Panel8.Controls.Add(Button15);
            Panel8.Controls.Add(Label32);
            Panel8.Location = new System.Drawing.Point(315, 22);
            Panel8.Name = "Panel8";
            Panel8.Size = new System.Drawing.Size(85, 100);
            Panel8.TabIndex = 9;
            // 
            // Button15
            // 
            Button15.Location = new System.Drawing.Point(8, 55);
            Button15.Name = "Button15";
            Button15.Size = new System.Drawing.Size(70, 37);
            Button15.TabIndex = 1;
            Button15.TabStop = false;
            Button15.Text = "- 10 Leben";
            Button15.UseVisualStyleBackColor = true;
            // 
            // Label32
            // 
            Label32.AutoSize = true;
            Label32.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label32.Location = new System.Drawing.Point(12, 3);
            Label32.Name = "Label32";
            Label32.Size = new System.Drawing.Size(60, 48);
            Label32.TabIndex = 0;
            Label32.Text = "Score\r\n +100";
            // 
            // Panel6
            // 
            Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark;
            Panel6.Controls.Add(Label91);
            Panel6.Controls.Add(Label23);
            Panel6.Controls.Add(Button11);
            Panel6.Controls.Add(Label22);
            Panel6.Location = new System.Drawing.Point(150, 22);
            Panel6.Name = "Panel6";
            Panel6.Size = new System.Drawing.Size(141, 100);
            Panel6.TabIndex = 8;
            // 
            // Label91
            // 
            Label91.AutoSize = true;
            Label91.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label91.Location = new System.Drawing.Point(91, 38);
            Label91.Name = "Label91";
            Label91.Size = new System.Drawing.Size(32, 24);
            Label91.TabIndex = 3;
            Label91.Text = "50";
            // 
            // Label23
            // 
            Label23.AutoSize = true;
            Label23.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label23.Location = new System.Drawing.Point(78, 62);
            Label23.Name = "Label23";
            Label23.Size = new System.Drawing.Size(54, 24);
            Label23.TabIndex = 2;
            Label23.Text = "Gold";
            // 
            // Button11
            // 
            Button11.BackgroundImage = My.Resources.Resources.tru1;
            Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            Button11.Location = new System.Drawing.Point(17, 36);
            Button11.Name = "Button11";
            Button11.Size = new System.Drawing.Size(55, 51);
            Button11.TabIndex = 1;
            Button11.TabStop = false;
            Button11.UseVisualStyleBackColor = true;
            // 
            // Label22
            // 
            Label22.AutoSize = true;
            Label22.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label22.Location = new System.Drawing.Point(6, 7);
            Label22.Name = "Label22";
            Label22.Size = new System.Drawing.Size(134, 20);
            Label22.TabIndex = 0;
            Label22.Text = "Leben auffüllen";
            // 
            // Panel5
            // 
            Panel5.BackColor = System.Drawing.SystemColors.WindowFrame;
            Panel5.Controls.Add(Button9);
            Panel5.Controls.Add(Label18);
            Panel5.Controls.Add(Label19);
            Panel5.Controls.Add(Button8);
            Panel5.Controls.Add(Label17);
            Panel5.Controls.Add(Label16);
            Panel5.Location = new System.Drawing.Point(714, 22);
            Panel5.Name = "Panel5";
            Panel5.Size = new System.Drawing.Size(364, 100);
            Panel5.TabIndex = 7;
            // 
            // Button9
            // 
            Button9.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Button9.Location = new System.Drawing.Point(229, 55);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(117, 34);
            Button9.TabIndex = 5;
            Button9.TabStop = false;
            Button9.Text = "+3  30 Gold";
            Button9.UseVisualStyleBackColor = true;
            // 
            // Label18
            // 
            Label18.AutoSize = true;
            Label18.Font = new System.Drawing.Font("Microsoft Sans Serif", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label18.Location = new System.Drawing.Point(154, 57);
            Label18.Name = "Label18";
            Label18.Size = new System.Drawing.Size(35, 37);
            Label18.TabIndex = 4;
            Label18.Text = "4";
            // 
            // Label19
            // 
            Label19.AutoSize = true;
            Label19.Font = new System.Drawing.Font("Microsoft Sans Serif", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label19.Location = new System.Drawing.Point(12, 54);
            Label19.Name = "Label19";
            Label19.Size = new System.Drawing.Size(145, 37);
            Label19.TabIndex = 3;
            Label19.Text = "Rüstung:";
            // 
            // Button8
            // 
            Button8.Font = new System.Drawing.Font("Microsoft Sans Serif", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Button8.Location = new System.Drawing.Point(229, 12);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(117, 34);
            Button8.TabIndex = 2;
            Button8.TabStop = false;
            Button8.Text = "+1  60 Gold";
            Button8.UseVisualStyleBackColor = true;
            // 
            // Label17
            // 
            Label17.AutoSize = true;
            Label17.Font = new System.Drawing.Font("Microsoft Sans Serif", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label17.Location = new System.Drawing.Point(176, 12);
            Label17.Name = "Label17";
            Label17.Size = new System.Drawing.Size(33, 37);
            Label17.TabIndex = 1;
            Label17.Text = "1";
            // 
            // Label16
            // 
            Label16.AutoSize = true;
            Label16.Font = new System.Drawing.Font("Microsoft Sans Serif", 21.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label16.Location = new System.Drawing.Point(14, 11);
            Label16.Name = "Label16";
            Label16.Size = new System.Drawing.Size(164, 33);
            Label16.TabIndex = 0;
            Label16.Text = "Angriffkraft:";
            // 
            // Panel4
            // 
            Panel4.BackColor = System.Drawing.SystemColors.WindowFrame;
            Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Panel4.Controls.Add(Label14);
            Panel4.Controls.Add(Label15);
            Panel4.Controls.Add(PictureBox24);
            Panel4.Location = new System.Drawing.Point(23, 22);
            Panel4.Name = "Panel4";
            Panel4.Size = new System.Drawing.Size(103, 100);
            Panel4.TabIndex = 6;
            // 
            // Label14
            // 
            Label14.AutoSize = true;
            Label14.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label14.Location = new System.Drawing.Point(21, 9);
            Label14.Name = "Label14";
            Label14.Size = new System.Drawing.Size(61, 25);
            Label14.TabIndex = 1;
            Label14.Text = "Gold";
            // 
            // Label15
            // 
            Label15.AutoSize = true;
            Label15.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label15.Location = new System.Drawing.Point(15, 62);
            Label15.Name = "Label15";
            Label15.Size = new System.Drawing.Size(57, 25);
            Label15.TabIndex = 5;
            Label15.Text = "x 50";
            // 
            // PictureBox24
            // 
            PictureBox24.BackgroundImage = My.Resources.Resources.go2;
            PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox24.Location = new System.Drawing.Point(22, 37);
            PictureBox24.Name = "PictureBox24";
            PictureBox24.Size = new System.Drawing.Size(56, 22);
            PictureBox24.TabIndex = 4;
            PictureBox24.TabStop = false;
            // 
            // Panel3
            // 
            Panel3.BackColor = System.Drawing.SystemColors.WindowFrame;
            Panel3.Controls.Add(Label2);
            Panel3.Controls.Add(PictureBox23);
            Panel3.Location = new System.Drawing.Point(423, 22);
            Panel3.Name = "Panel3";
            Panel3.Size = new System.Drawing.Size(268, 100);
            Panel3.TabIndex = 0;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 21.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label2.Location = new System.Drawing.Point(33, 50);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(207, 33);
            Label2.TabIndex = 1;
            Label2.Text = "Leben 240/240";
            // 
            // PictureBox23
            // 
            PictureBox23.BackColor = System.Drawing.Color.Lime;
            PictureBox23.Location = new System.Drawing.Point(14, 18);
            PictureBox23.Name = "PictureBox23";
            PictureBox23.Size = new System.Drawing.Size(240, 22);
            PictureBox23.TabIndex = 0;
            PictureBox23.TabStop = false;
            // 
            // Timer1
            // 
            Timer1.Interval = 46;
            // 
            // Timer2
            // 
            Timer2.Interval = 46;
            // 
            // tf3
            // 
            tf3.Interval = 46;
            // 
            // tf4
            // 
            tf4.Interval = 46;
            // 
            // tf5
            // 
            tf5.Interval = 46;
            // 
            // tf6
            // 
            tf6.Interval = 46;
            // 
            // tf7
            // 
            tf7.Interval = 46;
            // 
            // Panel7
            // 
            Panel7.BackColor = System.Drawing.SystemColors.ControlDark;
            Panel7.Controls.Add(Label92);
            Panel7.Controls.Add(Button37);
            Panel7.Controls.Add(Button36);
            Panel7.Controls.Add(Button34);
            Panel7.Controls.Add(Button20);
            Panel7.Controls.Add(Button19);
            Panel7.Controls.Add(Button17);
            Panel7.Controls.Add(Label30);
            Panel7.Controls.Add(Label31);
            Panel7.Location = new System.Drawing.Point(133, 22);
            Panel7.Name = "Panel7";
            Panel7.Size = new System.Drawing.Size(1101, 29);
            Panel7.TabIndex = 4;
            // 
            // Label92
            // 
            Label92.AutoSize = true;
            Label92.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label92.ForeColor = System.Drawing.Color.FromArgb(128, 64, 0);
            Label92.Location = new System.Drawing.Point(562, 7);
            Label92.Name = "Label92";
            Label92.Size = new System.Drawing.Size(356, 15);
            Label92.TabIndex = 8;
            Label92.Text = "Map: Bonus Special LIMITED Edition UNDERGROUND";
            // 
            // Button37
            // 
            Button37.Location = new System.Drawing.Point(475, 3);
            Button37.Name = "Button37";
            Button37.Size = new System.Drawing.Size(75, 23);
            Button37.TabIndex = 7;
            Button37.TabStop = false;
            Button37.Text = "Steuerung";
            Button37.UseVisualStyleBackColor = true;
            // 
            // Button36
            // 
            Button36.Location = new System.Drawing.Point(6, 3);
            Button36.Name = "Button36";
            Button36.Size = new System.Drawing.Size(75, 23);
            Button36.TabIndex = 6;
            Button36.TabStop = false;
            Button36.Text = "Beenden";
            Button36.UseVisualStyleBackColor = true;
            // 
            // Button34
            // 
            Button34.Location = new System.Drawing.Point(394, 3);
            Button34.Name = "Button34";
            Button34.Size = new System.Drawing.Size(75, 23);
            Button34.TabIndex = 5;
            Button34.TabStop = false;
            Button34.Text = "Ranking";
            Button34.UseVisualStyleBackColor = true;
            // 
            // Button20
            // 
            Button20.Enabled = false;
            Button20.Location = new System.Drawing.Point(87, 3);
            Button20.Name = "Button20";
            Button20.Size = new System.Drawing.Size(139, 23);
            Button20.TabIndex = 4;
            Button20.TabStop = false;
            Button20.Text = "Zurück zum Hauptmenü";
            Button20.UseVisualStyleBackColor = true;
            // 
            // Button19
            // 
            Button19.Enabled = false;
            Button19.Location = new System.Drawing.Point(232, 3);
            Button19.Name = "Button19";
            Button19.Size = new System.Drawing.Size(75, 23);
            Button19.TabIndex = 3;
            Button19.TabStop = false;
            Button19.Text = "RESET";
            Button19.UseVisualStyleBackColor = true;
            // 
            // Button17
            // 
            Button17.Location = new System.Drawing.Point(313, 3);
            Button17.Name = "Button17";
            Button17.Size = new System.Drawing.Size(75, 23);
            Button17.TabIndex = 2;
            Button17.TabStop = false;
            Button17.Text = "INFO";
            Button17.UseVisualStyleBackColor = true;
            // 
            // Label30
            // 
            Label30.AutoSize = true;
            Label30.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label30.Location = new System.Drawing.Point(924, 3);
            Label30.Name = "Label30";
            Label30.Size = new System.Drawing.Size(81, 24);
            Label30.TabIndex = 0;
            Label30.Text = "SCORE";
            // 
            // Label31
            // 
            Label31.AutoSize = true;
            Label31.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label31.Location = new System.Drawing.Point(979, 3);
            Label31.MinimumSize = new System.Drawing.Size(110, 0);
            Label31.Name = "Label31";
            Label31.RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            Label31.Size = new System.Drawing.Size(110, 24);
            Label31.TabIndex = 1;
            Label31.Text = "0";
            // 
            // tf8
            // 
            tf8.Interval = 46;
            // 
            // tf9
            // 
            tf9.Interval = 46;
            // 
            // tf10
            // 
            tf10.Interval = 46;
            // 
            // tf11
            // 
            tf11.Interval = 46;
            // 
            // Panel9
            // 
            Panel9.BackColor = System.Drawing.SystemColors.ControlLight;
            Panel9.Controls.Add(Label90);
            Panel9.Controls.Add(Label89);
            Panel9.Controls.Add(Label87);
            Panel9.Controls.Add(Label86);
            Panel9.Controls.Add(Label85);
            Panel9.Controls.Add(Label84);
            Panel9.Controls.Add(Label82);
            Panel9.Controls.Add(PictureBox8);
            Panel9.Controls.Add(Label78);
            Panel9.Controls.Add(PictureBox7);
            Panel9.Controls.Add(Label77);
            Panel9.Controls.Add(PictureBox6);
            Panel9.Controls.Add(Label76);
            Panel9.Controls.Add(Label75);
            Panel9.Controls.Add(PictureBox5);
            Panel9.Controls.Add(Label74);
            Panel9.Controls.Add(PictureBox4);
            Panel9.Controls.Add(Label73);
            Panel9.Controls.Add(Label72);
            Panel9.Controls.Add(Label71);
            Panel9.Controls.Add(Label70);
            Panel9.Controls.Add(Label69);
            Panel9.Controls.Add(PictureBox3);
            Panel9.Controls.Add(Label68);
            Panel9.Controls.Add(Label67);
            Panel9.Controls.Add(Button18);
            Panel9.Location = new System.Drawing.Point(30, 93);
            Panel9.Name = "Panel9";
            Panel9.Size = new System.Drawing.Size(44, 40);
            Panel9.TabIndex = 5;
            Panel9.Visible = false;
            // 
            // Label90
            // 
            Label90.AutoSize = true;
            Label90.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label90.Location = new System.Drawing.Point(662, 161);
            Label90.Name = "Label90";
            Label90.Size = new System.Drawing.Size(88, 13);
            Label90.TabIndex = 26;
            Label90.Text = "SCORE 40000";
            // 
            // Label89
            // 
            Label89.AutoSize = true;
            Label89.Location = new System.Drawing.Point(695, 63);
            Label89.Name = "Label89";
            Label89.Size = new System.Drawing.Size(25, 13);
            Label89.TabIndex = 25;
            Label89.Text = "Exo";
            // 
            // Label87
            // 
            Label87.AutoSize = true;
            Label87.Location = new System.Drawing.Point(263, 366);
            Label87.Name = "Label87";
            Label87.Size = new System.Drawing.Size(47, 13);
            Label87.TabIndex = 24;
            Label87.Text = "Miniborg";
            // 
            // Label86
            // 
            Label86.AutoSize = true;
            Label86.Location = new System.Drawing.Point(164, 353);
            Label86.Name = "Label86";
            Label86.Size = new System.Drawing.Size(29, 13);
            Label86.TabIndex = 23;
            Label86.Text = "Borg";
            // 
            // Label85
            // 
            Label85.AutoSize = true;
            Label85.Location = new System.Drawing.Point(39, 331);
            Label85.Name = "Label85";
            Label85.Size = new System.Drawing.Size(58, 13);
            Label85.TabIndex = 22;
            Label85.Text = "Spacebam";
            // 
            // Label84
            // 
            Label84.AutoSize = true;
            Label84.Location = new System.Drawing.Point(191, 236);
            Label84.Name = "Label84";
            Label84.Size = new System.Drawing.Size(26, 13);
            Label84.TabIndex = 21;
            Label84.Text = "Kup";
            // 
            // Label82
            // 
            Label82.AutoSize = true;
            Label82.Location = new System.Drawing.Point(77, 232);
            Label82.Name = "Label82";
            Label82.Size = new System.Drawing.Size(36, 13);
            Label82.TabIndex = 20;
            Label82.Text = "Flutch";
            // 
            // PictureBox8
            // 
            PictureBox8.BackgroundImage = My.Resources.Resources.Spacebam;
            PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox8.Location = new System.Drawing.Point(39, 347);
            PictureBox8.Name = "PictureBox8";
            PictureBox8.Size = new System.Drawing.Size(56, 65);
            PictureBox8.TabIndex = 18;
            PictureBox8.TabStop = false;
            // 
            // Label78
            // 
            Label78.AutoSize = true;
            Label78.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label78.Location = new System.Drawing.Point(27, 415);
            Label78.Name = "Label78";
            Label78.Size = new System.Drawing.Size(81, 13);
            Label78.TabIndex = 17;
            Label78.Text = "SCORE 4500";
            // 
            // PictureBox7
            // 
            PictureBox7.BackgroundImage = My.Resources.Resources.kup;
            PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox7.Location = new System.Drawing.Point(174, 252);
            PictureBox7.Name = "PictureBox7";
            PictureBox7.Size = new System.Drawing.Size(56, 65);
            PictureBox7.TabIndex = 16;
            PictureBox7.TabStop = false;
            // 
            // Label77
            // 
            Label77.AutoSize = true;
            Label77.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label77.Location = new System.Drawing.Point(162, 320);
            Label77.Name = "Label77";
            Label77.Size = new System.Drawing.Size(81, 13);
            Label77.TabIndex = 15;
            Label77.Text = "SCORE 3000";
            // 
            // PictureBox6
            // 
            PictureBox6.BackgroundImage = My.Resources.Resources.Borg;
            PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox6.Location = new System.Drawing.Point(139, 369);
            PictureBox6.Name = "PictureBox6";
            PictureBox6.Size = new System.Drawing.Size(75, 76);
            PictureBox6.TabIndex = 14;
            PictureBox6.TabStop = false;
            // 
            // Label76
            // 
            Label76.AutoSize = true;
            Label76.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label76.Location = new System.Drawing.Point(136, 448);
            Label76.Name = "Label76";
            Label76.Size = new System.Drawing.Size(81, 13);
            Label76.TabIndex = 13;
            Label76.Text = "SCORE 4000";
            // 
            // Label75
            // 
            Label75.AutoSize = true;
            Label75.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label75.Location = new System.Drawing.Point(244, 423);
            Label75.Name = "Label75";
            Label75.Size = new System.Drawing.Size(81, 13);
            Label75.TabIndex = 12;
            Label75.Text = "SCORE 2800";
            // 
            // PictureBox5
            // 
            PictureBox5.BackgroundImage = My.Resources.Resources.Borg;
            PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox5.Location = new System.Drawing.Point(265, 382);
            PictureBox5.Name = "PictureBox5";
            PictureBox5.Size = new System.Drawing.Size(41, 38);
            PictureBox5.TabIndex = 11;
            PictureBox5.TabStop = false;
            // 
            // Label74
            // 
            Label74.AutoSize = true;
            Label74.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label74.Location = new System.Drawing.Point(53, 289);
            Label74.Name = "Label74";
            Label74.Size = new System.Drawing.Size(81, 13);
            Label74.TabIndex = 10;
            Label74.Text = "SCORE 1500";
            // 
            // PictureBox4
            // 
            PictureBox4.BackgroundImage = My.Resources.Resources.Flutch;
            PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox4.Location = new System.Drawing.Point(74, 248);
            PictureBox4.Name = "PictureBox4";
            PictureBox4.Size = new System.Drawing.Size(41, 38);
            PictureBox4.TabIndex = 9;
            PictureBox4.TabStop = false;
            // 
            // Label73
            // 
            Label73.AutoSize = true;
            Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label73.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label73.Location = new System.Drawing.Point(875, 34);
            Label73.Name = "Label73";
            Label73.Size = new System.Drawing.Size(213, 178);
            Label73.TabIndex = 8;
            Label73.Text = resources.GetString("Label73.Text");
            // 
            // Label72
            // 
            Label72.AutoSize = true;
            Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            Label72.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label72.Location = new System.Drawing.Point(50, 62);
            Label72.Name = "Label72";
            Label72.Size = new System.Drawing.Size(259, 128);
            Label72.TabIndex = 7;
            Label72.Text = "Angriffaufwertung: Startwert 1\r\n\r\nAufwertung 1: +1 Angriffkraft - 60 Gold\r\n\r\nAuf" +
    "wertung 2: +1 Angriffkraft - 70 Gold\r\n\r\nAufwertung 3: +1 Angriffkraft - 70 Gold";
            // 
            // Label71
            // 
            Label71.AutoSize = true;
            Label71.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label71.Location = new System.Drawing.Point(919, 478);
            Label71.Name = "Label71";
            Label71.Size = new System.Drawing.Size(206, 32);
            Label71.TabIndex = 6;
            Label71.Text = "Eine frühe Angriffkraftaufwertung\r\nermöglicht dir einen hohen Score!";
            // 
            // Label70
            // 
            Label70.AutoSize = true;
            Label70.Font = new System.Drawing.Font("Microsoft Sans Serif", 14.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label70.Location = new System.Drawing.Point(994, 450);
            Label70.Name = "Label70";
            Label70.Size = new System.Drawing.Size(50, 24);
            Label70.TabIndex = 5;
            Label70.Text = "TIPP";
            // 
            // Label69
            // 
            Label69.AutoSize = true;
            Label69.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label69.Location = new System.Drawing.Point(849, 233);
            Label69.Name = "Label69";
            Label69.Size = new System.Drawing.Size(262, 198);
            Label69.TabIndex = 4;
            Label69.Text = "Scoreauswertung: Ist der Boss besiegt\r\nkommt es zur Bonusauswertung!\r\n\r\nVorhandene" +
    "r SCORE +\r\n\r\nGOLDBONUS: Gold * 48\r\n\r\nLEBENBONUS: Leben * 10\r\n\r\nSCHNELLIGKEITSBONUS:" +
    "\r\n420000 - (Angriffe * 3000)";
            // 
            // PictureBox3
            // 
            PictureBox3.BackgroundImage = My.Resources.Resources.Exo;
            PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            PictureBox3.Location = new System.Drawing.Point(677, 80);
            PictureBox3.Name = "PictureBox3";
            PictureBox3.Size = new System.Drawing.Size(58, 78);
            PictureBox3.TabIndex = 3;
            PictureBox3.TabStop = false;
            // 
            // Label68
            // 
            Label68.AutoSize = true;
            Label68.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label68.Location = new System.Drawing.Point(362, 113);
            Label68.Name = "Label68";
            Label68.Size = new System.Drawing.Size(407, 336);
            Label68.TabIndex = 2;
            Label68.Text = resources.GetString("Label68.Text");
            // 
            // Label67
            // 
            Label67.AutoSize = true;
            Label67.Font = new System.Drawing.Font("Microsoft Sans Serif", 48f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label67.Location = new System.Drawing.Point(469, 18);
            Label67.Name = "Label67";
            Label67.Size = new System.Drawing.Size(185, 73);
            Label67.TabIndex = 1;
            Label67.Text = "INFO";
            // 
            // Button18
            // 
            Button18.Location = new System.Drawing.Point(506, 483);
            Button18.Name = "Button18";
            Button18.Size = new System.Drawing.Size(144, 38);
            Button18.TabIndex = 0;
            Button18.TabStop = false;
            Button18.Text = "Schließen";
            Button18.UseVisualStyleBackColor = true;
            // 
            // Label35
            // 
            Label35.AutoSize = true;
            Label35.Font = new System.Drawing.Font("Microsoft Sans Serif", 72f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label35.Location = new System.Drawing.Point(12, 743);
            Label35.Name = "Label35";
            Label35.Size = new System.Drawing.Size(635, 108);
            Label35.TabIndex = 6;
            Label35.Text = "GAME OVER";
            Label35.Visible = false;
            // 
            // Button21
            // 
            Button21.Enabled = false;
            Button21.Location = new System.Drawing.Point(12, 54);
            Button21.Name = "Button21";
            Button21.Size = new System.Drawing.Size(75, 23);
            Button21.TabIndex = 7;
            Button21.Text = "Test";
            Button21.UseVisualStyleBackColor = true;
            Button21.Visible = false;
            // 
            // tf12
            // 
            tf12.Interval = 46;
            // 
            // tf13
            // 
            tf13.Interval = 46;
            // 
            // tf14
            // 
            tf14.Interval = 46;
            // 
            // tf15
            // 
            tf15.Interval = 46;
            // 
            // tf16
            // 
            tf16.Interval = 46;
            // 
            // tf17
            // 
            tf17.Interval = 46;
            // 
            // tf18
            // 
            tf18.Interval = 46;
            // 
            // tf19
            // 
            tf19.Interval = 46;
            // 
            // tf20
            // 
            tf20.Interval = 46;
            // 
            // tf21
            // 
            tf21.Interval = 46;
            // 
            // tf22
            // 
            tf22.Interval = 46;
            // 
            // tf23
            // 
            tf23.Interval = 46;
            // 
            // Panel11
            // 
            Panel11.BackColor = System.Drawing.SystemColors.ControlLight;
            Panel11.Controls.Add(Label79);
            Panel11.Controls.Add(Label66);
            Panel11.Controls.Add(PictureBox2);
            Panel11.Controls.Add(Label65);
            Panel11.Controls.Add(Label64);
            Panel11.Controls.Add(Label63);
            Panel11.Controls.Add(Label62);
            Panel11.Location = new System.Drawing.Point(41, 298);
            Panel11.Name = "Panel11";
            Panel11.Size = new System.Drawing.Size(33, 40);
            Panel11.TabIndex = 8;
            Panel11.Visible = false;
            // 
            // Label79
            // 
            Label79.AutoSize = true;
            Label79.Font = new System.Drawing.Font("Microsoft Sans Serif", 72f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label79.Location = new System.Drawing.Point(4, 41);
            Label79.MinimumSize = new System.Drawing.Size(1152, 0);
            Label79.Name = "Label79";
            Label79.Size = new System.Drawing.Size(1152, 108);
            Label79.TabIndex = 6;
            Label79.Text = "GEWONNEN";
            Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label66
            // 
            Label66.AutoSize = true;
            Label66.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label66.Location = new System.Drawing.Point(252, 334);
            Label66.Name = "Label66";
            Label66.Size = new System.Drawing.Size(646, 42);
            Label66.TabIndex = 5;
            Label66.Text = "+ 420000 - (Angriffe * 3000) = 100000";
            // 
            // PictureBox2
            // 
            PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText;
            PictureBox2.Location = new System.Drawing.Point(255, 394);
            PictureBox2.Name = "PictureBox2";
            PictureBox2.Size = new System.Drawing.Size(634, 2);
            PictureBox2.TabIndex = 4;
            PictureBox2.TabStop = false;
            // 
            // Label65
            // 
            Label65.AutoSize = true;
            Label65.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label65.Location = new System.Drawing.Point(251, 407);
            Label65.Name = "Label65";
            Label65.Size = new System.Drawing.Size(380, 42);
            Label65.TabIndex = 3;
            Label65.Text = "ENDSUMME   xxxxxx";
            // 
            // Label64
            // 
            Label64.AutoSize = true;
            Label64.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label64.Location = new System.Drawing.Point(252, 286);
            Label64.Name = "Label64";
            Label64.Size = new System.Drawing.Size(455, 42);
            Label64.TabIndex = 2;
            Label64.Text = "+ Gold xxx * 48 = totalgold";
            // 
            // Label63
            // 
            Label63.AutoSize = true;
            Label63.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label63.Location = new System.Drawing.Point(252, 238);
            Label63.Name = "Label63";
            Label63.Size = new System.Drawing.Size(502, 42);
            Label63.TabIndex = 1;
            Label63.Text = "+ Leben xxx * 10 = totalleben";
            // 
            // Label62
            // 
            Label62.AutoSize = true;
            Label62.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label62.Location = new System.Drawing.Point(252, 190);
            Label62.Name = "Label62";
            Label62.Size = new System.Drawing.Size(275, 42);
            Label62.TabIndex = 0;
            Label62.Text = "SCORE xxxxxx";
            // 
            // Panel12
            // 
            Panel12.BackColor = System.Drawing.Color.Khaki;
            Panel12.Controls.Add(Label83);
            Panel12.Controls.Add(Label81);
            Panel12.Controls.Add(Label80);
            Panel12.Controls.Add(Button35);
            Panel12.Location = new System.Drawing.Point(40, 139);
            Panel12.Name = "Panel12";
            Panel12.Size = new System.Drawing.Size(33, 36);
            Panel12.TabIndex = 9;
            Panel12.Visible = false;
            // 
            // Label83
            // 
            Label83.AutoSize = true;
            Label83.Font = new System.Drawing.Font("Microsoft Sans Serif", 36f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label83.Location = new System.Drawing.Point(505, 171);
            Label83.Name = "Label83";
            Label83.Size = new System.Drawing.Size(537, 275);
            Label83.TabIndex = 4;
            Label83.Text = "300000 TOTAL SCORE\r\n295000 TOTAL SCORE\r\n290000 TOTAL SCORE\r\n285000 TOTAL SCORE\r\n"+
    "280000 TOTAL SCORE";
            // 
            // Label81
            // 
            Label81.AutoSize = true;
            Label81.Font = new System.Drawing.Font("Microsoft Sans Serif", 36f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label81.Location = new System.Drawing.Point(113, 171);
            Label81.Name = "Label81";
            Label81.Size = new System.Drawing.Size(341, 275);
            Label81.TabIndex = 2;
            Label81.Text = "1. Erlesener\r\n2. Angehender\r\n3. Erhabener\r\n4. Geechteter\r\n5. Veteran";
            // 
            // Label80
            // 
            Label80.AutoSize = true;
            Label80.Font = new System.Drawing.Font("Microsoft Sans Serif", 72f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label80.Location = new System.Drawing.Point(3, 35);
            Label80.MinimumSize = new System.Drawing.Size(1152, 0);
            Label80.Name = "Label80";
            Label80.Size = new System.Drawing.Size(1152, 108);
            Label80.TabIndex = 1;
            Label80.Text = "RANKING";
            Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Button35
            // 
            Button35.Location = new System.Drawing.Point(506, 483);
            Button35.Name = "Button35";
            Button35.Size = new System.Drawing.Size(144, 38);
            Button35.TabIndex = 0;
            Button35.TabStop = false;
            Button35.Text = "Schließen";
            Button35.UseVisualStyleBackColor = true;
            // 
            // Panel13
            // 
            Panel13.BackColor = System.Drawing.Color.LightGray;
            Panel13.Controls.Add(Label88);
            Panel13.Location = new System.Drawing.Point(0, 0);
            Panel13.Name = "Panel13";
            Panel13.Size = new System.Drawing.Size(104, 10);
            Panel13.TabIndex = 10;
            // 
            // Label88
            // 
            Label88.AutoSize = true;
            Label88.Font = new System.Drawing.Font("Segoe Print", 27.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Label88.Location = new System.Drawing.Point(600, 338);
            Label88.Name = "Label88";
            Label88.Size = new System.Drawing.Size(123, 65);
            Label88.TabIndex = 0;
            Label88.Text = "Lädt.";
            // 
            // ladt
            // 
            ladt.Interval = 12;
            // 
            // Panel14
            // 
            Panel14.Controls.Add(Button38);
            Panel14.Controls.Add(TableLayoutPanel1);
            Panel14.Controls.Add(Label93);
            Panel14.Location = new System.Drawing.Point(30, 186);
            Panel14.Name = "Panel14";
            Panel14.Size = new System.Drawing.Size(26, 75);
            Panel14.TabIndex = 11;
            Panel14.Visible = false;
            // 
            // Button38
            // 
            Button38.Location = new System.Drawing.Point(506, 483);
            Button38.Name = "Button38";
            Button38.Size = new System.Drawing.Size(144, 38);
            Button38.TabIndex = 2;
            Button38.TabStop = false;
            Button38.Text = "Schließen";
            Button38.UseVisualStyleBackColor = true;
            // 
            // TableLayoutPanel1
            // 
            TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single;
            TableLayoutPanel1.ColumnCount = 2;
            TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50f));
            TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50f));
            TableLayoutPanel1.Controls.Add(Label101, 1, 3);
            TableLayoutPanel1.Controls.Add(Label100, 0, 3);
            TableLayoutPanel1.Controls.Add(Label99, 1, 2);
            TableLayoutPanel1.Controls.Add(Label98, 0, 2);
            TableLayoutPanel1.Controls.Add(Label97, 1, 1);
            TableLayoutPanel1.Controls.Add(Label96, 0, 1);
            TableLayoutPanel1.Controls.Add(Label95, 1, 0);
            TableLayoutPanel1.Controls.Add(Label94, 0, 0);
            TableLayoutPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl;
            TableLayoutPanel1.Location = new System.Drawing.Point(252, 146);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            TableLayoutPanel1.RowCount = 4;
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25f));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25f));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25f));
            TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25f));
            TableLayoutPanel1.Size = new System.Drawing.Size(653, 286);
            TableLayoutPanel1.TabIndex = 1;
            // 
            // Label101
            // 
            Label101.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label101.AutoSize = true;
            Label101.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label101.Location = new System.Drawing.Point(458, 228);
            Label101.Name = "Label101";
            Label101.Size = new System.Drawing.Size(62, 42);
            Label101.TabIndex = 7;
            Label101.Text = "F2";
            // 
            // Label100
            // 
            Label100.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label100.AutoSize = true;
            Label100.Font = new System.Drawing.Font("Microsoft Sans Serif", 21.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label100.Location = new System.Drawing.Point(30, 233);
            Label100.Name = "Label100";
            Label100.Size = new System.Drawing.Size(266, 33);
            Label100.TabIndex = 6;
            Label100.Text = "Rüstungaufwertung";
            // 
            // Label99
            // 
            Label99.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label99.AutoSize = true;
            Label99.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label99.Location = new System.Drawing.Point(458, 157);
            Label99.Name = "Label99";
            Label99.Size = new System.Drawing.Size(62, 42);
            Label99.TabIndex = 5;
            Label99.Text = "F1";
            // 
            // Label98
            // 
            Label98.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label98.AutoSize = true;
            Label98.Font = new System.Drawing.Font("Microsoft Sans Serif", 21.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label98.Location = new System.Drawing.Point(42, 161);
            Label98.Name = "Label98";
            Label98.Size = new System.Drawing.Size(242, 33);
            Label98.TabIndex = 4;
            Label98.Text = "Angriffaufwertung";
            // 
            // Label97
            // 
            Label97.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label97.AutoSize = true;
            Label97.Font = new System.Drawing.Font("Microsoft Sans Serif", 27.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label97.Location = new System.Drawing.Point(470, 86);
            Label97.Name = "Label97";
            Label97.Size = new System.Drawing.Size(39, 42);
            Label97.TabIndex = 3;
            Label97.Text = "1";
            // 
            // Label96
            // 
            Label96.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label96.AutoSize = true;
            Label96.Font = new System.Drawing.Font("Microsoft Sans Serif", 24f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label96.Location = new System.Drawing.Point(58, 88);
            Label96.Name = "Label96";
            Label96.Size = new System.Drawing.Size(210, 37);
            Label96.TabIndex = 2;
            Label96.Text = "Score Kaufen";
            // 
            // Label95
            // 
            Label95.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label95.AutoSize = true;
            Label95.Font = new System.Drawing.Font("Microsoft Sans Serif", 26.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label95.Location = new System.Drawing.Point(436, 16);
            Label95.Name = "Label95";
            Label95.Size = new System.Drawing.Size(107, 39);
            Label95.TabIndex = 1;
            Label95.Text = "LEER";
            // 
            // Label94
            // 
            Label94.Anchor = System.Windows.Forms.AnchorStyles.None;
            Label94.AutoSize = true;
            Label94.Font = new System.Drawing.Font("Microsoft Sans Serif", 21.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label94.Location = new System.Drawing.Point(57, 19);
            Label94.Name = "Label94";
            Label94.Size = new System.Drawing.Size(213, 33);
            Label94.TabIndex = 0;
            Label94.Text = "Leben auffüllen";
            // 
            // Label93
            // 
            Label93.AutoSize = true;
            Label93.Font = new System.Drawing.Font("Microsoft Sans Serif", 36f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label93.Location = new System.Drawing.Point(454, 47);
            Label93.Name = "Label93";
            Label93.Size = new System.Drawing.Size(277, 55);
            Label93.TabIndex = 0;
            Label93.Text = "TASTATUR";
            // 
            // map1
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackgroundImage = My.Resources.Resources.uf1;
            ClientSize = new System.Drawing.Size(1366, 768);
            Controls.Add(Panel12);
            Controls.Add(Panel9);
            Controls.Add(Panel14);
            Controls.Add(Panel13);
            Controls.Add(Panel11);
            Controls.Add(Button21);
            Controls.Add(Panel7);
            Controls.Add(Button1);
            Controls.Add(Panel2);
            Controls.Add(Panel1);
            Controls.Add(Label35);
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Name = "map1";
            Text = "map1";
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox12).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            Panel2.ResumeLayout(false);
            Panel10.ResumeLayout(false);
            Panel10.PerformLayout();
            Panel8.ResumeLayout(false);
            Panel8.PerformLayout();
            Panel6.ResumeLayout(false);
            Panel6.PerformLayout();
            Panel5.ResumeLayout(false);
            Panel5.PerformLayout();
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox24).EndInit();
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox23).EndInit();
            Panel7.ResumeLayout(false);
            Panel7.PerformLayout();
            Panel9.ResumeLayout(false);
            Panel9.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox8).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox7).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox6).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox5).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox4).EndInit();
            ((System.ComponentModel.ISupportInitialize)PictureBox3).EndInit();
            Panel11.ResumeLayout(false);
            Panel11.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox2).EndInit();
            Panel12.ResumeLayout(false);
            Panel12.PerformLayout();
            Panel13.ResumeLayout(false);
            Panel13.PerformLayout();
            Panel14.ResumeLayout(false);
            Panel14.PerformLayout();
            TableLayoutPanel1.ResumeLayout(false);
            TableLayoutPanel1.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
#pragma warning restore CS1591
