/*
 * Drives the C# demo form through FormDriver and checks that pressing Start copies the form's
 * settings into the capture control and starts capturing. The first test also reads the effect
 * calls from standard output collected during the click. The second checks the screen-area and
 * FFMPEG settings. Combo boxes are set by index, so every expected value depends on the order of
 * that form's own lists.
 */
using VideoCapture6AX;
using Xunit;

// The demos' forms and the captured standard output are shared state: run one test at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace VideoCapture.Tests
{
    public class CSharpDemoTests
    {
        [Fact]
        public void StartAppliesDeviceCaptureOutputAndEffects()
        {
            // FormDriver shows the form when it is built and closes and disposes it when the using
            // block ends, so the test starts from a freshly loaded form.
            using (FormDriver demo = new FormDriver(new VideoCapture_CSharp_Demo.Form1()))
            {
                demo.Pick("cbMode", 1);
                demo.Pick("cbOutputFormat", 0);
                demo.Type("edOutput", "capture.avi");
                demo.Check("cbEffects");
                demo.Check("cbGreyscale");
                // Setting Value directly raises no Scroll event, so the lightness of 40 reaches
                // the control only when Start reads the trackbar, as the Video_Effect_Ex check
                // with amount 40 expects.
                demo.Find<System.Windows.Forms.TrackBar>("tbLightness").Value = 40;
                demo.Check("cbNetworkStreaming");
                demo.Type("edNetworkPort", "8088");

                string calls = demo.CallsDuring(() => demo.Click("btStart"));

                Assert.Equal(SymeTixMode.vfmPreviewAndCapture, demo.VideoCapture.Mode);
                Assert.Equal("USB Video Device", demo.VideoCapture.Video_CaptureDevice);
                Assert.Equal(SymeTixOutputFormat.ofmAVI, demo.VideoCapture.Output_Format);
                Assert.Equal("capture.avi", demo.VideoCapture.Output_Filename);
                Assert.True(demo.VideoCapture.Video_Effects_Enabled);
                // The effect type name is matched with \w+, so only the id, the enabled flag, the
                // amount (40 from the trackbar, 0 for greyscale) and the empty last string are
                // pinned down.
                Assert.Matches(@"Video_Effect_Ex\(11, 0, 0, True, \w+, 40, """"\)", calls);
                Assert.Matches(@"Video_Effect_Ex\(15, 0, 0, True, \w+, 0, """"\)", calls);
                Assert.Equal(SymeTixStatus.VFStatus_Capturing, demo.VideoCapture.Status);
                Assert.Equal(demo.VideoCapture.Network_Streaming_URL, demo.Find<System.Windows.Forms.TextBox>("edNetworkURL").Text);
                Assert.EndsWith(":8088/", demo.VideoCapture.Network_Streaming_URL);
            }
        }

        [Fact]
        public void StartTakesScreenSourceAndFfmpegOutput()
        {
            using (FormDriver demo = new FormDriver(new VideoCapture_CSharp_Demo.Form1()))
            {
                demo.Pick("cbMode", 5);
                demo.Check("rbScreenCustomArea");
                demo.Type("edScreenTop", "10");
                demo.Type("edScreenRight", "640");
                demo.Pick("cbOutputFormat", 11);
                demo.Pick("cbFFOutputFormat", 3);
                demo.Pick("cbFFAspectRatio", 3);

                demo.Click("btStart");

                Assert.Equal(SymeTixMode.vfmScreenPreviewAndCapture, demo.VideoCapture.Mode);
                Assert.False(demo.VideoCapture.Screen_Capture_FullScreen);
                Assert.Equal(10, demo.VideoCapture.Screen_Capture_Top);
                Assert.Equal(640, demo.VideoCapture.Screen_Capture_Right);
                Assert.Equal(SymeTixOutputFormat.ofmFFMPEG, demo.VideoCapture.Output_Format);
                Assert.Equal(TxVFFFMPEGOutputFormat.ofMP4, demo.VideoCapture.FFMPEG_OutputFormat);
                Assert.Equal(16, demo.VideoCapture.FFMPEG_AspectRatioW);
                Assert.Equal(9, demo.VideoCapture.FFMPEG_AspectRatioH);
                Assert.Equal(SymeTixStatus.VFStatus_Capturing, demo.VideoCapture.Status);
            }
        }
    }
}
