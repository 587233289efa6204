/*
 * Exercises the VB.NET demo form end to end through FormDriver. Every test opens a fresh form,
 * changes controls as a user would, and checks the capture control's properties, the form's lists
 * and text, or the lines written to standard output. Items turns a combo box's or list box's
 * entries into strings so whole lists compare in order. Picks are by index, and several indexes
 * map to other values than the C# demo's controls of the same name. The closing theory checks that
 * actions without a selection write nothing.
 */
using System;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using AxVideoCapture6AX;
using VideoCapture6AX;
using Xunit;

namespace VideoCapture.Tests
{
    public class VBNetDemoTests
    {
        private static FormDriver Open()
        {
            return new FormDriver(new VideoCapture_VBNet_Demo.Form1());
        }

        private static string[] Items(FormDriver demo, string name)
        {
            Control control = demo.Find<Control>(name);
            ComboBox combo = control as ComboBox;
            // ComboBox.Items and ListBox.Items both implement IList, so one expression covers
            // both. Any other control type throws InvalidCastException, and Convert.ToString turns
            // each item into text.
            return (combo != null ? (System.Collections.IList)combo.Items : ((ListBox)control).Items).Cast<object>().Select(Convert.ToString).ToArray();
        }

        [Fact]
        public void OpeningFillsTheListsFromTheControl()
        {
            using (FormDriver demo = Open())
            {
                Assert.Equal(1, demo.Form.Tag);
                // These values are all filled while the form loads, before any input; the first
                // listed device is also the one set on the control.
                Assert.Equal(new[] { "USB Video Device", "Integrated Camera" }, Items(demo, "cbVideoInputDevice"));
                Assert.Equal("USB Video Device", demo.VideoCapture.Video_CaptureDevice);
                Assert.Equal("RGB24 (640x480)", demo.VideoCapture.Video_CaptureFormat);
                Assert.Equal("Microphone (USB Audio)", demo.VideoCapture.Audio_CaptureDevice);
                Assert.Equal("MJPEG Compressor", demo.Find<ComboBox>("cbVideoCodecs").Text);
                Assert.Equal(new[] { "TV", "FM Radio" }, Items(demo, "cbTVMode"));
                Assert.Equal(new[] { "(default)", "MPEG Video Decoder" }, Items(demo, "cbMPEGVideoDecoder"));
                Assert.Equal("128 kbps, 44 kHz, stereo CBR", demo.Find<ComboBox>("cbWMVAudioFormat").Text);
                Assert.Equal(new[] { "Default", "Classical", "Rock" }, Items(demo, "cbAudEqualizerPreset"));
                Assert.Equal("Bob", demo.Find<ComboBox>("cbDeinterlaceModes").Text);
            }
        }

        [Fact]
        public void StartPauseResumeAndStopUseTheFormsSettings()
        {
            using (FormDriver demo = Open())
            {
                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                // Index 1 of cbMode gives vfmVideoCapture here, while the same index in the C#
                // demo gives vfmPreviewAndCapture.
                demo.Pick("cbMode", 1);
                demo.Pick("cbFramerate", 1);
                demo.Type("edOutput", "capture.wmv");
                demo.Pick("cbOutputFormat", 6);
                // WMV output (index 6) with rbWMVCustom is expected to switch WMV_Mode to custom
                // settings, and the three WMV audio combo boxes give the audio mode, codec and
                // format checked below.
                demo.Check("rbWMVCustom");
                demo.Pick("cbWMVAudioMode", 2);
                demo.Pick("cbWMVAudioCodec", 0);
                demo.Pick("cbWMVAudioFormat", 1);

                demo.Click("btStart");
                Assert.Equal(SymeTixMode.vfmVideoCapture, capture.Mode);
                Assert.Equal(SymeTixStatus.VFStatus_Capturing, capture.Status);
                Assert.Equal("capture.wmv", capture.Output_Filename);
                Assert.Equal(SymeTixOutputFormat.vfWMV, capture.Output_Format);
                Assert.Equal(25, capture.Video_FrameRate);
                Assert.Equal(TxVFWMVMode.vfwmCustomSettings, capture.WMV_Mode);
                Assert.Equal("Windows Media Video 9", capture.WMV_Custom_Video_Codec);
                Assert.Equal(TxVFWMVStreamMode.vfwsmOneConstantBitrateFile, capture.WMV_Custom_Audio_Mode);
                Assert.Equal("64 kbps, 44 kHz, stereo CBR", capture.WMV_Custom_Audio_Format);

                // Pause, Resume and Stop act on the capture Start began, so the status is checked
                // after every click in this order.
                demo.Click("btPause");
                Assert.Equal(SymeTixStatus.VFStatus_Paused, capture.Status);
                demo.Click("btResume");
                Assert.Equal(SymeTixStatus.VFStatus_Capturing, capture.Status);
                // The VU meter box is filled by hand, so the empty text after Stop shows that Stop
                // clears it.
                demo.Type("edVUMeterValues", "12 34");
                demo.Click("btStop");
                Assert.Equal(SymeTixStatus.VFStatus_Stopped, capture.Status);
                Assert.Equal("", demo.Find<TextBox>("edVUMeterValues").Text);
            }
        }

