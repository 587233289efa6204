/*
 * Lets tests operate a shown WinForms form by control name. Find locates a control anywhere in the
 * form, and Show also brings its enclosing tab pages forward. The input methods set values or
 * raise protected event methods through reflection. CallsDuring collects what is written to
 * standard output during an action, AnswerNextDialog answers a modal form from a timer, and
 * Dispose closes and disposes the one form the driver owns.
 */
using System;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using AxVideoCapture6AX;
using Xunit;

namespace VideoCapture.Tests
{
    /// <summary>
    /// Drives a demo's real form the way a person would: finds controls by Name, brings their tab
    /// page to the front, and clicks, types and picks.
    /// </summary>
    internal sealed class FormDriver : IDisposable
    {
        public readonly Form Form;

        public FormDriver(Form form)
        {
            Form = form;
            // Show raises the form's Load event, and DoEvents then drains queued messages, so the
            // controls are filled before a test touches them.
            Form.Show();
            Application.DoEvents();
        }

        public AxSymeTixVideoCapture6 VideoCapture
        {
            get { return Find<AxSymeTixVideoCapture6>("VideoCapture1"); }
        }

        public T Find<T>(string name) where T : Control
        {
            // The true argument searches all nested children. The assertion fails the test on zero
            // or duplicate matches instead of picking one, and IsAssignableFrom checks the type
            // and returns the control cast to it.
            Control[] found = Form.Controls.Find(name, true);
            Assert.True(found.Length == 1, "one control named " + name);
            return Assert.IsAssignableFrom<T>(found[0]);
        }

        public T Show<T>(string name) where T : Control
        {
            T control = Find<T>(name);
            // Every TabPage between the control and the form is selected in its TabControl, so a
            // control inside nested tab pages becomes visible at every level.
            for (Control child = control; child.Parent != null; child = child.Parent)
            {
                TabPage page = child as TabPage;
                if (page != null)
                {
                    ((TabControl)page.Parent).SelectedTab = page;
                }
            }
            Application.DoEvents();
            return control;
        }

        public void Click(string name)
        {
            Button button = Show<Button>(name);
            // CanSelect is false for a button that is hidden or disabled, so this fails the test
            // rather than clicking something a person could not reach. Type, Pick and Check skip
            // Show and act on hidden pages too.
            Assert.True(button.CanSelect, name + " can be clicked");
            button.PerformClick();
        }

        public void Check(string name, bool value = true)
        {
            CheckBox box = Form.Controls.Find(name, true)[0] as CheckBox;
            if (box != null)
            {
                box.Checked = value;
            }
            else
            {
                Find<RadioButton>(name).Checked = value;
            }
        }

        public void Type(string name, string text)
        {
            Find<Control>(name).Text = text;
        }

        public void Pick(string name, int index)
        {
            Find<ComboBox>(name).SelectedIndex = index;
        }

        public void Scroll(string name, int value)
        {
            TrackBar bar = Show<TrackBar>(name);
            bar.Value = value;
            // Setting Value raises ValueChanged but not Scroll, so OnScroll is invoked to run the
            // handlers that dragging the trackbar would run.
            Raise(bar, "OnScroll");
        }

        public void ClickOn(string name)
        {
            Raise(Show<Control>(name), "OnClick");
        }

        public T Field<T>(string name)
        {
            return (T)Form.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic).GetValue(Form);
        }

        /// <summary>
        /// Answers the next modal dialog the form opens, as a person would: does what they do in it,
        /// then closes it with OK or Cancel.
        /// </summary>
        public void AnswerNextDialog(DialogResult result, Action whileOpen)
        {
            // The timer ticks on the UI thread, including inside the nested message loop that
            // ShowDialog runs. So this must be called before the action that opens the dialog. The
            // timer disposes itself once it answers or once the form is gone.
            Timer timer = new Timer { Interval = 50 };
            timer.Tick += (sender, e) =>
            {
                if (Form.IsDisposed)
                {
                    timer.Dispose();
                    return;
                }
                foreach (Form open in Application.OpenForms)
                {
                    if (open != Form && open.Modal)
                    {
                        timer.Dispose();
                        whileOpen();
                        // Setting DialogResult on a modal form closes it, and ShowDialog returns
                        // that result.
                        open.DialogResult = result;
                        return;
                    }
                }
            };
            timer.Start();
        }

        public string CallsDuring(Action action)
        {
            TextWriter console = Console.Out;
            StringWriter calls = new StringWriter();
            Console.SetOut(calls);
            try
            {
                action();
            }
            finally
            {
                // Restoring in finally keeps a failing action from leaving later code writing into
                // this writer.
                Console.SetOut(console);
            }
            return calls.ToString();
        }

        private static void Raise(Control control, string onEvent)
        {
            control.GetType().GetMethod(onEvent, BindingFlags.Instance | BindingFlags.NonPublic, null, new[] { typeof(EventArgs) }, null).Invoke(control, new object[] { EventArgs.Empty });
        }

        public void Dispose()
        {
            Form.Close();
            Form.Dispose();
        }
    }
}
