/*
 * Shows the square of a whole number from 0 to 5 by looking it up in a fixed table in a Windows
 * Forms window. Main runs the form, and the constructor builds its controls. Assigning btnCalc and
 * btnExit through their property setters attaches their click handlers. Calculate parses the entry
 * and checks it against the table's row range, then fills and reveals the hidden result box and
 * label. Exit disposes the form.
 */
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace TableProgram
{
	public partial class frmTable : Form
	{
		private System.ComponentModel.IContainer components;
		private Label _Label1, _lblResult;
		private TextBox _txtNumber, _txtResult;
		private Button _btnCalc, _btnExit;

		public static void Main()
		{
			Application.Run(new frmTable());
		}

		public frmTable()
		{
			this.InitializeComponent();
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && this.components != null)
			{
				this.components.Dispose();
			}
			base.Dispose(disposing);
		}

		internal virtual Label lblResult
		{
			get
			{
				return this._lblResult;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._lblResult = value;
			}
		}

		internal virtual Button btnCalc
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Unhooking the old button before storing the new one keeps a replaced button from
				// still calling btnCalc_Click.
				if (this._btnCalc != null)
				{
					this._btnCalc.Click -= new EventHandler(btnCalc_Click);
				}
				this._btnCalc = value;
				if (this._btnCalc != null)
				{
					this._btnCalc.Click += new EventHandler(btnCalc_Click);
				}
			}
			get
			{
				return this._btnCalc;
			}
		}

		internal virtual Label Label1
		{
			get
			{
				return this._Label1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._Label1 = value;
			}
		}

		internal virtual TextBox txtResult
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._txtResult = value;
			}
			get
			{
				return this._txtResult;
			}
		}

		internal virtual Button btnExit
		{
			get
			{
				return this._btnExit;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (this._btnExit != null)
				{
					this._btnExit.Click -= new EventHandler(btnExit_Click);
				}
				this._btnExit = value;
				if (this._btnExit != null)
				{
					this._btnExit.Click += new EventHandler(btnExit_Click);
				}
			}
		}

		internal virtual TextBox txtNumber
		{
			get
			{
				return this._txtNumber;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				this._txtNumber = value;
			}
		}

		private void InitializeComponent()
		{
			this.Label1 = new Label();
			this.txtNumber = new TextBox();
			this.txtResult = new TextBox();
			this.lblResult = new Label();
			this.btnCalc = new Button();
			this.btnExit = new Button();
			base.SuspendLayout();
			this.Label1.BorderStyle = BorderStyle.FixedSingle;
			this.Label1.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
			this.Label1.Location = new Point(8, 16);
			this.Label1.Name = "Label1";
			this.Label1.Size = new Size(200, 20);
			this.Label1.TabIndex = 0;
			this.Label1.Text = "Enter a number (0 to 5):";
			this.Label1.TextAlign = ContentAlignment.MiddleRight;
			this.txtNumber.Location = new Point(208, 16);
			this.txtNumber.Name = "txtNumber";
			this.txtNumber.Size = new Size(80, 20);
			this.txtNumber.TabIndex = 1;
			this.txtNumber.Text = "";
			this.txtResult.Location = new Point(208, 40);
			this.txtResult.Name = "txtResult";
			this.txtResult.Size = new Size(80, 20);
			this.txtResult.TabIndex = 3;
			this.txtResult.Text = "";
			this.txtResult.Visible = false;
			this.lblResult.BorderStyle = BorderStyle.FixedSingle;
			this.lblResult.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
			this.lblResult.Location = new Point(8, 40);
			this.lblResult.Name = "lblResult";
			this.lblResult.Size = new Size(200, 20);
			this.lblResult.TabIndex = 2;
			this.lblResult.Text = "The square is:";
			this.lblResult.TextAlign = ContentAlignment.MiddleRight;
			this.lblResult.Visible = false;
			this.btnCalc.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
			this.btnCalc.Location = new Point(16, 80);
			this.btnCalc.Name = "btnCalc";
			this.btnCalc.Size = new Size(96, 24);
			this.btnCalc.TabIndex = 4;
			this.btnCalc.Text = "&Calculate";
			this.btnExit.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
			this.btnExit.Location = new Point(192, 80);
			this.btnExit.Name = "btnExit";
			this.btnExit.Size = new Size(96, 24);
			this.btnExit.TabIndex = 5;
			this.btnExit.Text = "E&xit";
			base.AutoScaleBaseSize = new Size(5, 13);
			base.ClientSize = new Size(312, 109);
			base.Controls.AddRange(new Control[]
			{
				this.btnExit,
				this.btnCalc,
				this.txtResult,
				this.lblResult,
				this.txtNumber,
				this.Label1
			});
			base.Name = "frmTable";
			this.Text = "Squares Program";
			base.ResumeLayout(false);
		}

		private void btnCalc_Click(object sender, EventArgs e)
		{
			int[,] squares = new int[,]
			{
                 {0,0},
                 {1,1},
                 {2,4},
                 {3,9},
                 {4,16},
                 {5,25}
			};
			int number;
			// GetUpperBound(0) is the last row index, which is 5 here, so valid entries are 0 to
			// 5. Non-numeric text, "-1" or "6" shows the message and leaves the previous result as
			// it was.
			if (!int.TryParse(this.txtNumber.Text, out number) || number < 0 || number > squares.GetUpperBound(0))
			{
				MessageBox.Show("Please enter a number from 0 to 5.");
				return;
			}
			// Column 1 holds the square for the row whose index equals the number, so entering 4
			// reads squares[4,1], which is 16.
			this.txtResult.Text = StringType.FromInteger(squares[number, 1]);
			// The result label and box start hidden and appear only after the first valid entry.
			this.lblResult.Visible = true;
			this.txtResult.Visible = true;
		}

		private void btnExit_Click(object sender, EventArgs e)
		{
			base.Dispose();
		}
	}
}