        [Fact]
        public void FfmpegAndWebMOutputTellTheChosenContainerAndModes()
        {
            using (FormDriver demo = Open())
            {
                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                // Index 11 selects FFMPEG output in both demos, but their container lists differ:
                // index 4 gives MP4 here, index 3 in the C# demo.
                demo.Pick("cbOutputFormat", 11);
                demo.Pick("cbFFOutputFormat", 4);
                demo.Click("btStart");
                Assert.Equal(TxVFFFMPEGOutputFormat.ofMP4, capture.FFMPEG_OutputFormat);

                // The second Start runs on the same form with WebM output (index 10); end-usage
                // index 2 is expected to map to constant quality and quality index 1 to best.
                demo.Pick("cbOutputFormat", 10);
                demo.Pick("cbWebMVideoEndUsageMode", 2);
                demo.Pick("cbWebMVideoQuality", 1);
                demo.Click("btStart");
                Assert.Equal(TxVP8EndUsageMode.vp8eumCQ, capture.WebM_Video_EndUsage);
                Assert.Equal(TxVP8QualityMode.vp8qmBest, capture.WebM_Video_Mode);
            }
        }

        [Fact]
        public void StartFromAnIpCameraTakesItsAddressAndType()
        {
            using (FormDriver demo = Open())
            {
                // Mode index 7 selects IP capture. The typed width text "800" must arrive as the
                // integer 800, and camera type index 2 is expected to be RTSP.
                demo.Pick("cbMode", 7);
                demo.Type("edIPUrl", "rtsp://camera/live");
                demo.Pick("cbIPCameraType", 2);
                demo.Type("edIPWidth", "800");

                demo.Click("btStart");

                Assert.Equal(SymeTixMode.vfmIPCapture, demo.VideoCapture.Mode);
                Assert.Equal("rtsp://camera/live", demo.VideoCapture.IP_Camera_URL);
                Assert.Equal(TxVFIPSource.ipsRTSP, demo.VideoCapture.IP_Camera_Type);
                Assert.Equal(800, demo.VideoCapture.IP_Camera_Width);
                Assert.Equal(SymeTixStatus.VFStatus_Capturing, demo.VideoCapture.Status);
            }
        }

        [Fact]
        public void PickingDevicesFormatsLinesAndCrossbarReachesTheControl()
        {
            using (FormDriver demo = Open())
            {
                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                // Picks reach the control at once, without Start, so every assert follows its pick
                // directly. Choosing video format index 2 also refills cbFramerate with 30, 25 and
                // 15.
                demo.Pick("cbVideoInputDevice", 1);
                Assert.Equal("Integrated Camera", capture.Video_CaptureDevice);
                demo.Pick("cbVideoInputFormat", 2);
                Assert.Equal("YUY2 (640x480)", capture.Video_CaptureFormat);
                Assert.Equal(new[] { "30", "25", "15" }, Items(demo, "cbFramerate"));
                demo.Pick("cbAudioInputDevice", 1);
                demo.Pick("cbAudioInputFormat", 1);
                demo.Pick("cbAudioInputLine", 1);
                demo.Pick("cbAudioOutputDevice", 1);
                Assert.Equal("Line In (High Definition Audio)", capture.Audio_CaptureDevice);
                Assert.Equal("PCM 22050 Hz, 16 Bit, Mono", capture.Audio_CaptureFormat);
                Assert.Equal("Line In", capture.Audio_CaptureLine);
                Assert.Equal("Speakers (High Definition Audio)", capture.Audio_OutputDevice);

                // The crossbar inputs are listed on load. Connecting input index 1 adds one route
                // whose input part is empty.
                Assert.Equal(new[] { "Video Tuner In", "Video Composite In", "Video SVideo In" }, Items(demo, "cbCrossbarInput"));
                demo.Pick("cbCrossbarInput", 1);
                demo.Click("btConnect");
                Assert.Equal(new[] { "Input: , Output: Video Decoder Out" }, Items(demo, "lbRotes"));
            }
        }

