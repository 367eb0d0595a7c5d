using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace UsbUNIV_IOM
{
	partial class Form1
	{

		#region "Windows フォーム デザイナによって生成されたコード "

		// Form は dispose の一覧を上書きしてクリーン アップを実行
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		// 必ず実行する必要があります。 
		// Windows フォーム デザイナを使って修正可能
		// コード エディタで修正しないでください。
		internal System.Windows.Forms.Button cmdTest;
		public System.Windows.Forms.Label Label7;
		internal System.Windows.Forms.Label Label1;
		public System.Windows.Forms.Label lblIO2_7;
		public System.Windows.Forms.Label lblIO2_6;
		public System.Windows.Forms.Label lblIO2_5;
		public System.Windows.Forms.Label lblIO2_4;
		public System.Windows.Forms.Label lblIO2_3;
		public System.Windows.Forms.Label lblIO2_2;
		public System.Windows.Forms.Label lblIO2_1;
		public System.Windows.Forms.Label lblIO2_0;
		public System.Windows.Forms.Label lblIO1_4;
		public System.Windows.Forms.Label lblIO1_7;
		public System.Windows.Forms.Label lblIO1_6;
		public System.Windows.Forms.Label lblIO1_5;
		public System.Windows.Forms.Label lblIO1_0;
		public System.Windows.Forms.Label lblIO1_3;
		public System.Windows.Forms.Label lblIO1_2;
		public System.Windows.Forms.Label lblIO1_1;
		public System.Windows.Forms.ComboBox cmbBtInPIN;
		public System.Windows.Forms.ComboBox cmbBtInBD;
		public System.Windows.Forms.Button cmdBitInp;
		public System.Windows.Forms.ComboBox cmbByteInBD;
		public System.Windows.Forms.ComboBox cmbByteInPIN;
		public System.Windows.Forms.Button cmdByteInp;
		public System.Windows.Forms.Button cmdWordInp;
		public System.Windows.Forms.ComboBox cmbWordInBD;
		public System.Windows.Forms.ComboBox cmbWordInPIN;
		public System.Windows.Forms.ComboBox cmbDWordInPIN;
		public System.Windows.Forms.ComboBox cmbDWordInBD;
		public System.Windows.Forms.Button cmdDWordInp;
		public System.Windows.Forms.Button cmdOutputSingle;
		public System.Windows.Forms.Button cmdDWordOut;
		public System.Windows.Forms.ComboBox cmbDWordBD;
		public System.Windows.Forms.ComboBox cmbDWordPIN;
		public System.Windows.Forms.TextBox txtDWordDT;
		public System.Windows.Forms.TextBox txtWordDT;
		public System.Windows.Forms.ComboBox cmbWordPIN;
		public System.Windows.Forms.ComboBox cmbWordBD;
		public System.Windows.Forms.Button cmdWordOut;
		public System.Windows.Forms.TextBox txtByteDT;
		public System.Windows.Forms.Button cmdStatusVersion;
		public System.Windows.Forms.Button cmdQinputSingle;
		public System.Windows.Forms.Button cmdInputSingle;
		public System.Windows.Forms.Button cmdBitOff;
		public System.Windows.Forms.Button cmdBitOn;
		public System.Windows.Forms.Button cmdByteOut;
		public System.Windows.Forms.ComboBox cmbBtOffBD;
		public System.Windows.Forms.ComboBox cmbBtOnBD;
		public System.Windows.Forms.ComboBox cmbBytePIN;
		public System.Windows.Forms.ComboBox cmbBtOffPIN;
		public System.Windows.Forms.ComboBox cmbBtOnPIN;
		public System.Windows.Forms.ComboBox cmbByteBD;
		public System.Windows.Forms.RadioButton optPort_3;
		public System.Windows.Forms.RadioButton optPort_2;
		public System.Windows.Forms.RadioButton optPort_1;
		public System.Windows.Forms.RadioButton optPort_0;
		public System.Windows.Forms.Button cmdOutClr;
		public System.Windows.Forms.Button cmdClose;
		public System.Windows.Forms.Button cmdOpen;
		public System.Windows.Forms.Label Line11;
		public System.Windows.Forms.Label Line10;
		public System.Windows.Forms.Label Line9;
		public System.Windows.Forms.Label lblIinSingle;
		public System.Windows.Forms.Label lblBitInDT;
		public System.Windows.Forms.Label Label10;
		public System.Windows.Forms.Label lblDWordInDT;
		public System.Windows.Forms.Label lblWordInDT;
		public System.Windows.Forms.Label lblByteInDT;
		public System.Windows.Forms.Label Label18;
		public System.Windows.Forms.Label Label17;
		public System.Windows.Forms.Label Label16;
		public System.Windows.Forms.Label Line1;
		public System.Windows.Forms.Label Label15;
		public System.Windows.Forms.Label Label4;
		public System.Windows.Forms.Label _lblION_5;
		public System.Windows.Forms.Label _lblION_4;
		public System.Windows.Forms.Label _Line2_3;
		public System.Windows.Forms.Label _Line2_2;
		public System.Windows.Forms.Label Label3;
		public System.Windows.Forms.Label lblVersion;
		public System.Windows.Forms.Label Label12;
		public System.Windows.Forms.Label Label8;
		public System.Windows.Forms.Label lblStatus;
		public System.Windows.Forms.Label lblQinSingle;
		public System.Windows.Forms.Label Label6;
		public System.Windows.Forms.Label Label5;
		public System.Windows.Forms.Label _Line2_1;
		public System.Windows.Forms.Label Label50;
		public System.Windows.Forms.Label Label29;
		public System.Windows.Forms.Label _lblPt_6;
		public System.Windows.Forms.Label _lblPt_5;
		public System.Windows.Forms.Label _lblPt_4;
		public System.Windows.Forms.Label _Line2_0;
		public System.Windows.Forms.Label Label2;
		public System.Windows.Forms.Label lblSel;
		public System.Windows.Forms.Label lblION_3;
		public System.Windows.Forms.Label lblION_2;
		public System.Windows.Forms.Label lblION_1;
		public System.Windows.Forms.Label lblION_0;
		public System.Windows.Forms.Label _lblOrder_15;
		public System.Windows.Forms.Label _lblOrder_14;
		public System.Windows.Forms.Label _lblOrder_13;
		public System.Windows.Forms.Label _lblOrder_12;
		public System.Windows.Forms.Label _lblOrder_11;
		public System.Windows.Forms.Label _lblOrder_10;
		public System.Windows.Forms.Label _lblOrder_9;
		public System.Windows.Forms.Label _lblOrder_8;
		public System.Windows.Forms.Label _lblOrder_7;
		public System.Windows.Forms.Label _lblOrder_6;
		public System.Windows.Forms.Label _lblOrder_5;
		public System.Windows.Forms.Label _lblOrder_4;
		public System.Windows.Forms.Label _lblPt_3;
		public System.Windows.Forms.Label lblConf;
		public System.Windows.Forms.Label _lblOrder_3;
		public System.Windows.Forms.Label _lblOrder_2;
		public System.Windows.Forms.Label _lblOrder_1;
		public System.Windows.Forms.Label _lblOrder_0;
        private System.Windows.Forms.TextBox txtTest;

        // メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
        // Windows フォーム デザイナを使って修正可能
        // コード エディタで修正しないでください。
        private System.ComponentModel.IContainer components;
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            this.cmdTest = new System.Windows.Forms.Button();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.lblIO2_7 = new System.Windows.Forms.Label();
            this.lblIO2_6 = new System.Windows.Forms.Label();
            this.lblIO2_5 = new System.Windows.Forms.Label();
            this.lblIO2_4 = new System.Windows.Forms.Label();
            this.lblIO2_3 = new System.Windows.Forms.Label();
            this.lblIO2_2 = new System.Windows.Forms.Label();
            this.lblIO2_1 = new System.Windows.Forms.Label();
            this.lblIO2_0 = new System.Windows.Forms.Label();
            this.lblIO1_4 = new System.Windows.Forms.Label();
            this.lblIO1_7 = new System.Windows.Forms.Label();
            this.lblIO1_6 = new System.Windows.Forms.Label();
            this.lblIO1_5 = new System.Windows.Forms.Label();
            this.lblIO1_0 = new System.Windows.Forms.Label();
            this.lblIO1_3 = new System.Windows.Forms.Label();
            this.lblIO1_2 = new System.Windows.Forms.Label();
            this.lblIO1_1 = new System.Windows.Forms.Label();
            this.cmbBtInPIN = new System.Windows.Forms.ComboBox();
            this.cmbBtInBD = new System.Windows.Forms.ComboBox();
            this.cmdBitInp = new System.Windows.Forms.Button();
            this.cmbByteInBD = new System.Windows.Forms.ComboBox();
            this.cmbByteInPIN = new System.Windows.Forms.ComboBox();
            this.cmdByteInp = new System.Windows.Forms.Button();
            this.cmdWordInp = new System.Windows.Forms.Button();
            this.cmbWordInBD = new System.Windows.Forms.ComboBox();
            this.cmbWordInPIN = new System.Windows.Forms.ComboBox();
            this.cmbDWordInPIN = new System.Windows.Forms.ComboBox();
            this.cmbDWordInBD = new System.Windows.Forms.ComboBox();
            this.cmdDWordInp = new System.Windows.Forms.Button();
            this.cmdOutputSingle = new System.Windows.Forms.Button();
            this.cmdDWordOut = new System.Windows.Forms.Button();
            this.cmbDWordBD = new System.Windows.Forms.ComboBox();
            this.cmbDWordPIN = new System.Windows.Forms.ComboBox();
            this.txtDWordDT = new System.Windows.Forms.TextBox();
            this.txtWordDT = new System.Windows.Forms.TextBox();
            this.cmbWordPIN = new System.Windows.Forms.ComboBox();
            this.cmbWordBD = new System.Windows.Forms.ComboBox();
            this.cmdWordOut = new System.Windows.Forms.Button();
            this.txtByteDT = new System.Windows.Forms.TextBox();
            this.cmdStatusVersion = new System.Windows.Forms.Button();
            this.cmdQinputSingle = new System.Windows.Forms.Button();
            this.cmdInputSingle = new System.Windows.Forms.Button();
            this.cmdBitOff = new System.Windows.Forms.Button();
            this.cmdBitOn = new System.Windows.Forms.Button();
            this.cmdByteOut = new System.Windows.Forms.Button();
            this.cmbBtOffBD = new System.Windows.Forms.ComboBox();
            this.cmbBtOnBD = new System.Windows.Forms.ComboBox();
            this.cmbBytePIN = new System.Windows.Forms.ComboBox();
            this.cmbBtOffPIN = new System.Windows.Forms.ComboBox();
            this.cmbBtOnPIN = new System.Windows.Forms.ComboBox();
            this.cmbByteBD = new System.Windows.Forms.ComboBox();
            this.optPort_3 = new System.Windows.Forms.RadioButton();
            this.optPort_2 = new System.Windows.Forms.RadioButton();
            this.optPort_1 = new System.Windows.Forms.RadioButton();
            this.optPort_0 = new System.Windows.Forms.RadioButton();
            this.cmdOutClr = new System.Windows.Forms.Button();
            this.cmdClose = new System.Windows.Forms.Button();
            this.cmdOpen = new System.Windows.Forms.Button();
            this.Line11 = new System.Windows.Forms.Label();
            this.Line10 = new System.Windows.Forms.Label();
            this.Line9 = new System.Windows.Forms.Label();
            this.lblIinSingle = new System.Windows.Forms.Label();
            this.lblBitInDT = new System.Windows.Forms.Label();
            this.Label10 = new System.Windows.Forms.Label();
            this.lblDWordInDT = new System.Windows.Forms.Label();
            this.lblWordInDT = new System.Windows.Forms.Label();
            this.lblByteInDT = new System.Windows.Forms.Label();
            this.Label18 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.Label16 = new System.Windows.Forms.Label();
            this.Line1 = new System.Windows.Forms.Label();
            this.Label15 = new System.Windows.Forms.Label();
            this.Label4 = new System.Windows.Forms.Label();
            this._lblION_5 = new System.Windows.Forms.Label();
            this._lblION_4 = new System.Windows.Forms.Label();
            this._Line2_3 = new System.Windows.Forms.Label();
            this._Line2_2 = new System.Windows.Forms.Label();
            this.Label3 = new System.Windows.Forms.Label();
            this.lblVersion = new System.Windows.Forms.Label();
            this.Label12 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.lblStatus = new System.Windows.Forms.Label();
            this.lblQinSingle = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this._Line2_1 = new System.Windows.Forms.Label();
            this.Label50 = new System.Windows.Forms.Label();
            this.Label29 = new System.Windows.Forms.Label();
            this._lblPt_6 = new System.Windows.Forms.Label();
            this._lblPt_5 = new System.Windows.Forms.Label();
            this._lblPt_4 = new System.Windows.Forms.Label();
            this._Line2_0 = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.lblSel = new System.Windows.Forms.Label();
            this.lblION_3 = new System.Windows.Forms.Label();
            this.lblION_2 = new System.Windows.Forms.Label();
            this.lblION_1 = new System.Windows.Forms.Label();
            this.lblION_0 = new System.Windows.Forms.Label();
            this._lblOrder_15 = new System.Windows.Forms.Label();
            this._lblOrder_14 = new System.Windows.Forms.Label();
            this._lblOrder_13 = new System.Windows.Forms.Label();
            this._lblOrder_12 = new System.Windows.Forms.Label();
            this._lblOrder_11 = new System.Windows.Forms.Label();
            this._lblOrder_10 = new System.Windows.Forms.Label();
            this._lblOrder_9 = new System.Windows.Forms.Label();
            this._lblOrder_8 = new System.Windows.Forms.Label();
            this._lblOrder_7 = new System.Windows.Forms.Label();
            this._lblOrder_6 = new System.Windows.Forms.Label();
            this._lblOrder_5 = new System.Windows.Forms.Label();
            this._lblOrder_4 = new System.Windows.Forms.Label();
            this._lblPt_3 = new System.Windows.Forms.Label();
            this.lblConf = new System.Windows.Forms.Label();
            this._lblOrder_3 = new System.Windows.Forms.Label();
            this._lblOrder_2 = new System.Windows.Forms.Label();
            this._lblOrder_1 = new System.Windows.Forms.Label();
            this._lblOrder_0 = new System.Windows.Forms.Label();
            this.txtTest = new System.Windows.Forms.TextBox();
            this.TimIOM = new System.Windows.Forms.Timer(this.components);
            this.SuspendLayout();
            // 
            // cmdTest
            // 
            this.cmdTest.ForeColor = System.Drawing.Color.Navy;
            this.cmdTest.Location = new System.Drawing.Point(31, 516);
            this.cmdTest.Name = "cmdTest";
            this.cmdTest.Size = new System.Drawing.Size(58, 22);
            this.cmdTest.TabIndex = 353;
            this.cmdTest.Text = "Test";
            this.cmdTest.UseVisualStyleBackColor = true;
            this.cmdTest.Click += new System.EventHandler(this.cmdTest_Click);
            // 
            // Label7
            // 
            this.Label7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label7.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label7.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label7.Location = new System.Drawing.Point(200, 362);
            this.Label7.Name = "Label7";
            this.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label7.Size = new System.Drawing.Size(97, 49);
            this.Label7.TabIndex = 322;
            this.Label7.Text = "基板1のOUT9からOUT14までの6個のPINに\'100111\'を出力します";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("MS UI Gothic", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label1.Location = new System.Drawing.Point(180, 399);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(19, 12);
            this.Label1.TabIndex = 352;
            this.Label1.Text = "<-";
            // 
            // lblIO2_7
            // 
            this.lblIO2_7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_7.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_7.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_7.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_7.Location = new System.Drawing.Point(504, 119);
            this.lblIO2_7.Name = "lblIO2_7";
            this.lblIO2_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_7.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_7.TabIndex = 256;
            this.lblIO2_7.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_7.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_6
            // 
            this.lblIO2_6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_6.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_6.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_6.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_6.Location = new System.Drawing.Point(504, 103);
            this.lblIO2_6.Name = "lblIO2_6";
            this.lblIO2_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_6.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_6.TabIndex = 255;
            this.lblIO2_6.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_6.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_5
            // 
            this.lblIO2_5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_5.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_5.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_5.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_5.Location = new System.Drawing.Point(504, 87);
            this.lblIO2_5.Name = "lblIO2_5";
            this.lblIO2_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_5.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_5.TabIndex = 254;
            this.lblIO2_5.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_5.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_4
            // 
            this.lblIO2_4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_4.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_4.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_4.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_4.Location = new System.Drawing.Point(504, 71);
            this.lblIO2_4.Name = "lblIO2_4";
            this.lblIO2_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_4.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_4.TabIndex = 253;
            this.lblIO2_4.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_4.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_3
            // 
            this.lblIO2_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_3.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_3.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_3.Location = new System.Drawing.Point(360, 119);
            this.lblIO2_3.Name = "lblIO2_3";
            this.lblIO2_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_3.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_3.TabIndex = 252;
            this.lblIO2_3.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_3.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_2
            // 
            this.lblIO2_2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_2.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_2.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_2.Location = new System.Drawing.Point(360, 103);
            this.lblIO2_2.Name = "lblIO2_2";
            this.lblIO2_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_2.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_2.TabIndex = 251;
            this.lblIO2_2.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_2.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_1
            // 
            this.lblIO2_1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_1.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_1.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_1.Location = new System.Drawing.Point(360, 87);
            this.lblIO2_1.Name = "lblIO2_1";
            this.lblIO2_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_1.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_1.TabIndex = 250;
            this.lblIO2_1.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_1.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO2_0
            // 
            this.lblIO2_0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO2_0.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO2_0.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO2_0.ForeColor = System.Drawing.Color.Lime;
            this.lblIO2_0.Location = new System.Drawing.Point(360, 71);
            this.lblIO2_0.Name = "lblIO2_0";
            this.lblIO2_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO2_0.Size = new System.Drawing.Size(89, 17);
            this.lblIO2_0.TabIndex = 249;
            this.lblIO2_0.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO2_0.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO2_MouseDown);
            // 
            // lblIO1_4
            // 
            this.lblIO1_4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_4.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_4.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_4.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_4.Location = new System.Drawing.Point(208, 71);
            this.lblIO1_4.Name = "lblIO1_4";
            this.lblIO1_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_4.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_4.TabIndex = 242;
            this.lblIO1_4.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_4.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_7
            // 
            this.lblIO1_7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_7.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_7.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_7.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_7.Location = new System.Drawing.Point(208, 119);
            this.lblIO1_7.Name = "lblIO1_7";
            this.lblIO1_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_7.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_7.TabIndex = 245;
            this.lblIO1_7.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_7.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_6
            // 
            this.lblIO1_6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_6.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_6.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_6.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_6.Location = new System.Drawing.Point(208, 103);
            this.lblIO1_6.Name = "lblIO1_6";
            this.lblIO1_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_6.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_6.TabIndex = 244;
            this.lblIO1_6.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_6.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_5
            // 
            this.lblIO1_5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_5.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_5.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_5.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_5.Location = new System.Drawing.Point(208, 87);
            this.lblIO1_5.Name = "lblIO1_5";
            this.lblIO1_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_5.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_5.TabIndex = 243;
            this.lblIO1_5.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_5.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_0
            // 
            this.lblIO1_0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_0.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_0.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_0.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_0.Location = new System.Drawing.Point(64, 71);
            this.lblIO1_0.Name = "lblIO1_0";
            this.lblIO1_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_0.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_0.TabIndex = 237;
            this.lblIO1_0.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_0.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_3
            // 
            this.lblIO1_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_3.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_3.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_3.Location = new System.Drawing.Point(64, 119);
            this.lblIO1_3.Name = "lblIO1_3";
            this.lblIO1_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_3.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_3.TabIndex = 241;
            this.lblIO1_3.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_3.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_2
            // 
            this.lblIO1_2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_2.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_2.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_2.Location = new System.Drawing.Point(64, 103);
            this.lblIO1_2.Name = "lblIO1_2";
            this.lblIO1_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_2.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_2.TabIndex = 240;
            this.lblIO1_2.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_2.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // lblIO1_1
            // 
            this.lblIO1_1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblIO1_1.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIO1_1.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblIO1_1.ForeColor = System.Drawing.Color.Lime;
            this.lblIO1_1.Location = new System.Drawing.Point(64, 87);
            this.lblIO1_1.Name = "lblIO1_1";
            this.lblIO1_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIO1_1.Size = new System.Drawing.Size(89, 17);
            this.lblIO1_1.TabIndex = 239;
            this.lblIO1_1.Text = " 1 1 1 1 1 1 1 1";
            this.lblIO1_1.MouseDown += new System.Windows.Forms.MouseEventHandler(this.lblIO1_MouseDown);
            // 
            // cmbBtInPIN
            // 
            this.cmbBtInPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBtInPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBtInPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBtInPIN.Location = new System.Drawing.Point(448, 343);
            this.cmbBtInPIN.Name = "cmbBtInPIN";
            this.cmbBtInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBtInPIN.Size = new System.Drawing.Size(41, 20);
            this.cmbBtInPIN.TabIndex = 337;
            this.cmbBtInPIN.Text = "1";
            // 
            // cmbBtInBD
            // 
            this.cmbBtInBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBtInBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBtInBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBtInBD.Location = new System.Drawing.Point(400, 343);
            this.cmbBtInBD.Name = "cmbBtInBD";
            this.cmbBtInBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBtInBD.Size = new System.Drawing.Size(41, 20);
            this.cmbBtInBD.TabIndex = 336;
            this.cmbBtInBD.Text = "1";
            // 
            // cmdBitInp
            // 
            this.cmdBitInp.BackColor = System.Drawing.SystemColors.Control;
            this.cmdBitInp.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdBitInp.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdBitInp.Location = new System.Drawing.Point(320, 343);
            this.cmdBitInp.Name = "cmdBitInp";
            this.cmdBitInp.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdBitInp.Size = new System.Drawing.Size(73, 20);
            this.cmdBitInp.TabIndex = 335;
            this.cmdBitInp.Text = "Bit 入力";
            this.cmdBitInp.UseVisualStyleBackColor = false;
            this.cmdBitInp.Click += new System.EventHandler(this.cmdBitInp_Click);
            // 
            // cmbByteInBD
            // 
            this.cmbByteInBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbByteInBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbByteInBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbByteInBD.Location = new System.Drawing.Point(400, 255);
            this.cmbByteInBD.Name = "cmbByteInBD";
            this.cmbByteInBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbByteInBD.Size = new System.Drawing.Size(41, 20);
            this.cmbByteInBD.TabIndex = 331;
            this.cmbByteInBD.Text = "1";
            // 
            // cmbByteInPIN
            // 
            this.cmbByteInPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbByteInPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbByteInPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbByteInPIN.Location = new System.Drawing.Point(448, 255);
            this.cmbByteInPIN.Name = "cmbByteInPIN";
            this.cmbByteInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbByteInPIN.Size = new System.Drawing.Size(81, 20);
            this.cmbByteInPIN.TabIndex = 330;
            this.cmbByteInPIN.Text = "IN57_64";
            // 
            // cmdByteInp
            // 
            this.cmdByteInp.BackColor = System.Drawing.SystemColors.Control;
            this.cmdByteInp.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdByteInp.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdByteInp.Location = new System.Drawing.Point(320, 255);
            this.cmdByteInp.Name = "cmdByteInp";
            this.cmdByteInp.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdByteInp.Size = new System.Drawing.Size(73, 20);
            this.cmdByteInp.TabIndex = 329;
            this.cmdByteInp.Text = "バイト入力";
            this.cmdByteInp.UseVisualStyleBackColor = false;
            this.cmdByteInp.Click += new System.EventHandler(this.cmdByteInp_Click);
            // 
            // cmdWordInp
            // 
            this.cmdWordInp.BackColor = System.Drawing.SystemColors.Control;
            this.cmdWordInp.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdWordInp.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdWordInp.Location = new System.Drawing.Point(320, 282);
            this.cmdWordInp.Name = "cmdWordInp";
            this.cmdWordInp.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdWordInp.Size = new System.Drawing.Size(73, 20);
            this.cmdWordInp.TabIndex = 328;
            this.cmdWordInp.Text = "ワード入力";
            this.cmdWordInp.UseVisualStyleBackColor = false;
            this.cmdWordInp.Click += new System.EventHandler(this.cmdWordInp_Click);
            // 
            // cmbWordInBD
            // 
            this.cmbWordInBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbWordInBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbWordInBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbWordInBD.Location = new System.Drawing.Point(400, 282);
            this.cmbWordInBD.Name = "cmbWordInBD";
            this.cmbWordInBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbWordInBD.Size = new System.Drawing.Size(41, 20);
            this.cmbWordInBD.TabIndex = 327;
            this.cmbWordInBD.Text = "1";
            // 
            // cmbWordInPIN
            // 
            this.cmbWordInPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbWordInPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbWordInPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbWordInPIN.Location = new System.Drawing.Point(448, 282);
            this.cmbWordInPIN.Name = "cmbWordInPIN";
            this.cmbWordInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbWordInPIN.Size = new System.Drawing.Size(81, 20);
            this.cmbWordInPIN.TabIndex = 326;
            this.cmbWordInPIN.Text = "IN17_32";
            // 
            // cmbDWordInPIN
            // 
            this.cmbDWordInPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbDWordInPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbDWordInPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbDWordInPIN.Location = new System.Drawing.Point(448, 314);
            this.cmbDWordInPIN.Name = "cmbDWordInPIN";
            this.cmbDWordInPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbDWordInPIN.Size = new System.Drawing.Size(81, 20);
            this.cmbDWordInPIN.TabIndex = 325;
            this.cmbDWordInPIN.Text = "IN33_64";
            // 
            // cmbDWordInBD
            // 
            this.cmbDWordInBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbDWordInBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbDWordInBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbDWordInBD.Location = new System.Drawing.Point(400, 314);
            this.cmbDWordInBD.Name = "cmbDWordInBD";
            this.cmbDWordInBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbDWordInBD.Size = new System.Drawing.Size(41, 20);
            this.cmbDWordInBD.TabIndex = 324;
            this.cmbDWordInBD.Text = "1";
            // 
            // cmdDWordInp
            // 
            this.cmdDWordInp.BackColor = System.Drawing.SystemColors.Control;
            this.cmdDWordInp.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdDWordInp.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdDWordInp.Location = new System.Drawing.Point(320, 314);
            this.cmdDWordInp.Name = "cmdDWordInp";
            this.cmdDWordInp.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdDWordInp.Size = new System.Drawing.Size(73, 20);
            this.cmdDWordInp.TabIndex = 323;
            this.cmdDWordInp.Text = "DWord入力";
            this.cmdDWordInp.UseVisualStyleBackColor = false;
            this.cmdDWordInp.Click += new System.EventHandler(this.cmdDWordInp_Click);
            // 
            // cmdOutputSingle
            // 
            this.cmdOutputSingle.BackColor = System.Drawing.SystemColors.Control;
            this.cmdOutputSingle.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdOutputSingle.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdOutputSingle.Location = new System.Drawing.Point(16, 394);
            this.cmdOutputSingle.Name = "cmdOutputSingle";
            this.cmdOutputSingle.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdOutputSingle.Size = new System.Drawing.Size(161, 20);
            this.cmdOutputSingle.TabIndex = 321;
            this.cmdOutputSingle.Text = "単点出力サンプル";
            this.cmdOutputSingle.UseVisualStyleBackColor = false;
            this.cmdOutputSingle.Click += new System.EventHandler(this.cmdOutputSingle_Click);
            // 
            // cmdDWordOut
            // 
            this.cmdDWordOut.BackColor = System.Drawing.SystemColors.Control;
            this.cmdDWordOut.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdDWordOut.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdDWordOut.Location = new System.Drawing.Point(16, 314);
            this.cmdDWordOut.Name = "cmdDWordOut";
            this.cmdDWordOut.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdDWordOut.Size = new System.Drawing.Size(73, 20);
            this.cmdDWordOut.TabIndex = 320;
            this.cmdDWordOut.Text = "DWord出力";
            this.cmdDWordOut.UseVisualStyleBackColor = false;
            this.cmdDWordOut.Click += new System.EventHandler(this.cmdDWordOut_Click);
            // 
            // cmbDWordBD
            // 
            this.cmbDWordBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbDWordBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbDWordBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbDWordBD.Location = new System.Drawing.Point(96, 314);
            this.cmbDWordBD.Name = "cmbDWordBD";
            this.cmbDWordBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbDWordBD.Size = new System.Drawing.Size(41, 20);
            this.cmbDWordBD.TabIndex = 319;
            this.cmbDWordBD.Text = "1";
            // 
            // cmbDWordPIN
            // 
            this.cmbDWordPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbDWordPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbDWordPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbDWordPIN.Location = new System.Drawing.Point(144, 314);
            this.cmbDWordPIN.Name = "cmbDWordPIN";
            this.cmbDWordPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbDWordPIN.Size = new System.Drawing.Size(81, 20);
            this.cmbDWordPIN.TabIndex = 318;
            this.cmbDWordPIN.Text = "OUT33_64";
            // 
            // txtDWordDT
            // 
            this.txtDWordDT.AcceptsReturn = true;
            this.txtDWordDT.BackColor = System.Drawing.SystemColors.Window;
            this.txtDWordDT.Cursor = System.Windows.Forms.Cursors.IBeam;
            this.txtDWordDT.ForeColor = System.Drawing.SystemColors.WindowText;
            this.txtDWordDT.Location = new System.Drawing.Point(232, 314);
            this.txtDWordDT.MaxLength = 0;
            this.txtDWordDT.Name = "txtDWordDT";
            this.txtDWordDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.txtDWordDT.Size = new System.Drawing.Size(73, 19);
            this.txtDWordDT.TabIndex = 317;
            this.txtDWordDT.Text = "ABCD1234";
            // 
            // txtWordDT
            // 
            this.txtWordDT.AcceptsReturn = true;
            this.txtWordDT.BackColor = System.Drawing.SystemColors.Window;
            this.txtWordDT.Cursor = System.Windows.Forms.Cursors.IBeam;
            this.txtWordDT.ForeColor = System.Drawing.SystemColors.WindowText;
            this.txtWordDT.Location = new System.Drawing.Point(232, 282);
            this.txtWordDT.MaxLength = 0;
            this.txtWordDT.Name = "txtWordDT";
            this.txtWordDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.txtWordDT.Size = new System.Drawing.Size(41, 19);
            this.txtWordDT.TabIndex = 316;
            this.txtWordDT.Text = "6C93";
            // 
            // cmbWordPIN
            // 
            this.cmbWordPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbWordPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbWordPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbWordPIN.Location = new System.Drawing.Point(144, 282);
            this.cmbWordPIN.Name = "cmbWordPIN";
            this.cmbWordPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbWordPIN.Size = new System.Drawing.Size(81, 20);
            this.cmbWordPIN.TabIndex = 315;
            this.cmbWordPIN.Text = "OUT17_32";
            // 
            // cmbWordBD
            // 
            this.cmbWordBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbWordBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbWordBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbWordBD.Location = new System.Drawing.Point(96, 282);
            this.cmbWordBD.Name = "cmbWordBD";
            this.cmbWordBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbWordBD.Size = new System.Drawing.Size(41, 20);
            this.cmbWordBD.TabIndex = 314;
            this.cmbWordBD.Text = "1";
            // 
            // cmdWordOut
            // 
            this.cmdWordOut.BackColor = System.Drawing.SystemColors.Control;
            this.cmdWordOut.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdWordOut.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdWordOut.Location = new System.Drawing.Point(16, 282);
            this.cmdWordOut.Name = "cmdWordOut";
            this.cmdWordOut.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdWordOut.Size = new System.Drawing.Size(73, 20);
            this.cmdWordOut.TabIndex = 313;
            this.cmdWordOut.Text = "ワード出力";
            this.cmdWordOut.UseVisualStyleBackColor = false;
            this.cmdWordOut.Click += new System.EventHandler(this.cmdWordOut_Click);
            // 
            // txtByteDT
            // 
            this.txtByteDT.AcceptsReturn = true;
            this.txtByteDT.BackColor = System.Drawing.SystemColors.Window;
            this.txtByteDT.Cursor = System.Windows.Forms.Cursors.IBeam;
            this.txtByteDT.ForeColor = System.Drawing.SystemColors.WindowText;
            this.txtByteDT.Location = new System.Drawing.Point(232, 255);
            this.txtByteDT.MaxLength = 0;
            this.txtByteDT.Name = "txtByteDT";
            this.txtByteDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.txtByteDT.Size = new System.Drawing.Size(25, 19);
            this.txtByteDT.TabIndex = 311;
            this.txtByteDT.Text = "5A";
            // 
            // cmdStatusVersion
            // 
            this.cmdStatusVersion.BackColor = System.Drawing.SystemColors.Control;
            this.cmdStatusVersion.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdStatusVersion.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdStatusVersion.Location = new System.Drawing.Point(80, 442);
            this.cmdStatusVersion.Name = "cmdStatusVersion";
            this.cmdStatusVersion.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdStatusVersion.Size = new System.Drawing.Size(249, 20);
            this.cmdStatusVersion.TabIndex = 302;
            this.cmdStatusVersion.Text = "I/O基板実装状況とファームウェアバージョン";
            this.cmdStatusVersion.UseVisualStyleBackColor = false;
            this.cmdStatusVersion.Click += new System.EventHandler(this.cmdStatusVersion_Click);
            // 
            // cmdQinputSingle
            // 
            this.cmdQinputSingle.BackColor = System.Drawing.SystemColors.Control;
            this.cmdQinputSingle.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdQinputSingle.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdQinputSingle.Location = new System.Drawing.Point(320, 394);
            this.cmdQinputSingle.Name = "cmdQinputSingle";
            this.cmdQinputSingle.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdQinputSingle.Size = new System.Drawing.Size(161, 20);
            this.cmdQinputSingle.TabIndex = 300;
            this.cmdQinputSingle.Text = "単点出力記録入力サンプル";
            this.cmdQinputSingle.UseVisualStyleBackColor = false;
            this.cmdQinputSingle.Click += new System.EventHandler(this.cmdQinputSingle_Click);
            // 
            // cmdInputSingle
            // 
            this.cmdInputSingle.BackColor = System.Drawing.SystemColors.Control;
            this.cmdInputSingle.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdInputSingle.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdInputSingle.Location = new System.Drawing.Point(320, 370);
            this.cmdInputSingle.Name = "cmdInputSingle";
            this.cmdInputSingle.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdInputSingle.Size = new System.Drawing.Size(161, 20);
            this.cmdInputSingle.TabIndex = 299;
            this.cmdInputSingle.Text = "単点入力サンプル";
            this.cmdInputSingle.UseVisualStyleBackColor = false;
            this.cmdInputSingle.Click += new System.EventHandler(this.cmdInputSingle_Click);
            // 
            // cmdBitOff
            // 
            this.cmdBitOff.BackColor = System.Drawing.SystemColors.Control;
            this.cmdBitOff.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdBitOff.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdBitOff.Location = new System.Drawing.Point(16, 367);
            this.cmdBitOff.Name = "cmdBitOff";
            this.cmdBitOff.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdBitOff.Size = new System.Drawing.Size(73, 20);
            this.cmdBitOff.TabIndex = 298;
            this.cmdBitOff.Text = "Bit OFF";
            this.cmdBitOff.UseVisualStyleBackColor = false;
            this.cmdBitOff.Click += new System.EventHandler(this.cmdBitOff_Click);
            // 
            // cmdBitOn
            // 
            this.cmdBitOn.BackColor = System.Drawing.SystemColors.Control;
            this.cmdBitOn.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdBitOn.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdBitOn.Location = new System.Drawing.Point(16, 343);
            this.cmdBitOn.Name = "cmdBitOn";
            this.cmdBitOn.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdBitOn.Size = new System.Drawing.Size(73, 20);
            this.cmdBitOn.TabIndex = 297;
            this.cmdBitOn.Text = "Bit ON";
            this.cmdBitOn.UseVisualStyleBackColor = false;
            this.cmdBitOn.Click += new System.EventHandler(this.cmdBitOn_Click);
            // 
            // cmdByteOut
            // 
            this.cmdByteOut.BackColor = System.Drawing.SystemColors.Control;
            this.cmdByteOut.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdByteOut.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdByteOut.Location = new System.Drawing.Point(16, 255);
            this.cmdByteOut.Name = "cmdByteOut";
            this.cmdByteOut.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdByteOut.Size = new System.Drawing.Size(73, 20);
            this.cmdByteOut.TabIndex = 296;
            this.cmdByteOut.Text = "バイト出力";
            this.cmdByteOut.UseVisualStyleBackColor = false;
            this.cmdByteOut.Click += new System.EventHandler(this.cmdByteOut_Click);
            // 
            // cmbBtOffBD
            // 
            this.cmbBtOffBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBtOffBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBtOffBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBtOffBD.Location = new System.Drawing.Point(96, 367);
            this.cmbBtOffBD.Name = "cmbBtOffBD";
            this.cmbBtOffBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBtOffBD.Size = new System.Drawing.Size(41, 20);
            this.cmbBtOffBD.TabIndex = 293;
            this.cmbBtOffBD.Text = "1";
            // 
            // cmbBtOnBD
            // 
            this.cmbBtOnBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBtOnBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBtOnBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBtOnBD.Location = new System.Drawing.Point(96, 343);
            this.cmbBtOnBD.Name = "cmbBtOnBD";
            this.cmbBtOnBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBtOnBD.Size = new System.Drawing.Size(41, 20);
            this.cmbBtOnBD.TabIndex = 292;
            this.cmbBtOnBD.Text = "1";
            // 
            // cmbBytePIN
            // 
            this.cmbBytePIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBytePIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBytePIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBytePIN.Location = new System.Drawing.Point(144, 255);
            this.cmbBytePIN.Name = "cmbBytePIN";
            this.cmbBytePIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBytePIN.Size = new System.Drawing.Size(81, 20);
            this.cmbBytePIN.TabIndex = 291;
            this.cmbBytePIN.Text = "OUT57_64";
            // 
            // cmbBtOffPIN
            // 
            this.cmbBtOffPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBtOffPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBtOffPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBtOffPIN.Location = new System.Drawing.Point(144, 367);
            this.cmbBtOffPIN.Name = "cmbBtOffPIN";
            this.cmbBtOffPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBtOffPIN.Size = new System.Drawing.Size(41, 20);
            this.cmbBtOffPIN.TabIndex = 290;
            this.cmbBtOffPIN.Text = "1";
            // 
            // cmbBtOnPIN
            // 
            this.cmbBtOnPIN.BackColor = System.Drawing.SystemColors.Window;
            this.cmbBtOnPIN.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbBtOnPIN.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbBtOnPIN.Location = new System.Drawing.Point(144, 343);
            this.cmbBtOnPIN.Name = "cmbBtOnPIN";
            this.cmbBtOnPIN.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbBtOnPIN.Size = new System.Drawing.Size(41, 20);
            this.cmbBtOnPIN.TabIndex = 289;
            this.cmbBtOnPIN.Text = "1";
            // 
            // cmbByteBD
            // 
            this.cmbByteBD.BackColor = System.Drawing.SystemColors.Window;
            this.cmbByteBD.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmbByteBD.ForeColor = System.Drawing.SystemColors.WindowText;
            this.cmbByteBD.Location = new System.Drawing.Point(96, 255);
            this.cmbByteBD.Name = "cmbByteBD";
            this.cmbByteBD.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmbByteBD.Size = new System.Drawing.Size(41, 20);
            this.cmbByteBD.TabIndex = 288;
            this.cmbByteBD.Text = "1";
            // 
            // optPort_3
            // 
            this.optPort_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.optPort_3.Cursor = System.Windows.Forms.Cursors.Default;
            this.optPort_3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.optPort_3.Location = new System.Drawing.Point(352, 170);
            this.optPort_3.Name = "optPort_3";
            this.optPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.optPort_3.Size = new System.Drawing.Size(17, 17);
            this.optPort_3.TabIndex = 263;
            this.optPort_3.TabStop = true;
            this.optPort_3.Text = "Option1";
            this.optPort_3.UseVisualStyleBackColor = false;
            this.optPort_3.CheckedChanged += new System.EventHandler(this.optPort_CheckedChanged);
            // 
            // optPort_2
            // 
            this.optPort_2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.optPort_2.Cursor = System.Windows.Forms.Cursors.Default;
            this.optPort_2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.optPort_2.Location = new System.Drawing.Point(312, 170);
            this.optPort_2.Name = "optPort_2";
            this.optPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.optPort_2.Size = new System.Drawing.Size(17, 17);
            this.optPort_2.TabIndex = 262;
            this.optPort_2.TabStop = true;
            this.optPort_2.Text = "Option1";
            this.optPort_2.UseVisualStyleBackColor = false;
            this.optPort_2.CheckedChanged += new System.EventHandler(this.optPort_CheckedChanged);
            // 
            // optPort_1
            // 
            this.optPort_1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.optPort_1.Cursor = System.Windows.Forms.Cursors.Default;
            this.optPort_1.ForeColor = System.Drawing.SystemColors.ControlText;
            this.optPort_1.Location = new System.Drawing.Point(272, 170);
            this.optPort_1.Name = "optPort_1";
            this.optPort_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.optPort_1.Size = new System.Drawing.Size(17, 17);
            this.optPort_1.TabIndex = 261;
            this.optPort_1.TabStop = true;
            this.optPort_1.Text = "Option1";
            this.optPort_1.UseVisualStyleBackColor = false;
            this.optPort_1.CheckedChanged += new System.EventHandler(this.optPort_CheckedChanged);
            // 
            // optPort_0
            // 
            this.optPort_0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.optPort_0.Cursor = System.Windows.Forms.Cursors.Default;
            this.optPort_0.ForeColor = System.Drawing.SystemColors.ControlText;
            this.optPort_0.Location = new System.Drawing.Point(232, 170);
            this.optPort_0.Name = "optPort_0";
            this.optPort_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.optPort_0.Size = new System.Drawing.Size(17, 17);
            this.optPort_0.TabIndex = 260;
            this.optPort_0.TabStop = true;
            this.optPort_0.Text = "Option1";
            this.optPort_0.UseVisualStyleBackColor = false;
            this.optPort_0.CheckedChanged += new System.EventHandler(this.optPort_CheckedChanged);
            // 
            // cmdOutClr
            // 
            this.cmdOutClr.BackColor = System.Drawing.SystemColors.Control;
            this.cmdOutClr.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdOutClr.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdOutClr.Location = new System.Drawing.Point(392, 157);
            this.cmdOutClr.Name = "cmdOutClr";
            this.cmdOutClr.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdOutClr.Size = new System.Drawing.Size(81, 33);
            this.cmdOutClr.TabIndex = 258;
            this.cmdOutClr.Text = "All Out Clr";
            this.cmdOutClr.UseVisualStyleBackColor = false;
            this.cmdOutClr.Click += new System.EventHandler(this.cmdOutClr_Click);
            // 
            // cmdClose
            // 
            this.cmdClose.BackColor = System.Drawing.SystemColors.Control;
            this.cmdClose.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdClose.Location = new System.Drawing.Point(472, 10);
            this.cmdClose.Name = "cmdClose";
            this.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdClose.Size = new System.Drawing.Size(89, 24);
            this.cmdClose.TabIndex = 257;
            this.cmdClose.Text = "Close(&C)";
            this.cmdClose.UseVisualStyleBackColor = false;
            this.cmdClose.Click += new System.EventHandler(this.cmdClose_Click);
            // 
            // cmdOpen
            // 
            this.cmdOpen.BackColor = System.Drawing.SystemColors.Control;
            this.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default;
            this.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText;
            this.cmdOpen.Location = new System.Drawing.Point(346, 10);
            this.cmdOpen.Name = "cmdOpen";
            this.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.cmdOpen.Size = new System.Drawing.Size(86, 24);
            this.cmdOpen.TabIndex = 236;
            this.cmdOpen.Text = "Open(&O)";
            this.cmdOpen.UseVisualStyleBackColor = false;
            this.cmdOpen.Click += new System.EventHandler(this.cmdOpen_Click);
            // 
            // Line11
            // 
            this.Line11.BackColor = System.Drawing.SystemColors.WindowText;
            this.Line11.Location = new System.Drawing.Point(528, 378);
            this.Line11.Name = "Line11";
            this.Line11.Size = new System.Drawing.Size(1, 24);
            this.Line11.TabIndex = 338;
            // 
            // Line10
            // 
            this.Line10.BackColor = System.Drawing.SystemColors.WindowText;
            this.Line10.Location = new System.Drawing.Point(520, 402);
            this.Line10.Name = "Line10";
            this.Line10.Size = new System.Drawing.Size(8, 1);
            this.Line10.TabIndex = 341;
            // 
            // Line9
            // 
            this.Line9.BackColor = System.Drawing.SystemColors.WindowText;
            this.Line9.Location = new System.Drawing.Point(520, 378);
            this.Line9.Name = "Line9";
            this.Line9.Size = new System.Drawing.Size(8, 1);
            this.Line9.TabIndex = 342;
            // 
            // lblIinSingle
            // 
            this.lblIinSingle.BackColor = System.Drawing.Color.White;
            this.lblIinSingle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblIinSingle.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblIinSingle.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblIinSingle.Location = new System.Drawing.Point(488, 370);
            this.lblIinSingle.Name = "lblIinSingle";
            this.lblIinSingle.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblIinSingle.Size = new System.Drawing.Size(25, 20);
            this.lblIinSingle.TabIndex = 346;
            this.lblIinSingle.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // lblBitInDT
            // 
            this.lblBitInDT.BackColor = System.Drawing.Color.White;
            this.lblBitInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblBitInDT.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblBitInDT.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblBitInDT.Location = new System.Drawing.Point(496, 343);
            this.lblBitInDT.Name = "lblBitInDT";
            this.lblBitInDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblBitInDT.Size = new System.Drawing.Size(17, 20);
            this.lblBitInDT.TabIndex = 345;
            this.lblBitInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label10
            // 
            this.Label10.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label10.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label10.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label10.Location = new System.Drawing.Point(536, 349);
            this.Label10.Name = "Label10";
            this.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label10.Size = new System.Drawing.Size(73, 73);
            this.Label10.TabIndex = 344;
            this.Label10.Text = "基板1のIN9からIN14までの6個のPIN入力(上)と出力記録(下)を読み出します";
            // 
            // lblDWordInDT
            // 
            this.lblDWordInDT.BackColor = System.Drawing.Color.White;
            this.lblDWordInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblDWordInDT.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblDWordInDT.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblDWordInDT.Location = new System.Drawing.Point(536, 314);
            this.lblDWordInDT.Name = "lblDWordInDT";
            this.lblDWordInDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblDWordInDT.Size = new System.Drawing.Size(73, 20);
            this.lblDWordInDT.TabIndex = 343;
            this.lblDWordInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // lblWordInDT
            // 
            this.lblWordInDT.BackColor = System.Drawing.Color.White;
            this.lblWordInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblWordInDT.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblWordInDT.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblWordInDT.Location = new System.Drawing.Point(536, 282);
            this.lblWordInDT.Name = "lblWordInDT";
            this.lblWordInDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblWordInDT.Size = new System.Drawing.Size(41, 20);
            this.lblWordInDT.TabIndex = 340;
            this.lblWordInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // lblByteInDT
            // 
            this.lblByteInDT.BackColor = System.Drawing.Color.White;
            this.lblByteInDT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblByteInDT.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblByteInDT.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblByteInDT.Location = new System.Drawing.Point(536, 255);
            this.lblByteInDT.Name = "lblByteInDT";
            this.lblByteInDT.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblByteInDT.Size = new System.Drawing.Size(25, 20);
            this.lblByteInDT.TabIndex = 339;
            this.lblByteInDT.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label18
            // 
            this.Label18.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label18.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label18.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label18.Location = new System.Drawing.Point(400, 234);
            this.Label18.Name = "Label18";
            this.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label18.Size = new System.Drawing.Size(49, 17);
            this.Label18.TabIndex = 334;
            this.Label18.Text = "BOARD";
            // 
            // Label17
            // 
            this.Label17.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label17.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label17.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label17.Location = new System.Drawing.Point(536, 234);
            this.Label17.Name = "Label17";
            this.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label17.Size = new System.Drawing.Size(73, 17);
            this.Label17.TabIndex = 333;
            this.Label17.Text = "DATA (HEX)";
            // 
            // Label16
            // 
            this.Label16.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label16.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label16.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label16.Location = new System.Drawing.Point(456, 234);
            this.Label16.Name = "Label16";
            this.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label16.Size = new System.Drawing.Size(65, 17);
            this.Label16.TabIndex = 332;
            this.Label16.Text = "INPUT  PIN";
            // 
            // Line1
            // 
            this.Line1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this.Line1.Location = new System.Drawing.Point(312, 242);
            this.Line1.Name = "Line1";
            this.Line1.Size = new System.Drawing.Size(1, 168);
            this.Line1.TabIndex = 347;
            // 
            // Label15
            // 
            this.Label15.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label15.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label15.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label15.Location = new System.Drawing.Point(160, 234);
            this.Label15.Name = "Label15";
            this.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label15.Size = new System.Drawing.Size(66, 17);
            this.Label15.TabIndex = 312;
            this.Label15.Text = "OUT  PIN";
            // 
            // Label4
            // 
            this.Label4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label4.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label4.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.Label4.Location = new System.Drawing.Point(32, 448);
            this.Label4.Name = "Label4";
            this.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label4.Size = new System.Drawing.Size(42, 17);
            this.Label4.TabIndex = 310;
            this.Label4.Text = "INFO";
            // 
            // _lblION_5
            // 
            this._lblION_5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblION_5.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblION_5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblION_5.ForeColor = System.Drawing.Color.Blue;
            this._lblION_5.Location = new System.Drawing.Point(344, 234);
            this._lblION_5.Name = "_lblION_5";
            this._lblION_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblION_5.Size = new System.Drawing.Size(25, 17);
            this._lblION_5.TabIndex = 309;
            this._lblION_5.Text = "I N";
            // 
            // _lblION_4
            // 
            this._lblION_4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblION_4.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblION_4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblION_4.ForeColor = System.Drawing.Color.Red;
            this._lblION_4.Location = new System.Drawing.Point(40, 234);
            this._lblION_4.Name = "_lblION_4";
            this._lblION_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblION_4.Size = new System.Drawing.Size(35, 17);
            this._lblION_4.TabIndex = 308;
            this._lblION_4.Text = "OUT";
            // 
            // _Line2_3
            // 
            this._Line2_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this._Line2_3.Location = new System.Drawing.Point(24, 426);
            this._Line2_3.Name = "_Line2_3";
            this._Line2_3.Size = new System.Drawing.Size(352, 1);
            this._Line2_3.TabIndex = 348;
            // 
            // _Line2_2
            // 
            this._Line2_2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this._Line2_2.Location = new System.Drawing.Point(376, 426);
            this._Line2_2.Name = "_Line2_2";
            this._Line2_2.Size = new System.Drawing.Size(216, 1);
            this._Line2_2.TabIndex = 349;
            // 
            // Label3
            // 
            this.Label3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label3.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label3.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.Label3.Location = new System.Drawing.Point(40, 210);
            this.Label3.Name = "Label3";
            this.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label3.Size = new System.Drawing.Size(529, 25);
            this.Label3.TabIndex = 307;
            this.Label3.Text = "アプリケーションに組み込むときのサンプルです、対応コードをご覧ください";
            // 
            // lblVersion
            // 
            this.lblVersion.BackColor = System.Drawing.Color.White;
            this.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblVersion.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblVersion.Location = new System.Drawing.Point(472, 442);
            this.lblVersion.Name = "lblVersion";
            this.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblVersion.Size = new System.Drawing.Size(121, 20);
            this.lblVersion.TabIndex = 304;
            this.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label12
            // 
            this.Label12.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label12.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label12.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label12.Location = new System.Drawing.Point(424, 447);
            this.Label12.Name = "Label12";
            this.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label12.Size = new System.Drawing.Size(49, 17);
            this.Label12.TabIndex = 306;
            this.Label12.Text = "Version";
            // 
            // Label8
            // 
            this.Label8.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label8.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label8.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label8.Location = new System.Drawing.Point(344, 447);
            this.Label8.Name = "Label8";
            this.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label8.Size = new System.Drawing.Size(39, 17);
            this.Label8.TabIndex = 305;
            this.Label8.Text = "Status";
            // 
            // lblStatus
            // 
            this.lblStatus.BackColor = System.Drawing.Color.White;
            this.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblStatus.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblStatus.Location = new System.Drawing.Point(384, 442);
            this.lblStatus.Name = "lblStatus";
            this.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblStatus.Size = new System.Drawing.Size(33, 20);
            this.lblStatus.TabIndex = 303;
            this.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // lblQinSingle
            // 
            this.lblQinSingle.BackColor = System.Drawing.Color.White;
            this.lblQinSingle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblQinSingle.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblQinSingle.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblQinSingle.Location = new System.Drawing.Point(488, 394);
            this.lblQinSingle.Name = "lblQinSingle";
            this.lblQinSingle.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblQinSingle.Size = new System.Drawing.Size(25, 20);
            this.lblQinSingle.TabIndex = 301;
            this.lblQinSingle.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label6
            // 
            this.Label6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label6.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label6.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label6.Location = new System.Drawing.Point(232, 234);
            this.Label6.Name = "Label6";
            this.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label6.Size = new System.Drawing.Size(73, 17);
            this.Label6.TabIndex = 295;
            this.Label6.Text = "DATA (HEX)";
            // 
            // Label5
            // 
            this.Label5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label5.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label5.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label5.Location = new System.Drawing.Point(96, 234);
            this.Label5.Name = "Label5";
            this.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label5.Size = new System.Drawing.Size(49, 17);
            this.Label5.TabIndex = 294;
            this.Label5.Text = "BOARD";
            // 
            // _Line2_1
            // 
            this._Line2_1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this._Line2_1.Location = new System.Drawing.Point(16, 202);
            this._Line2_1.Name = "_Line2_1";
            this._Line2_1.Size = new System.Drawing.Size(576, 1);
            this._Line2_1.TabIndex = 350;
            // 
            // Label50
            // 
            this.Label50.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label50.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label50.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label50.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label50.Location = new System.Drawing.Point(96, 170);
            this.Label50.Name = "Label50";
            this.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label50.Size = new System.Drawing.Size(137, 25);
            this.Label50.TabIndex = 287;
            this.Label50.Text = "for Monitor   -->";
            // 
            // Label29
            // 
            this.Label29.BackColor = System.Drawing.Color.White;
            this.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.Label29.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label29.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label29.Location = new System.Drawing.Point(152, 14);
            this.Label29.Name = "Label29";
            this.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label29.Size = new System.Drawing.Size(145, 19);
            this.Label29.TabIndex = 286;
            this.Label29.Text = "RENTANIX USB-UNIV-IO";
            // 
            // _lblPt_6
            // 
            this._lblPt_6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblPt_6.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblPt_6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblPt_6.ForeColor = System.Drawing.SystemColors.ControlText;
            this._lblPt_6.Location = new System.Drawing.Point(224, 154);
            this._lblPt_6.Name = "_lblPt_6";
            this._lblPt_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblPt_6.Size = new System.Drawing.Size(30, 17);
            this._lblPt_6.TabIndex = 285;
            this._lblPt_6.Text = "1, 2";
            // 
            // _lblPt_5
            // 
            this._lblPt_5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblPt_5.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblPt_5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblPt_5.ForeColor = System.Drawing.SystemColors.ControlText;
            this._lblPt_5.Location = new System.Drawing.Point(266, 154);
            this._lblPt_5.Name = "_lblPt_5";
            this._lblPt_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblPt_5.Size = new System.Drawing.Size(34, 17);
            this._lblPt_5.TabIndex = 284;
            this._lblPt_5.Text = "3, 4";
            // 
            // _lblPt_4
            // 
            this._lblPt_4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblPt_4.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblPt_4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblPt_4.ForeColor = System.Drawing.SystemColors.ControlText;
            this._lblPt_4.Location = new System.Drawing.Point(306, 154);
            this._lblPt_4.Name = "_lblPt_4";
            this._lblPt_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblPt_4.Size = new System.Drawing.Size(34, 17);
            this._lblPt_4.TabIndex = 283;
            this._lblPt_4.Text = "5, 6";
            // 
            // _Line2_0
            // 
            this._Line2_0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(128)))), ((int)(((byte)(128)))), ((int)(((byte)(255)))));
            this._Line2_0.Location = new System.Drawing.Point(16, 42);
            this._Line2_0.Name = "_Line2_0";
            this._Line2_0.Size = new System.Drawing.Size(576, 1);
            this._Line2_0.TabIndex = 351;
            // 
            // Label2
            // 
            this.Label2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.Label2.Cursor = System.Windows.Forms.Cursors.Default;
            this.Label2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label2.ForeColor = System.Drawing.SystemColors.ControlText;
            this.Label2.Location = new System.Drawing.Point(32, 14);
            this.Label2.Name = "Label2";
            this.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.Label2.Size = new System.Drawing.Size(105, 25);
            this.Label2.TabIndex = 282;
            this.Label2.Text = "Target USB  ：";
            // 
            // lblSel
            // 
            this.lblSel.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lblSel.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblSel.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.lblSel.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblSel.Location = new System.Drawing.Point(32, 157);
            this.lblSel.Name = "lblSel";
            this.lblSel.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblSel.Size = new System.Drawing.Size(145, 17);
            this.lblSel.TabIndex = 281;
            this.lblSel.Text = "Select Board Group";
            // 
            // lblION_3
            // 
            this.lblION_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lblION_3.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblION_3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.lblION_3.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.lblION_3.Location = new System.Drawing.Point(512, 55);
            this.lblION_3.Name = "lblION_3";
            this.lblION_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblION_3.Size = new System.Drawing.Size(81, 17);
            this.lblION_3.TabIndex = 280;
            this.lblION_3.Text = "I/O Board2";
            // 
            // lblION_2
            // 
            this.lblION_2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lblION_2.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblION_2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.lblION_2.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.lblION_2.Location = new System.Drawing.Point(368, 55);
            this.lblION_2.Name = "lblION_2";
            this.lblION_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblION_2.Size = new System.Drawing.Size(81, 17);
            this.lblION_2.TabIndex = 279;
            this.lblION_2.Text = "I/O Board2";
            // 
            // lblION_1
            // 
            this.lblION_1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lblION_1.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblION_1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.lblION_1.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.lblION_1.Location = new System.Drawing.Point(216, 55);
            this.lblION_1.Name = "lblION_1";
            this.lblION_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblION_1.Size = new System.Drawing.Size(89, 17);
            this.lblION_1.TabIndex = 278;
            this.lblION_1.Text = "I/O Board1";
            // 
            // lblION_0
            // 
            this.lblION_0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.lblION_0.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblION_0.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.lblION_0.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this.lblION_0.Location = new System.Drawing.Point(72, 55);
            this.lblION_0.Name = "lblION_0";
            this.lblION_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblION_0.Size = new System.Drawing.Size(73, 17);
            this.lblION_0.TabIndex = 277;
            this.lblION_0.Text = "I/O Board1";
            // 
            // _lblOrder_15
            // 
            this._lblOrder_15.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_15.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_15.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_15.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_15.Location = new System.Drawing.Point(456, 74);
            this._lblOrder_15.Name = "_lblOrder_15";
            this._lblOrder_15.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_15.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_15.TabIndex = 276;
            this._lblOrder_15.Text = "33-40";
            // 
            // _lblOrder_14
            // 
            this._lblOrder_14.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_14.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_14.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_14.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_14.Location = new System.Drawing.Point(456, 90);
            this._lblOrder_14.Name = "_lblOrder_14";
            this._lblOrder_14.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_14.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_14.TabIndex = 275;
            this._lblOrder_14.Text = "41-48";
            // 
            // _lblOrder_13
            // 
            this._lblOrder_13.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_13.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_13.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_13.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_13.Location = new System.Drawing.Point(456, 106);
            this._lblOrder_13.Name = "_lblOrder_13";
            this._lblOrder_13.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_13.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_13.TabIndex = 274;
            this._lblOrder_13.Text = "49-56";
            // 
            // _lblOrder_12
            // 
            this._lblOrder_12.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_12.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_12.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_12.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_12.Location = new System.Drawing.Point(456, 122);
            this._lblOrder_12.Name = "_lblOrder_12";
            this._lblOrder_12.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_12.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_12.TabIndex = 273;
            this._lblOrder_12.Text = "57-64";
            // 
            // _lblOrder_11
            // 
            this._lblOrder_11.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_11.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_11.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_11.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_11.Location = new System.Drawing.Point(328, 74);
            this._lblOrder_11.Name = "_lblOrder_11";
            this._lblOrder_11.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_11.Size = new System.Drawing.Size(33, 17);
            this._lblOrder_11.TabIndex = 272;
            this._lblOrder_11.Text = "1-8";
            // 
            // _lblOrder_10
            // 
            this._lblOrder_10.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_10.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_10.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_10.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_10.Location = new System.Drawing.Point(320, 90);
            this._lblOrder_10.Name = "_lblOrder_10";
            this._lblOrder_10.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_10.Size = new System.Drawing.Size(41, 17);
            this._lblOrder_10.TabIndex = 271;
            this._lblOrder_10.Text = "9-16";
            // 
            // _lblOrder_9
            // 
            this._lblOrder_9.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_9.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_9.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_9.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_9.Location = new System.Drawing.Point(312, 106);
            this._lblOrder_9.Name = "_lblOrder_9";
            this._lblOrder_9.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_9.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_9.TabIndex = 270;
            this._lblOrder_9.Text = "17-24";
            // 
            // _lblOrder_8
            // 
            this._lblOrder_8.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_8.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_8.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_8.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_8.Location = new System.Drawing.Point(312, 122);
            this._lblOrder_8.Name = "_lblOrder_8";
            this._lblOrder_8.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_8.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_8.TabIndex = 269;
            this._lblOrder_8.Text = "25-32";
            // 
            // _lblOrder_7
            // 
            this._lblOrder_7.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_7.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_7.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_7.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_7.Location = new System.Drawing.Point(160, 74);
            this._lblOrder_7.Name = "_lblOrder_7";
            this._lblOrder_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_7.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_7.TabIndex = 268;
            this._lblOrder_7.Text = "33-40";
            // 
            // _lblOrder_6
            // 
            this._lblOrder_6.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_6.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_6.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_6.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_6.Location = new System.Drawing.Point(160, 90);
            this._lblOrder_6.Name = "_lblOrder_6";
            this._lblOrder_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_6.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_6.TabIndex = 267;
            this._lblOrder_6.Text = "41-48";
            // 
            // _lblOrder_5
            // 
            this._lblOrder_5.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_5.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_5.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_5.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_5.Location = new System.Drawing.Point(160, 106);
            this._lblOrder_5.Name = "_lblOrder_5";
            this._lblOrder_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_5.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_5.TabIndex = 266;
            this._lblOrder_5.Text = "49-56";
            // 
            // _lblOrder_4
            // 
            this._lblOrder_4.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_4.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_4.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_4.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_4.Location = new System.Drawing.Point(160, 122);
            this._lblOrder_4.Name = "_lblOrder_4";
            this._lblOrder_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_4.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_4.TabIndex = 265;
            this._lblOrder_4.Text = "57-64";
            // 
            // _lblPt_3
            // 
            this._lblPt_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblPt_3.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblPt_3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblPt_3.ForeColor = System.Drawing.SystemColors.ControlText;
            this._lblPt_3.Location = new System.Drawing.Point(346, 154);
            this._lblPt_3.Name = "_lblPt_3";
            this._lblPt_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblPt_3.Size = new System.Drawing.Size(37, 17);
            this._lblPt_3.TabIndex = 264;
            this._lblPt_3.Text = "7, 8";
            // 
            // lblConf
            // 
            this.lblConf.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(128)))), ((int)(((byte)(128)))));
            this.lblConf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblConf.Cursor = System.Windows.Forms.Cursors.Default;
            this.lblConf.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.lblConf.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblConf.Location = new System.Drawing.Point(504, 148);
            this.lblConf.Name = "lblConf";
            this.lblConf.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.lblConf.Size = new System.Drawing.Size(89, 49);
            this.lblConf.TabIndex = 259;
            this.lblConf.Text = "               Comm Off";
            this.lblConf.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // _lblOrder_3
            // 
            this._lblOrder_3.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_3.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_3.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_3.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_3.Location = new System.Drawing.Point(16, 122);
            this._lblOrder_3.Name = "_lblOrder_3";
            this._lblOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_3.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_3.TabIndex = 248;
            this._lblOrder_3.Text = "25-32";
            // 
            // _lblOrder_2
            // 
            this._lblOrder_2.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_2.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_2.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_2.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_2.Location = new System.Drawing.Point(16, 106);
            this._lblOrder_2.Name = "_lblOrder_2";
            this._lblOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_2.Size = new System.Drawing.Size(49, 17);
            this._lblOrder_2.TabIndex = 247;
            this._lblOrder_2.Text = "17-24";
            // 
            // _lblOrder_1
            // 
            this._lblOrder_1.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_1.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_1.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_1.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_1.Location = new System.Drawing.Point(24, 90);
            this._lblOrder_1.Name = "_lblOrder_1";
            this._lblOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_1.Size = new System.Drawing.Size(41, 17);
            this._lblOrder_1.TabIndex = 246;
            this._lblOrder_1.Text = "9-16";
            // 
            // _lblOrder_0
            // 
            this._lblOrder_0.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this._lblOrder_0.Cursor = System.Windows.Forms.Cursors.Default;
            this._lblOrder_0.Font = new System.Drawing.Font("ＭＳ Ｐゴシック", 10.5F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this._lblOrder_0.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(128)))), ((int)(((byte)(0)))));
            this._lblOrder_0.Location = new System.Drawing.Point(32, 74);
            this._lblOrder_0.Name = "_lblOrder_0";
            this._lblOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this._lblOrder_0.Size = new System.Drawing.Size(33, 17);
            this._lblOrder_0.TabIndex = 238;
            this._lblOrder_0.Text = "1-8";
            // 
            // txtTest
            // 
            this.txtTest.Location = new System.Drawing.Point(125, 519);
            this.txtTest.Multiline = true;
            this.txtTest.Name = "txtTest";
            this.txtTest.Size = new System.Drawing.Size(180, 18);
            this.txtTest.TabIndex = 354;
            // 
            // TimIOM
            // 
            this.TimIOM.Tick += new System.EventHandler(this.TimIOM_Tick);
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.ClientSize = new System.Drawing.Size(626, 479);
            this.Controls.Add(this.txtTest);
            this.Controls.Add(this.cmdTest);
            this.Controls.Add(this.Label7);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.lblIO2_7);
            this.Controls.Add(this.lblIO2_6);
            this.Controls.Add(this.lblIO2_5);
            this.Controls.Add(this.lblIO2_4);
            this.Controls.Add(this.lblIO2_3);
            this.Controls.Add(this.lblIO2_2);
            this.Controls.Add(this.lblIO2_1);
            this.Controls.Add(this.lblIO2_0);
            this.Controls.Add(this.lblIO1_4);
            this.Controls.Add(this.lblIO1_7);
            this.Controls.Add(this.lblIO1_6);
            this.Controls.Add(this.lblIO1_5);
            this.Controls.Add(this.lblIO1_0);
            this.Controls.Add(this.lblIO1_3);
            this.Controls.Add(this.lblIO1_2);
            this.Controls.Add(this.lblIO1_1);
            this.Controls.Add(this.cmbBtInPIN);
            this.Controls.Add(this.cmbBtInBD);
            this.Controls.Add(this.cmdBitInp);
            this.Controls.Add(this.cmbByteInBD);
            this.Controls.Add(this.cmbByteInPIN);
            this.Controls.Add(this.cmdByteInp);
            this.Controls.Add(this.cmdWordInp);
            this.Controls.Add(this.cmbWordInBD);
            this.Controls.Add(this.cmbWordInPIN);
            this.Controls.Add(this.cmbDWordInPIN);
            this.Controls.Add(this.cmbDWordInBD);
            this.Controls.Add(this.cmdDWordInp);
            this.Controls.Add(this.cmdOutputSingle);
            this.Controls.Add(this.cmdDWordOut);
            this.Controls.Add(this.cmbDWordBD);
            this.Controls.Add(this.cmbDWordPIN);
            this.Controls.Add(this.txtDWordDT);
            this.Controls.Add(this.txtWordDT);
            this.Controls.Add(this.cmbWordPIN);
            this.Controls.Add(this.cmbWordBD);
            this.Controls.Add(this.cmdWordOut);
            this.Controls.Add(this.txtByteDT);
            this.Controls.Add(this.cmdStatusVersion);
            this.Controls.Add(this.cmdQinputSingle);
            this.Controls.Add(this.cmdInputSingle);
            this.Controls.Add(this.cmdBitOff);
            this.Controls.Add(this.cmdBitOn);
            this.Controls.Add(this.cmdByteOut);
            this.Controls.Add(this.cmbBtOffBD);
            this.Controls.Add(this.cmbBtOnBD);
            this.Controls.Add(this.cmbBytePIN);
            this.Controls.Add(this.cmbBtOffPIN);
            this.Controls.Add(this.cmbBtOnPIN);
            this.Controls.Add(this.cmbByteBD);
            this.Controls.Add(this.optPort_3);
            this.Controls.Add(this.optPort_2);
            this.Controls.Add(this.optPort_1);
            this.Controls.Add(this.optPort_0);
            this.Controls.Add(this.cmdOutClr);
            this.Controls.Add(this.cmdClose);
            this.Controls.Add(this.cmdOpen);
            this.Controls.Add(this.Line11);
            this.Controls.Add(this.Line10);
            this.Controls.Add(this.Line9);
            this.Controls.Add(this.lblIinSingle);
            this.Controls.Add(this.lblBitInDT);
            this.Controls.Add(this.Label10);
            this.Controls.Add(this.lblDWordInDT);
            this.Controls.Add(this.lblWordInDT);
            this.Controls.Add(this.lblByteInDT);
            this.Controls.Add(this.Label18);
            this.Controls.Add(this.Label17);
            this.Controls.Add(this.Label16);
            this.Controls.Add(this.Line1);
            this.Controls.Add(this.Label15);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this._lblION_5);
            this.Controls.Add(this._lblION_4);
            this.Controls.Add(this._Line2_3);
            this.Controls.Add(this._Line2_2);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.lblVersion);
            this.Controls.Add(this.Label12);
            this.Controls.Add(this.Label8);
            this.Controls.Add(this.lblStatus);
            this.Controls.Add(this.lblQinSingle);
            this.Controls.Add(this.Label6);
            this.Controls.Add(this.Label5);
            this.Controls.Add(this._Line2_1);
            this.Controls.Add(this.Label50);
            this.Controls.Add(this.Label29);
            this.Controls.Add(this._lblPt_6);
            this.Controls.Add(this._lblPt_5);
            this.Controls.Add(this._lblPt_4);
            this.Controls.Add(this._Line2_0);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.lblSel);
            this.Controls.Add(this.lblION_3);
            this.Controls.Add(this.lblION_2);
            this.Controls.Add(this.lblION_1);
            this.Controls.Add(this.lblION_0);
            this.Controls.Add(this._lblOrder_15);
            this.Controls.Add(this._lblOrder_14);
            this.Controls.Add(this._lblOrder_13);
            this.Controls.Add(this._lblOrder_12);
            this.Controls.Add(this._lblOrder_11);
            this.Controls.Add(this._lblOrder_10);
            this.Controls.Add(this._lblOrder_9);
            this.Controls.Add(this._lblOrder_8);
            this.Controls.Add(this._lblOrder_7);
            this.Controls.Add(this._lblOrder_6);
            this.Controls.Add(this._lblOrder_5);
            this.Controls.Add(this._lblOrder_4);
            this.Controls.Add(this._lblPt_3);
            this.Controls.Add(this.lblConf);
            this.Controls.Add(this._lblOrder_3);
            this.Controls.Add(this._lblOrder_2);
            this.Controls.Add(this._lblOrder_1);
            this.Controls.Add(this._lblOrder_0);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D;
            this.Name = "Form1";
            this.Text = "Monitor for USB-UNIV-IO ( by VC# 2008 )";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.Form1_FormClosed);
            this.ResumeLayout(false);
            this.PerformLayout();

		}
		private System.Windows.Forms.Timer TimIOM;
		#endregion
	}
}
