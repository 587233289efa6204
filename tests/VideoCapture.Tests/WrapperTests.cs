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
        [Fact]
        public void ShownControlForwardsCallsAndKeepsProperties()
        {
            using (Form form = new Form())
            {
                AxSymeTixVideoCapture6 control = new AxSymeTixVideoCapture6();
                form.Controls.Add(control);
                form.Show();
                control.Output_Filename = "clip.avi";
                Assert.Equal("clip.avi", control.Output_Filename);
                Assert.Equal(2, control.Video_CaptureDevices_GetCount());
                Assert.Equal("USB Video Device", control.Video_CaptureDevices_GetItem(0));
            }
        }
    }
}