        [Fact]
        public void SettingsButtonsOpenTheDialogsOfTheChosenDeviceAndCodec()
        {
            using (FormDriver demo = Open())
            {
                // Codec index 1 is expected to be DV Video Encoder, the name passed to
                // Video_Codec_Show_Dialog. The audio dialog opens for PCM with no audio codec
                // picked.
                demo.Pick("cbVideoCodecs", 1);
                string calls = demo.CallsDuring(() =>
                {
                    demo.Click("btVideoCaptureDeviceSettings");
                    demo.Click("btVideoSettings");
                    demo.Click("btAudioSettings");
                    demo.Click("btMPEGEncoderShowDialog");
                });

                // Concatenating an enum value inserts its name, which is how the arguments appear
                // in the written call lines.
                Assert.Contains("Video_CaptureDevice_SettingsDialog_Show()", calls);
                Assert.Contains("Video_Codec_Show_Dialog(\"DV Video Encoder\", " + SymeTixPropertyPage.VFPropertyPage_Config + ")", calls);
                Assert.Contains("Audio_Codec_Show_Dialog(\"PCM\", " + SymeTixPropertyPage.PropPageDialog + ")", calls);
                Assert.Contains("Video_CaptureDevice_InternalMPEGEncoder_ShowDialog()", calls);
                // No MPEG encoder is picked, yet the internal encoder name is expected to be MJPEG
                // Compressor.
                Assert.Equal("MJPEG Compressor", demo.VideoCapture.Video_CaptureDevice_InternalMPEGEncoder_Name);
            }
        }

        [Fact]
        public void SaveScreenshotWritesAnImageFile()
        {
            // A new folder named by a dash-free GUID keeps the single-file check free of other
            // files. The finally block deletes the folder with its contents even when an assertion
            // fails.
            string folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(folder);
            try
            {
                using (FormDriver demo = Open())
                {
                    // The form joins folder and name with a backslash: with MONO_IOMAP=all the file
                    // lands in the folder, without it beside the folder, the backslash in its name.
                    demo.Type("edScreenshotsFolder", folder);
                    // Image type index 3 is expected to save PNG.
                    demo.Pick("cbImageType", 3);
                    demo.Click("btSaveScreenshot");
                }
                // This runs after the using block has closed the form. Exactly one file must
                // exist, named by four underscore-separated digit groups and .png.
                Assert.Matches(@"^\d+_\d+_\d+_\d+\.png$", Path.GetFileName(Assert.Single(Directory.GetFiles(folder))));
            }
            finally
            {
                Directory.Delete(folder, true);
            }
        }

        [Fact]
        public void TunerScanFillsChannelsAndTunesChannelOrFrequency()
        {
            using (FormDriver demo = Open())
            {
                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                // TV mode (index 0) scans into channel numbers and fills the progress bar to 100;
                // picking index 1 sets TVTuner_Channel to its value, 4.
                demo.Pick("cbTVMode", 0);
                demo.Click("btStartTune");
                Assert.Equal(new[] { "2", "4" }, Items(demo, "cbTVChannel"));
                Assert.Equal(100, demo.Find<ProgressBar>("pbChannels").Value);
                demo.Pick("cbTVChannel", 1);
                Assert.Equal(4, capture.TVTuner_Channel);

                // In FM Radio mode the list holds frequencies. Picking index 1 sets
                // TVTuner_Channel to -1 and TVTuner_Frequency to 107700000.
                demo.Pick("cbTVMode", 1);
                demo.Click("btStartTune");
                Assert.Equal("FM Radio", capture.TVTuner_Mode);
                Assert.Equal(new[] { "100100000", "107700000" }, Items(demo, "cbTVChannel"));
                demo.Pick("cbTVChannel", 1);
                Assert.Equal(-1, capture.TVTuner_Channel);
                Assert.Equal(107700000, capture.TVTuner_Frequency);

                // A channel typed into edChannel is applied by btUseThisChannel, replacing the -1
                // left by the frequency pick with 5.
                demo.Type("edChannel", "5");
                demo.Click("btUseThisChannel");
                Assert.Equal(5, capture.TVTuner_Channel);
            }
        }

