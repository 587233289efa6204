using System;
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
            Form.Show();
            Application.DoEvents();
        }

        public AxSymeTixVideoCapture6 VideoCapture
        {
            get { return Find<AxSymeTixVideoCapture6>("VideoCapture1"); }
        }

        public T Find<T>(string name) where T : Control
        {
            Control[] found = Form.Controls.Find(name, true);
            Assert.True(found.Length == 1, "one control named " + name);
            return Assert.IsAssignableFrom<T>(found[0]);
        }

        public T Show<T>(string name) where T : Control
        {
            T control = Find<T>(name);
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

        public void Dispose()
        {
            Form.Close();
            Form.Dispose();
        }
    }
}
