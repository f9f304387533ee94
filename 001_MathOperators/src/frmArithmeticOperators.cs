/*
 * Builds a single Windows Forms calculator window that applies one of nine arithmetic operators to
 * numbers typed into two text boxes. The control properties attach each control's event handler
 * when InitializeComponent assigns the control, so handlers exist only after construction. Each
 * operator radio button's handler records a code from 1 to 9 in WhichOne, and Load checks the
 * first button so the code starts at 1. Clicking Calculate validates the operand text, rejects
 * integer division or Mod by zero, then picks the operation by that code and writes the formatted
 * result to the result box.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace MathOperators
{
    public partial class frmArithmeticOperators : Form
    {
        private System.ComponentModel.IContainer components;
        private Label _Label1, _Label3, _Label4, _lblOp2;
        private TextBox _txtOperand1, _txtOperand2, _txtResult;
        private GroupBox _GroupBox1;
        private RadioButton _RadioButton1, _RadioButton2, _RadioButton3, _RadioButton4, _RadioButton5, _RadioButton6, _RadioButton7, _RadioButton8, _RadioButton9;
        private Button _btnCalc, _btnExit;
        /// <summary>
        /// Operator code shared between the radio-button handlers that write it and btnCalc_Click
        /// that reads it: 1 +, 2 -, 3 *, 4 /, 5 integer division, 6 ^, 7 Mod, 8 unary +, 9 unary -.
        /// It is 0 until Load checks RadioButton1, and the switch in btnCalc_Click has no case for
        /// 0.
        /// </summary>
        private int WhichOne;

        /// <summary>
        /// This and the other label, group-box and operand text-box properties only store the
        /// control, since nothing is subscribed to their events; the Synchronized attribute makes
        /// each setter lock on the form instance while it runs.
        /// </summary>
        internal virtual Label Label1 {
            get { return _Label1; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _Label1 = value;
            }
        }

        internal virtual TextBox txtOperand2 {
            get { return _txtOperand2; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _txtOperand2 = value;
            }
        }

        internal virtual Label lblOp2 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _lblOp2 = value;
            }
            get { return _lblOp2; }
        }

        internal virtual GroupBox GroupBox1 {
            get { return _GroupBox1; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _GroupBox1 = value;
            }
        }

        /// <summary>
        /// The setter moves the CheckedChanged handler from the previous button to the new one, so
        /// a replaced control no longer drives WhichOne, and assigning null just unhooks it. The
        /// other radio-button, Button and txtResult properties follow the same pattern with their
        /// own event and handler.
        /// </summary>
        internal virtual RadioButton RadioButton1 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton1 != null)
                    _RadioButton1.CheckedChanged -= RadioButton1_CheckedChanged;
                _RadioButton1 = value;
                if (_RadioButton1 != null)
                    _RadioButton1.CheckedChanged += RadioButton1_CheckedChanged;
            }
            get { return _RadioButton1; }
        }

        internal virtual RadioButton RadioButton2 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton2 != null)
                    _RadioButton2.CheckedChanged -= RadioButton2_CheckedChanged;
                _RadioButton2 = value;
                if (_RadioButton2 != null)
                    _RadioButton2.CheckedChanged += RadioButton2_CheckedChanged;
            }
            get { return _RadioButton2; }
        }

        internal virtual Button btnExit {
            get { return _btnExit; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_btnExit != null)
                    _btnExit.Click -= btnExit_Click;
                _btnExit = value;
                if (_btnExit != null)
                    _btnExit.Click += btnExit_Click;
            }
        }

        internal virtual RadioButton RadioButton3 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton3 != null)
                    _RadioButton3.CheckedChanged -= RadioButton3_CheckedChanged;
                _RadioButton3 = value;
                if (_RadioButton3 != null)
                    _RadioButton3.CheckedChanged += RadioButton3_CheckedChanged;
            }
            get { return _RadioButton3; }
        }

        internal virtual Button btnCalc {
            get { return _btnCalc; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_btnCalc != null)
                    _btnCalc.Click -= btnCalc_Click;
                _btnCalc = value;
                if (_btnCalc != null)
                    _btnCalc.Click += btnCalc_Click;
            }
        }

        internal virtual TextBox txtOperand1 {
            get { return _txtOperand1; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _txtOperand1 = value;
            }
        }

        internal virtual RadioButton RadioButton4 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton4 != null)
                    _RadioButton4.CheckedChanged -= RadioButton4_CheckedChanged;
                _RadioButton4 = value;
                if (_RadioButton4 != null)
                    _RadioButton4.CheckedChanged += RadioButton4_CheckedChanged;
            }
            get { return _RadioButton4; }
        }

        internal virtual TextBox txtResult {
            get { return _txtResult; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_txtResult != null)
                    _txtResult.TextChanged -= txtResult_TextChanged;
                _txtResult = value;
                if (_txtResult != null)
                    _txtResult.TextChanged += txtResult_TextChanged;
            }
        }

        internal virtual RadioButton RadioButton5 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton5 != null)
                    _RadioButton5.CheckedChanged -= RadioButton5_CheckedChanged;
                _RadioButton5 = value;
                if (_RadioButton5 != null)
                    _RadioButton5.CheckedChanged += RadioButton5_CheckedChanged;
            }
            get { return _RadioButton5; }
        }

        internal virtual Label Label4 {
            get { return _Label4; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _Label4 = value;
            }
        }

        internal virtual Label Label3 {
            get { return _Label3; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                _Label3 = value;
            }
        }

        /// <summary>
        /// Runs the message loop with a new form as the main window; Main returns once that form is
        /// closed or disposed.
        /// </summary>
        public static void Main()
        {
            Application.Run(new frmArithmeticOperators());
        }

        internal virtual RadioButton RadioButton9 {
            get { return _RadioButton9; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton9 != null)
                    _RadioButton9.CheckedChanged -= RadioButton9_CheckedChanged;
                _RadioButton9 = value;
                if (_RadioButton9 != null)
                    _RadioButton9.CheckedChanged += RadioButton9_CheckedChanged;
            }
        }

        internal virtual RadioButton RadioButton6 {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton6 != null)
                    _RadioButton6.CheckedChanged -= RadioButton6_CheckedChanged;
                _RadioButton6 = value;
                if (_RadioButton6 != null)
                    _RadioButton6.CheckedChanged += RadioButton6_CheckedChanged;
            }
            get { return _RadioButton6; }
        }

        internal virtual RadioButton RadioButton8 {
            get { return _RadioButton8; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton8 != null)
                    _RadioButton8.CheckedChanged -= RadioButton8_CheckedChanged;
                _RadioButton8 = value;
                if (_RadioButton8 != null)
                    _RadioButton8.CheckedChanged += RadioButton8_CheckedChanged;
            }
        }

        internal virtual RadioButton RadioButton7 {
            get { return _RadioButton7; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                if (_RadioButton7 != null)
                    _RadioButton7.CheckedChanged -= RadioButton7_CheckedChanged;
                _RadioButton7 = value;
                if (_RadioButton7 != null)
                    _RadioButton7.CheckedChanged += RadioButton7_CheckedChanged;
            }
        }

        public frmArithmeticOperators()
        {
            // Load is subscribed before InitializeComponent, but the event is raised only when the
            // form is first shown, so RadioButton1 already exists when the handler uses it.
            Load += frmArithmeticOperators_Load;

            // Assigns every control through its property, which is what attaches the Click,
            // CheckedChanged and TextChanged handlers.
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            // The container is disposed only on an explicit Dispose (disposing true) and only if
            // one was assigned; base.Dispose runs in every case so the form and its child controls
            // are released.
            if (disposing)
                if (components != null)
                    components.Dispose();
            base.Dispose(disposing);
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        private void InitializeComponent()
        {
            this.txtOperand1 = new System.Windows.Forms.TextBox();
            this.Label1 = new System.Windows.Forms.Label();
            this.GroupBox1 = new System.Windows.Forms.GroupBox();
            this.RadioButton9 = new System.Windows.Forms.RadioButton();
            this.RadioButton8 = new System.Windows.Forms.RadioButton();
            this.RadioButton7 = new System.Windows.Forms.RadioButton();
            this.RadioButton6 = new System.Windows.Forms.RadioButton();
            this.RadioButton5 = new System.Windows.Forms.RadioButton();
            this.RadioButton4 = new System.Windows.Forms.RadioButton();
            this.RadioButton3 = new System.Windows.Forms.RadioButton();
            this.RadioButton2 = new System.Windows.Forms.RadioButton();
            this.RadioButton1 = new System.Windows.Forms.RadioButton();
            this.lblOp2 = new System.Windows.Forms.Label();
            this.txtOperand2 = new System.Windows.Forms.TextBox();
            this.Label3 = new System.Windows.Forms.Label();
            this.txtResult = new System.Windows.Forms.TextBox();
            this.Label4 = new System.Windows.Forms.Label();
            this.btnCalc = new System.Windows.Forms.Button();
            this.btnExit = new System.Windows.Forms.Button();
            this.GroupBox1.SuspendLayout();
            this.SuspendLayout();
            // 
            // txtOperand1
            // 
            this.txtOperand1.Location = new System.Drawing.Point(128, 112);
            this.txtOperand1.Name = "txtOperand1";
            this.txtOperand1.Size = new System.Drawing.Size(80, 20);
            this.txtOperand1.TabIndex = 0;
            this.txtOperand1.Text = "";
            // 
            // Label1
            // 
            this.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.Location = new System.Drawing.Point(128, 96);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(80, 16);
            this.Label1.TabIndex = 1;
            this.Label1.Text = "Operand1";
            this.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // GroupBox1
            // 
            this.GroupBox1.Controls.AddRange(new System.Windows.Forms.Control[] {
                        this.RadioButton9,
                        this.RadioButton8,
                        this.RadioButton7,
                        this.RadioButton6,
                        this.RadioButton5,
                        this.RadioButton4,
                        this.RadioButton3,
                        this.RadioButton2,
                        this.RadioButton1
            });
            this.GroupBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.GroupBox1.Location = new System.Drawing.Point(232, 32);
            this.GroupBox1.Name = "GroupBox1";
            this.GroupBox1.Size = new System.Drawing.Size(96, 184);
            this.GroupBox1.TabIndex = 2;
            this.GroupBox1.TabStop = false;
            this.GroupBox1.Text = "Operator:";
            // 
            // RadioButton9
            // 
            this.RadioButton9.Location = new System.Drawing.Point(8, 144);
            this.RadioButton9.Name = "RadioButton9";
            this.RadioButton9.Size = new System.Drawing.Size(72, 16);
            this.RadioButton9.TabIndex = 8;
            this.RadioButton9.Text = "- (unary)";
            // 
            // RadioButton8
            // 
            this.RadioButton8.Location = new System.Drawing.Point(8, 128);
            this.RadioButton8.Name = "RadioButton8";
            this.RadioButton8.Size = new System.Drawing.Size(72, 16);
            this.RadioButton8.TabIndex = 7;
            this.RadioButton8.Text = "+ (unary)";
            // 
            // RadioButton7
            // 
            this.RadioButton7.Location = new System.Drawing.Point(8, 112);
            this.RadioButton7.Name = "RadioButton7";
            this.RadioButton7.Size = new System.Drawing.Size(72, 16);
            this.RadioButton7.TabIndex = 6;
            this.RadioButton7.Text = "Mod";
            // 
            // RadioButton6
            // 
            this.RadioButton6.Location = new System.Drawing.Point(8, 96);
            this.RadioButton6.Name = "RadioButton6";
            this.RadioButton6.Size = new System.Drawing.Size(72, 16);
            this.RadioButton6.TabIndex = 5;
            this.RadioButton6.Text = "^";
            // 
            // RadioButton5
            // 
            this.RadioButton5.Location = new System.Drawing.Point(8, 80);
            this.RadioButton5.Name = "RadioButton5";
            this.RadioButton5.Size = new System.Drawing.Size(80, 16);
            this.RadioButton5.TabIndex = 4;
            this.RadioButton5.Text = "\\   (integer)";
            // 
            // RadioButton4
            // 
            this.RadioButton4.Location = new System.Drawing.Point(8, 64);
            this.RadioButton4.Name = "RadioButton4";
            this.RadioButton4.Size = new System.Drawing.Size(72, 16);
            this.RadioButton4.TabIndex = 3;
            this.RadioButton4.Text = "/";
            // 
            // RadioButton3
            // 
            this.RadioButton3.Location = new System.Drawing.Point(8, 48);
            this.RadioButton3.Name = "RadioButton3";
            this.RadioButton3.Size = new System.Drawing.Size(72, 16);
            this.RadioButton3.TabIndex = 2;
            this.RadioButton3.Text = "*";
            // 
            // RadioButton2
            // 
            this.RadioButton2.Location = new System.Drawing.Point(8, 32);
            this.RadioButton2.Name = "RadioButton2";
            this.RadioButton2.Size = new System.Drawing.Size(72, 16);
            this.RadioButton2.TabIndex = 1;
            this.RadioButton2.Text = "-";
            // 
            // RadioButton1
            // 
            this.RadioButton1.Location = new System.Drawing.Point(8, 16);
            this.RadioButton1.Name = "RadioButton1";
            this.RadioButton1.Size = new System.Drawing.Size(72, 16);
            this.RadioButton1.TabIndex = 0;
            this.RadioButton1.Text = "+";
            // 
            // lblOp2
            // 
            this.lblOp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.lblOp2.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblOp2.Location = new System.Drawing.Point(344, 96);
            this.lblOp2.Name = "lblOp2";
            this.lblOp2.Size = new System.Drawing.Size(80, 16);
            this.lblOp2.TabIndex = 4;
            this.lblOp2.Text = "Operand2";
            this.lblOp2.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // txtOperand2
            // 
            this.txtOperand2.Location = new System.Drawing.Point(344, 112);
            this.txtOperand2.Name = "txtOperand2";
            this.txtOperand2.Size = new System.Drawing.Size(80, 20);
            this.txtOperand2.TabIndex = 3;
            this.txtOperand2.Text = "";
            // 
            // Label3
            // 
            this.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label3.Location = new System.Drawing.Point(8, 96);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(80, 16);
            this.Label3.TabIndex = 6;
            this.Label3.Text = "Result";
            this.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // txtResult
            // 
            this.txtResult.Location = new System.Drawing.Point(8, 112);
            this.txtResult.Name = "txtResult";
            this.txtResult.Size = new System.Drawing.Size(80, 20);
            this.txtResult.TabIndex = 5;
            this.txtResult.Text = "";
            // 
            // Label4
            // 
            this.Label4.Location = new System.Drawing.Point(88, 104);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(40, 24);
            this.Label4.TabIndex = 7;
            this.Label4.Text = "=";
            this.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // btnCalc
            // 
            this.btnCalc.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnCalc.Location = new System.Drawing.Point(24, 232);
            this.btnCalc.Name = "btnCalc";
            this.btnCalc.Size = new System.Drawing.Size(104, 24);
            this.btnCalc.TabIndex = 8;
            this.btnCalc.Text = "&Calculate";
            // 
            // btnExit
            // 
            this.btnExit.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnExit.Location = new System.Drawing.Point(320, 232);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(104, 24);
            this.btnExit.TabIndex = 9;
            this.btnExit.Text = "E&xit";
            // 
            // frmArithmeticOperators
            // 
            this.AutoScaleBaseSize = new System.Drawing.Size(5, 13);
            this.ClientSize = new System.Drawing.Size(440, 273);
            this.Controls.AddRange(new System.Windows.Forms.Control[] {
                        this.btnExit,
                        this.btnCalc,
                        this.Label4,
                        this.Label3,
                        this.txtResult,
                        this.lblOp2,
                        this.txtOperand2,
                        this.GroupBox1,
                        this.Label1,
                        this.txtOperand1
            });
            this.Name = "frmArithmeticOperators";
            this.Text = "Arithmetic Operators";
            this.GroupBox1.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        private void frmArithmeticOperators_Load(object sender, EventArgs e)
        {
            // Checking RadioButton1 raises its CheckedChanged, which sets WhichOne to 1, so a
            // Calculate click before any choice performs addition instead of matching no switch
            // case.
            RadioButton1.Checked = true;
        }

        /// <summary>
        /// Each of these handlers sets WhichOne without reading Checked, so it also runs when its
        /// button is cleared; WhichOne ends with the selected button's code only if the newly
        /// checked button's event is raised after the cleared button's.
        /// </summary>
        private void RadioButton1_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 1;
        }

        private void RadioButton2_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 2;
        }

        private void RadioButton3_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 3;
        }

        private void RadioButton4_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 4;
        }

        private void RadioButton5_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 5;
        }

        private void RadioButton6_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 6;
        }

        private void RadioButton7_CheckedChanged(object sender, EventArgs e)
        {
            WhichOne = 7;
        }

        private void RadioButton8_CheckedChanged(object sender, EventArgs e)
        {
            // Clears operand two because unary plus ignores it; the handler also runs when this
            // button is cleared, so moving from a unary to a binary operator leaves operand two
            // empty and Calculate then asks for it.
            txtOperand2.Text = "";
            WhichOne = 8;
        }

        private void RadioButton9_CheckedChanged(object sender, EventArgs e)
        {
            // Same clearing as for unary plus, with the same effect when the selection moves away
            // from this button.
            txtOperand2.Text = "";
            WhichOne = 9;
        }

        /// <summary>
        /// Works in three stages: validate the text, guard integer division, then dispatch on
        /// WhichOne. The validity test short-circuits left to right, so operand two is tested only
        /// for codes below 8; for codes 8 and 9, whatever text it holds is ignored.
        /// </summary>
        private void btnCalc_Click(object sender, EventArgs e)
        {
            // The unary operators (8 and 9) read only the first operand.
            if (!Microsoft.VisualBasic.Information.IsNumeric(txtOperand1.Text) || (WhichOne < 8 && !Microsoft.VisualBasic.Information.IsNumeric(txtOperand2.Text)))
            {
                // Returning here leaves any earlier result in txtResult as it was.
                MessageBox.Show("Please enter a number in each operand box.");
                return;
            }
            // Only codes 5 and 7 use int arithmetic, where a zero divisor throws
            // DivideByZeroException; the double cases need no such guard, since 5 / 0 as doubles
            // gives positive infinity instead of throwing.
            if ((WhichOne == 5 || WhichOne == 7) && Microsoft.VisualBasic.CompilerServices.IntegerType.FromString(txtOperand2.Text) == 0)
            {
                MessageBox.Show("Cannot divide by zero.");
                return;
            }
            // Codes 1 to 4, 6, 8 and 9 parse the text as double and format a double result; codes
            // 5 and 7 parse as int. An unmatched code, such as the initial 0, leaves txtResult
            // unchanged.
            switch (WhichOne) {
                case 1:
                    // Double addition: 1.5 and 2.25 give 3.75.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text) + Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand2.Text));
                    break;
                case 2:
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text) - Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand2.Text));
                    break;
                case 3:
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text) * Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand2.Text));
                    break;
                case 4:
                    // Double division: 7 and 2 give 3.5, and a zero divisor gives infinity or NaN,
                    // which is formatted as text like any other value.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text) / Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand2.Text));
                    break;
                case 5:
                    // Integer division truncates toward zero: 7 and 2 give 3, and -7 and 2 give
                    // -3.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromInteger(Microsoft.VisualBasic.CompilerServices.IntegerType.FromString(txtOperand1.Text) / Microsoft.VisualBasic.CompilerServices.IntegerType.FromString(txtOperand2.Text));
                    break;
                case 6:
                    // 2 raised to 10 gives 1024; a negative base with a fractional exponent, such
                    // as -8 and 0.5, gives NaN.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(Math.Pow(Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text), Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand2.Text)));
                    break;
                case 7:
                    // The C# remainder takes the sign of the dividend: 7 and 3 give 1, and -7 and
                    // 3 give -1.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromInteger(Microsoft.VisualBasic.CompilerServices.IntegerType.FromString(txtOperand1.Text) % Microsoft.VisualBasic.CompilerServices.IntegerType.FromString(txtOperand2.Text));
                    break;
                case 8:
                    // Unary plus keeps the value but reformats it through the double, so 5.0 comes
                    // back as 5.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text));
                    break;
                case 9:
                    // Negates operand one: 4.5 becomes -4.5 and -3 becomes 3.
                    txtResult.Text = Microsoft.VisualBasic.CompilerServices.StringType.FromDouble(-Microsoft.VisualBasic.CompilerServices.DoubleType.FromString(txtOperand1.Text));
                    break;
            }
        }

        private void btnExit_Click(object sender, EventArgs e)
        {
            // Disposing the main form closes its window, which ends Application.Run in Main and so
            // the program.
            Dispose();
        }

        private void txtResult_TextChanged(object sender, EventArgs e)
        {
        }
    }
}