        [Fact]
        public void DvTransportButtonsSendTheirCommands()
        {
            using (FormDriver demo = Open())
            {
                // The output must equal the commands in click order with no other line, so every
                // click writes exactly one DV_SendCommand.
                string[] buttons = { "btDVRewind", "btDVPlay", "btDVPause", "btDVFF", "btDVStepFWD", "btDVStepRev", "btDVStop" };
                string calls = demo.CallsDuring(() => Array.ForEach(buttons, demo.Click));

                TxVFDVCommand[] sent = { TxVFDVCommand.VFDVComm_Rew, TxVFDVCommand.VFDVComm_Play, TxVFDVCommand.VFDVComm_Pause, TxVFDVCommand.VFDVComm_FF, TxVFDVCommand.VFDVComm_StepFWD, TxVFDVCommand.VFDVComm_StepREV, TxVFDVCommand.VFDVComm_Stop };
                Assert.Equal(sent.Select(command => "DV_SendCommand(" + command + ")"), calls.Split(new[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries));
            }
        }

        [Fact]
        public void LiveEffectsAndDeviceAdjustmentsChangeTheRunningVideo()
        {
            using (FormDriver demo = Open())
            {
                string calls = demo.CallsDuring(() =>
                {
                    // Check boxes apply on change, while Scroll runs the trackbar handlers; every
                    // change here writes one line.
                    demo.Check("cbGreyscale");
                    demo.Check("cbInvert");
                    demo.Scroll("tbLightness", 40);
                    demo.Scroll("tbSaturation", 100);
                    demo.Scroll("tbContrast", 30);
                    demo.Scroll("tbDarkness", 20);
                    // Hue auto is ticked before the hue slider moves, so only the hue adjustment
                    // carries True as its auto flag.
                    demo.Check("cbAdjHueAuto");
                    demo.Scroll("tbAdjBrightness", 0);
                    demo.Scroll("tbAdjContrast", 0);
                    demo.Scroll("tbAdjHue", 0);
                    demo.Scroll("tbAdjSaturation", 0);
                });

                Func<int, SymeTixEffectType, int, string> effect = (id, type, amount) => "Video_Effect_Ex(" + id + ", 0, 0, True, " + type + ", " + amount + ", \"\")";
                Func<SymeTixVideoCapAdjust, bool, string> adjust = (type, auto) => "Video_CaptureDevice_VideoAdjust_SetValue(" + type + ", 0, " + auto + ")";
                // Effect ids 11 to 16 pair with lightness, saturation, contrast, darkness,
                // greyscale and invert. All four adjustments send the slider value 0.
                string[] expected =
                {
                    effect(15, SymeTixEffectType.eftGreyScale, 0), effect(16, SymeTixEffectType.eftInvert, 0),
                    effect(11, SymeTixEffectType.eftLightness, 40), effect(12, SymeTixEffectType.eftSaturation, 100),
                    effect(13, SymeTixEffectType.eftContrast, 30), effect(14, SymeTixEffectType.eftDarkness, 20),
                    adjust(SymeTixVideoCapAdjust.avcBrightness, false), adjust(SymeTixVideoCapAdjust.avcContrast, false),
                    adjust(SymeTixVideoCapAdjust.avcHue, true), adjust(SymeTixVideoCapAdjust.avcSaturation, false),
                };
                // RemoveEmptyEntries drops the empty piece after the last newline, so the arrays
                // compare line for line and in order.
                Assert.Equal(expected, calls.Split(new[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries));
                Assert.Equal("Current: 0", demo.Find<Label>("lbAdjHueCurrent").Text);
            }
        }

        [Fact]
        public void TextLogoPictureLogoAndOsdLayersReachTheControl()
        {
            using (FormDriver demo = Open())
            {
                demo.Type("edTextLogo", "Caption");
                demo.Type("edGraphicLogoFilename", "logo.png");
                demo.Type("edOSDText", "On screen");
                // The answer is queued before the click that opens the dialog. The colour R=1,
                // G=2, B=3 then appears as 197121, which is 3 * 65536 + 2 * 256 + 1, with red in
                // the low byte.
                demo.AnswerNextDialog(DialogResult.OK, () => demo.Field<ColorDialog>("colorDialog1").Color = Color.FromArgb(1, 2, 3));
                // Panels have no PerformClick, so ClickOn raises OnClick as a mouse click would.
                demo.ClickOn("pnTextLogoBGColor");
                string calls = demo.CallsDuring(() =>
                {
                    demo.Check("cbTextLogo");
                    demo.Check("cbGraphicLogoShowAlways");
                    demo.Check("cbGraphicLogo");
                    demo.Click("btOSDInit");
                    demo.Click("btOSDLayerAdd");
                    demo.Click("btOSDLayerAdd");
                    // Two layers exist, so index 1 is a real second layer. OSD_Layers_Draw_Text is
                    // expected to get 1 as its layer argument.
                    demo.Find<ListBox>("lbOSDLayers").SelectedIndex = 1;
                    demo.Click("btOSDTextDraw");
                });

                // Ids 17 and 18 belong to the text and picture logos; the patterns pin down only
                // the leading arguments.
                Assert.Matches("Video_Effects_Text_Logo_Plus\\(17, 0, 0, False, \"Caption\", 10, ", calls);
                Assert.Matches("Video_Effects_Text_Logo_Plus_Parameters_Text\\(17, \\w+, 197121, ", calls);
                Assert.Contains("Video_Effects_Text_Logo_Plus_Parameters_Update(17, True)", calls);
                Assert.Matches("Video_Effects_Picture_Logo_Ex\\(\"logo.png\", 18, 0, 0, True, ", calls);
                Assert.Contains("OSD_Init()", calls);
                Assert.Contains("OSD_Layers_Create(1, ", calls);
                Assert.Matches("OSD_Layers_Draw_Text\\(1, \\d+, \\d+, \"On screen\", ", calls);
                Assert.Equal(new[] { "layer 1", "layer 2" }, Items(demo, "lbOSDLayers"));
            }
        }

        [Fact]
        public void BackgroundTakesThePickedColourAndTheImageDrawMode()
        {
            using (FormDriver demo = Open())
            {
                demo.AnswerNextDialog(DialogResult.OK, () => demo.Field<ColorDialog>("colorDialog1").Color = Color.Teal);
                demo.ClickOn("pnColorBG");
                // Colours are compared with ToArgb because Color equality also compares the
                // known-colour name, so Color.Teal would not equal the same ARGB value read back.
                Assert.Equal(Color.Teal.ToArgb(), demo.VideoCapture.Background_Color.ToArgb());
                Assert.Equal(Color.Teal.ToArgb(), demo.Find<Panel>("pnColorBG").BackColor.ToArgb());

                demo.Type("edBGImageFilename", "background.jpg");
                // The stretch draw mode is expected to be applied when btBGImageSet loads the
                // typed file name.
                demo.Check("rbBGImageStretch");
                string calls = demo.CallsDuring(() => demo.Click("btBGImageSet"));
                Assert.Equal(TxVFBGImageDrawMode.vfbgidmStretch, demo.VideoCapture.Background_Image_DrawMode);
                Assert.Contains("Background_Image_SetFromFile(\"background.jpg\")", calls);
            }
        }

        [Fact]
        public void ZoomFlipsStretchAndExtraScreensChangeTheDisplay()
        {
            using (FormDriver demo = Open())
            {
                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                demo.Check("cbUseAdditionalScreens");
                demo.Click("btStart");
                Assert.True(capture.MultiScreen_Enabled);

                // Two zoom-ins and one zoom-out leave one net step. The test expects that step to
                // give ratio 10, and one shift up and one shift left to give 10 and -10.
                demo.Click("btZoomIn");
                demo.Click("btZoomIn");
                demo.Click("btZoomOut");
                demo.Click("btZoomShiftUp");
                demo.Click("btZoomShiftLeft");
                Assert.Equal(10, capture.Screen_Zoom_Ratio);
                Assert.Equal(10, capture.Screen_Zoom_ShiftY);
                Assert.Equal(-10, capture.Screen_Zoom_ShiftX);

                // Only the vertical flip is ticked, so the horizontal flag stays false.
                demo.Check("cbScreenFlipVertical");
                demo.Check("cbStretch");
                Assert.True(capture.Screen_Flip_Vertical);
                Assert.False(capture.Screen_Flip_Horizontal);
                Assert.True(capture.Screen_Stretch);
            }
        }

        [Fact]
        public void DirectShowFiltersAreAddedAndRemovedByName()
        {
            using (FormDriver demo = Open())
            {
                demo.Pick("cbFilters", 0);
                demo.Click("btFilterAdd");
                demo.Pick("cbFilters", 1);
                demo.Click("btFilterAdd");
                Assert.Equal(new[] { "Color Space Converter", "Smart Tee" }, Items(demo, "lbFilters"));

                demo.Find<ListBox>("lbFilters").SelectedIndex = 0;
                // Deleting sends the selected filter's name, not its index, as the single line
                // written; delete-all then empties the list.
                string calls = demo.CallsDuring(() => demo.Click("btFilterDelete"));
                Assert.Equal("Video_Filters_Delete(\"Color Space Converter\")" + Environment.NewLine, calls);
                Assert.Equal(new[] { "Smart Tee" }, Items(demo, "lbFilters"));
                demo.Click("btFilterDeleteAll");
                Assert.Empty(Items(demo, "lbFilters"));
            }
        }

        [Fact]
        public void AudioVolumeBalanceAndEffectsReachTheControl()
        {
            using (FormDriver demo = Open())
            {
                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                // Scroll runs the trackbar handlers, which set volume 60 and the negative balance
                // -30 on the output device at once.
                demo.Scroll("tbAudioVolume", 60);
                demo.Scroll("tbAudioBalance", -30);
                Assert.Equal(60, capture.Audio_OutputDevice_GetVolume());
                Assert.Equal(-30, capture.Audio_OutputDevice_GetBalance());

                demo.Check("cbAudioEffectsEnabled");
                demo.Check("cbAudEqualizerEnabled");
                // The band is set without Scroll, so its 6 reaches the control when Start adds the
                // audio effects; Band_Get(1, 2) reads it back.
                demo.Find<TrackBar>("tbAudEq2").Value = 6;
                string calls = demo.CallsDuring(() => demo.Click("btStart"));
                Assert.True(capture.Audio_Effects_Enabled);
                Assert.Equal(6, capture.Audio_Effects_Equalizer_Band_Get(1, 2));
                // Of all written lines only those starting with Audio_Effects_Add( are kept, and
                // the equalizer must be the second effect added, at index 1.
                string[] added = calls.Split(new[] { Environment.NewLine }, StringSplitOptions.None).Where(line => line.StartsWith("Audio_Effects_Add(")).ToArray();
                Assert.Equal("Audio_Effects_Add(" + SymeTixAudioEffectType.vfaetEqualizer + ", True)", added[1]);

                // Once capture runs, scrolling the band changes it live to -40.
                demo.Scroll("tbAudEq2", -40);
                Assert.Equal(-40, capture.Audio_Effects_Equalizer_Band_Get(1, 2));
            }
        }

        [Fact]
        public void NetworkStreamingShowsTheUrlAndRefreshesTheClientList()
        {
            using (FormDriver demo = Open())
            {
                demo.Check("cbNetworkStreaming");
                demo.Type("edNetworkPort", "8099");
                demo.Click("btStart");

                Assert.Equal("http://" + Environment.MachineName + ":8099/", demo.Find<TextBox>("edNetworkURL").Text);
                Assert.True(demo.VideoCapture.Network_Streaming_Enabled);
                Assert.Equal(10, demo.VideoCapture.Network_Streaming_Maximum_Clients);
                // No WMV settings were picked, yet streaming is expected to use this internal
                // profile and a limit of 10 clients.
                Assert.Equal(TxVFWMVMode.vfwmInternalProfileV9, demo.VideoCapture.WMV_Mode);
                Assert.Equal("Windows Media Video 9 for Local Area Network (384 Kbps)", demo.VideoCapture.WMV_Internal_Profile_Name);

                ListView clients = demo.Find<ListView>("lvNetworkClients");
                // A stale item is added so the empty list after the refresh shows it was rebuilt;
                // three columns are expected afterwards.
                clients.Items.Add("gone");
                demo.Click("btRefreshClients");
                Assert.Empty(clients.Items);
                Assert.Equal(3, clients.Columns.Count);
            }
        }

        [Fact]
        public void MotionDetectionSettingsAreApplied()
        {
            using (FormDriver demo = Open())
            {
                demo.Check("cbMotDetEnabled");
                // Check with false unticks the red comparison while greyscale is ticked.
                demo.Check("cbCompareRed", false);
                demo.Check("cbCompareGreyscale");
                demo.Pick("cbMotDetHLColor", 2);
                demo.Type("edMotDetMatrixWidth", "8");
                // The trackbar is set without Scroll, so its 50 is expected to be read when
                // btMotDetUpdateSettings is clicked.
                demo.Find<TrackBar>("tbMotDetHLThreshold").Value = 50;
                demo.Click("btMotDetUpdateSettings");

                AxSymeTixVideoCapture6 capture = demo.VideoCapture;
                Assert.True(capture.MotionDetection_Enabled);
                Assert.False(capture.MotionDetection_Compare_Red);
                Assert.True(capture.MotionDetection_Compare_Greyscale);
                Assert.Equal(2, capture.MotionDetection_Highlight_Color);
                Assert.Equal(8, capture.MotionDetection_Matrix_Width);
                Assert.Equal(50, capture.MotionDetection_Highlight_Threshold);
            }
        }

        [Fact]
        public void ControlEventsFillTheLogAndTheVuMeterValues()
        {
            using (FormDriver demo = Open())
            {
                demo.Pick("cbMode", 1);
                // Index -1 clears the device selection, so Start is expected to log an error and
                // not start capturing.
                demo.Pick("cbVideoInputDevice", -1);
                // The log is prefilled, so the exact text after Start shows the earlier content is
                // gone and only the not-found line remains.
                demo.Type("mmLog", "earlier run" + Environment.NewLine);
                demo.Click("btStart");
                Assert.Equal("Video capture device not found: " + Environment.NewLine, demo.Find<TextBox>("mmLog").Text);
                Assert.NotEqual(SymeTixStatus.VFStatus_Capturing, demo.VideoCapture.Status);

                // The multicaster raises the control's AudioVUMeterValues event, and the form's
                // handler copies the text into edVUMeterValues.
                new AxSymeTixVideoCapture6EventMulticaster(demo.VideoCapture).OnAudioVUMeterValues("17 23");
                Assert.Equal("17 23", demo.Find<TextBox>("edVUMeterValues").Text);
            }
        }

        [Theory]
        [InlineData("cbFilters", "btFilterAdd")]
        [InlineData("lbFilters", "btFilterDelete")]
        [InlineData("cbMPEGEncoder", "btMPEGEncoderShowDialog")]
        [InlineData("cbCrossbarInput", "btConnect")]
        [InlineData("cbImageType", "btSaveScreenshot")]
        [InlineData("lbOSDLayers", "btOSDApplyLayer")]
        [InlineData("lbOSDLayers", "btOSDImageDraw")]
        [InlineData("lbOSDLayers", "btOSDTextDraw")]
        [InlineData("lbOSDLayers", "btOSDSetTransp")]
        [InlineData("cbVideoInputDevice", "cbUseAudioInputFromVideoCaptureDevice")]
        public void WithNothingSelectedTheControlIsToldNothing(string list, string input)
        {
            using (FormDriver demo = Open())
            {
                // A layer is added first so lbOSDLayers has an item whose selection can be
                // cleared. This click runs outside CallsDuring, so its output does not count.
                demo.Click("btOSDLayerAdd");
                // ListControl is the base of both ComboBox and ListBox, so one line clears
                // whichever list the case names.
                demo.Find<ListControl>(list).SelectedIndex = -1;
                string calls = demo.CallsDuring(() =>
                {
                    if (demo.Find<Control>(input) is Button)
                    {
                        demo.Click(input);
                    }
                    else
                    {
                        demo.Check(input);
                    }
                });
                // Nothing at all may be written while the list has no selection.
                Assert.Equal("", calls);
            }
        }
    }
}
