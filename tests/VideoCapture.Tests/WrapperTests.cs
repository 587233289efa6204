/*
 * xUnit tests for the AxSymeTixVideoCapture6 wrapper hosted on a Windows Forms form. Tests that
 * need a live control add it to a form and show it through Shown, so the underlying ActiveX
 * control exists before any member is used. One test skips this on purpose to check the exception
 * for calls made too early. Event tests record handler calls in order and compare the result, and
 * a subclass exposes DetachSink to show that events stop once the sink is detached.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using AxVideoCapture6AX;
using VideoCapture6AX;
using Xunit;

namespace VideoCapture.Tests
{
    public class WrapperTests
    {
        /// <summary>
        /// DetachSink is protected on AxHost, so this subclass gives the test a public way to call
        /// it.
        /// </summary>
        private class DetachableControl : AxSymeTixVideoCapture6
        {
            public void Detach()
            {
                DetachSink();
            }
        }

        /// <summary>
        /// Showing the form creates the child handles and with them the ActiveX control; the same
        /// control is returned so it can be used inline.
        /// </summary>
        private static T Shown<T>(Form form, T control) where T : Control
        {
            form.Controls.Add(control);
            form.Show();
            return control;
        }

        [Fact]
        public void ShownControlForwardsCallsAndKeepsProperties()
        {
            using (Form form = new Form())
            {
                AxSymeTixVideoCapture6 control = Shown(form, new AxSymeTixVideoCapture6());
                control.Output_Filename = "clip.avi";
                control.Mode = SymeTixMode.vfmScreenCapture;
                Assert.Equal("clip.avi", control.Output_Filename);
                Assert.Equal(SymeTixMode.vfmScreenCapture, control.Mode);
                Assert.Equal(2, control.Video_CaptureDevices_GetCount());
                Assert.Equal("USB Video Device", control.Video_CaptureDevices_GetItem(0));
            }
        }

        [Theory]
        [InlineData("Output_Filename", "Reading property")]
        [InlineData("Mode", "Setting property")]
        [InlineData("Video_CaptureDevices_GetCount", "Calling method")]
        public void CallBeforeTheControlExistsNamesMemberAndAccess(string member, string access)
        {
            AxSymeTixVideoCapture6 control = new AxSymeTixVideoCapture6();
            Action call;
            // Each case touches the member in the way named by access: a read, a set or a method
            // call.
            switch (member)
            {
                case "Output_Filename": call = () => { string unused = control.Output_Filename; }; break;
                case "Mode": call = () => control.Mode = SymeTixMode.vfmVideoCapture; break;
                default: call = () => control.Video_CaptureDevices_GetCount(); break;
            }
            // ThrowsAny accepts any exception type, so the concrete type is checked by name on the
            // next line.
            Exception ex = Assert.ThrowsAny<Exception>(call);
            Assert.Equal("InvalidActiveXStateException", ex.GetType().Name);
            // The trailing space keeps a member name from matching a longer name that starts with
            // it.
            Assert.Contains(access + " " + member + " ", ex.Message);
        }

        [Fact]
        public void ControlEventsReachTheWrapperSubscribers()
        {
            using (Form form = new Form())
            {
                AxSymeTixVideoCapture6 control = Shown(form, new AxSymeTixVideoCapture6());
                List<string> seen = new List<string>();
                control.OnError += (sender, e) => { Assert.Same(control, sender); seen.Add("error: " + e.errorText); };
                control.OnStart += (sender, e) => seen.Add("start");
                control.OnStop += (sender, e) => seen.Add("stop");
                control.Mode = SymeTixMode.vfmVideoCapture;
                // This Start uses an unknown device, so the expected list holds the error but no
                // "start" entry for it.
                control.Video_CaptureDevice = "No Such Camera";
                control.Start();
                control.Video_CaptureDevice = "USB Video Device";
                control.Start();
                Assert.Equal(SymeTixStatus.VFStatus_Capturing, control.Status);
                control.Stop();
                Assert.Equal(new[] { "error: Video capture device not found: No Such Camera", "start", "stop" }, seen);
            }
        }

        [Fact]
        public void NoEventArrivesAfterDetachSink()
        {
            using (Form form = new Form())
            {
                DetachableControl control = Shown(form, new DetachableControl());
                int started = 0;
                control.OnStart += (sender, e) => started++;
                control.Mode = SymeTixMode.vfmScreenCapture;
                control.Start();
                control.Detach();
                // This Start still runs, but with the sink detached its OnStart must not reach the
                // handler, so the count stays at 1.
                control.Start();
                Assert.Equal(1, started);
            }
        }
    }
}
