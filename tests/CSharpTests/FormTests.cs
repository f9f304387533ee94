/*
 * Runs xUnit tests against three Windows Forms screens. Each test opens a form, fills text boxes
 * found by control name, clicks radio buttons and buttons, then checks result text, label width,
 * visibility or disposal. Open waits for the form to become active, and Find searches nested
 * controls. ClickShowsMessage uses a UI timer to close a modal form that a click opens.
 */
using System.Threading;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class FormTests
{
    static T Open<T>() where T : Form, new()
    {
        var form = new T();
        form.Show();
        form.Activate();
        // Polls up to 100 times with 20 ms sleeps, about two seconds, pumping messages each time;
        // returns the form even if it never became active.
        for (int i = 0; i < 100 && Form.ActiveForm != form; i++)
        {
            Application.DoEvents();
            Thread.Sleep(20);
        }
        return form;
    }

    static Control Find(Form form, string name)
    {
        // Searches all descendants; indexing the empty array throws when no control has this name,
        // which fails the test.
        return form.Controls.Find(name, true)[0];
    }

    static void Click(Form form, string name)
    {
        var control = Find(form, name);
        // Any control that is not a RadioButton is cast to Button, so another control type throws
        // InvalidCastException.
        if (control is RadioButton) ((RadioButton)control).PerformClick();
        else ((Button)control).PerformClick();
    }

    // Clicks the button and closes the modal box it opens; true when one opened.
    static bool ClickShowsMessage(Form form, string name)
    {
        bool opened = false;
        // A Windows Forms timer ticks on the UI thread, so it can fire inside the modal form's
        // message loop while PerformClick is still blocked.
        var timer = new System.Windows.Forms.Timer { Interval = 200 };
        timer.Tick += delegate
        {
            foreach (Form open in Application.OpenForms)
                if (open != form)
                {
                    timer.Stop();
                    // Records whether the first other open form is modal, then closes it so the
                    // blocked click can return.
                    opened = open.Modal;
                    open.Close();
                    return;
                }
        };
        timer.Start();
        Click(form, name);
        // When no form opened, the click returned without the timer ever ticking, and disposing
        // stops it.
        timer.Dispose();
        return opened;
    }

    static Form Calculate(string op1, string op2, string radio)
    {
        var form = Open<MathOperators.frmArithmeticOperators>();
        Find(form, "txtOperand1").Text = op1;
        Find(form, "txtOperand2").Text = op2;
        // A null radio keeps the operator chosen at load, addition here: 3 + 4 gives "7".
        if (radio != null) Click(form, radio);
        Click(form, "btnCalc");
        return form;
    }

    [Fact]
    public void MathOperatorsAddsWithPlusChosenAtLoadAndExitCloses()
    {
        var form = Calculate("3", "4", null);
        Assert.Equal("7", Find(form, "txtResult").Text);
        Click(form, "btnExit");
        // Exit disposes the form, so this test has no using block.
        Assert.True(form.IsDisposed);
    }

    [Theory]
    [InlineData("RadioButton2", "7", "2", "5", "2")]
    [InlineData("RadioButton3", "7", "2", "14", "2")]
    [InlineData("RadioButton4", "7", "2", "3.5", "2")]
    [InlineData("RadioButton5", "7", "2", "3", "2")]
    [InlineData("RadioButton6", "2", "10", "1024", "10")]
    [InlineData("RadioButton7", "7", "3", "1", "3")]
    [InlineData("RadioButton8", "5", "9", "5", "")]
    [InlineData("RadioButton9", "5", "9", "-5", "")]
    public void MathOperatorsEachOperator(string radio, string op1, string op2, string result, string op2After)
    {
        using (var form = Calculate(op1, op2, radio))
        {
            Assert.Equal(result, Find(form, "txtResult").Text);
            // Binary rows keep operand 2, as with 7 and 2 giving 3.5; the two unary rows clear it
            // and give 5 and -5 from 5.
            Assert.Equal(op2After, Find(form, "txtOperand2").Text);
        }
    }

    [Theory]
    [InlineData(null, "", "2")]
    [InlineData(null, "3", "")]
    [InlineData("RadioButton5", "7", "0")]
    [InlineData("RadioButton7", "7", "0")]
    public void MathOperatorsRejectsMissingNumberAndZeroDivisor(string radio, string op1, string op2)
    {
        // Starts with 1 + 1 so txtResult holds "2"; each rejected click must leave that value
        // unchanged.
        using (var form = Calculate("1", "1", null))
        {
            if (radio != null) Click(form, radio);
            Find(form, "txtOperand1").Text = op1;
            Find(form, "txtOperand2").Text = op2;
            Assert.True(ClickShowsMessage(form, "btnCalc"));
            Assert.Equal("2", Find(form, "txtResult").Text);
        }
    }

    [Fact]
    public void MathOperatorsSwitchFromUnaryToBinaryUsesBinary()
    {
        using (var form = Open<MathOperators.frmArithmeticOperators>())
        {
            // Picks a unary operator, then a binary one, and expects 6 × 7 = 42.
            Click(form, "RadioButton9");
            Click(form, "RadioButton3");
            Find(form, "txtOperand1").Text = "6";
            Find(form, "txtOperand2").Text = "7";
            Click(form, "btnCalc");
            Assert.Equal("42", Find(form, "txtResult").Text);
        }
    }

    [Fact]
    public void FirstProgramChangeShowsNameAndExitDisposesActiveForm()
    {
        var form = Open<FirstProgram.frmFirstProgram>();
        Click(form, "btnChange");
        var name = (Label)Find(form, "lblName");
        Assert.Equal("My name is Alex Morgan", name.Text);
        // The label must be wide enough to show its whole text.
        Assert.True(name.PreferredWidth <= name.Width);
        Click(form, "btnExit");
        Assert.True(form.IsDisposed);
    }

    [Fact]
    public void TableShowsSquareAndExitCloses()
    {
        var form = Open<TableProgram.frmTable>();
        Find(form, "txtNumber").Text = "4";
        Click(form, "btnCalc");
        Assert.Equal("16", Find(form, "txtResult").Text);
        Assert.True(Find(form, "txtResult").Visible && Find(form, "lblResult").Visible);
        Click(form, "btnExit");
        Assert.True(form.IsDisposed);
    }

    [Theory]
    [InlineData("6")]
    [InlineData("")]
    public void TableRejectsInputOutsideZeroToFive(string input)
    {
        using (var form = Open<TableProgram.frmTable>())
        {
            // Seeds a result of 25 from input 5, so a rejected input must leave "25" in place.
            Find(form, "txtNumber").Text = "5";
            Click(form, "btnCalc");
            Find(form, "txtNumber").Text = input;
            Assert.True(ClickShowsMessage(form, "btnCalc"));
            Assert.Equal("25", Find(form, "txtResult").Text);
        }
    }
}
