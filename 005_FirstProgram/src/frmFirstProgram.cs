/*
 * Shows a window with a bordered label and two buttons, and Main runs it as the application's
 * message loop. The constructor builds the controls in InitializeComponent, where assigning each
 * button through its property also hooks that button's Click handler. Change widens the label and
 * replaces its text. Exit disposes whichever form is active, which ends Application.Run when that
 * is this window.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace FirstProgram
{
	public class frmFirstProgram : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components;
		private System.Windows.Forms.Label _lblName;
		private System.Windows.Forms.Button _btnChange;
		private System.Windows.Forms.Button _btnExit;

		internal virtual System.Windows.Forms.Label lblName
		{
			get
			{
				return _lblName;
			}

			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_lblName = value;
			}
		}

		internal virtual System.Windows.Forms.Button btnChange
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				// Unhooking the old button before the swap stops a replaced button from still
				// calling btnChange_Click, and assigning null just unhooks.
				if (_btnChange != null)
					_btnChange.Click -= btnChange_Click;
				_btnChange = value;
				if (_btnChange != null)
					_btnChange.Click += btnChange_Click;
			}
			get
			{
				return _btnChange;
			}
		}

		internal virtual System.Windows.Forms.Button btnExit
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				if (_btnExit != null)
					_btnExit.Click -= btnExit_Click;
				_btnExit = value;
				if (_btnExit != null)
					_btnExit.Click += btnExit_Click;
			}
			get
			{
				return _btnExit;
			}
		}

		public static void Main()
		{
			Application.Run(new frmFirstProgram());
		}

		public frmFirstProgram()
		{
			InitializeComponent();
		}

		//Dispose method
		protected override void Dispose(bool disposing)
		{
			if (disposing)
				if (components != null)
					components.Dispose();
			base.Dispose(disposing);
		}

		//InitializeComponent method
		private void InitializeComponent()
		{
			lblName = new Label();
			btnChange = new Button();
			btnExit = new Button();
			SuspendLayout();
			lblName.BorderStyle = BorderStyle.Fixed3D;
			lblName.Location = new Point(16, 16);
			lblName.Name = "lblName";
			lblName.Size = new Size(104, 24);
			lblName.TabIndex = 0;
			lblName.Text = "My name is Dana";
			lblName.TextAlign = ContentAlignment.MiddleLeft;
			btnChange.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
			btnChange.Location = new Point(16, 176);
			btnChange.Name = "btnChange";
			btnChange.TabIndex = 1;
			btnChange.Text = "&Change";
			btnExit.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
			btnExit.Location = new Point(176, 176);
			btnExit.Name = "btnExit";
			btnExit.TabIndex = 2;
			btnExit.Text = "E&xit";
			AutoScaleBaseSize = new Size(5, 13);
			ClientSize = new Size(292, 273);
			Controls.AddRange(new Control[] { btnExit, btnChange, lblName });
			Name = "frmFirstProgram";
			Text = "My First Program";
			ResumeLayout(false);
		}

		private void btnChange_Click(object sender, System.EventArgs e)
		{
			// The label starts 104 pixels wide, so it is widened to 200 before the longer text is
			// set.
			lblName.Width = 200;
			lblName.Text = "My name is Alex Morgan";
		}

		private void btnExit_Click(object sender, System.EventArgs e)
		{
			Form.ActiveForm.Dispose();
		}
	}

}
