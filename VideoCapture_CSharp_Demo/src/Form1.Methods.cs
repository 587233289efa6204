/*
 * Reads and applies capture settings for a Windows Forms form that drives the VideoCapture1
 * control. On load, it fills combo boxes with the devices, codecs, DirectShow filters, special
 * filters and WMV profiles that the control reports. Each list is filled by asking the control for
 * a count and then fetching each item by index. Item 0 is then selected wherever a list has
 * entries. The other methods read the form's controls and push their values into the control: WMV
 * output settings, six audio effects addressed by their position, a text logo addressed as effect
 * 17, and motion detection; the last two end with an Update call.
 */
using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace VideoCapture_CSharp_Demo
{
   public partial class Form1 : System.Windows.Forms.Form {
      public Form1()
      {
         InitializeComponent();
      }

      /// <summary>
      /// Fills the device, codec, filter and profile lists from the control and selects the first
      /// item of each, so btStart_Click finds a choice in every combo it reads.
      /// </summary>
      private void Form1_Load(object sender, System.EventArgs e)
      {
         int count;
         // These combos get their items in the designer, not here, so each must already hold at
         // least one item; setting SelectedIndex to 0 on an empty ComboBox throws
         // ArgumentOutOfRangeException.
         foreach (ComboBox cb in new ComboBox[] { cbMode, cbIPCameraType, cbScreenCaptureDisplayIndex, cbOutputFormat,
            cbChannels, cbBPS, cbSampleRate, cbChannels2, cbBPS2, cbSampleRate2, cbDVChannels, cbDVSampleRate,
            cbLameVBRMin, cbLameSampleRate, cbWebMVideoEndUsageMode, cbWebMVideoQuality, cbWebMAudioMinimum,
            cbFFOutputFormat, cbFFAspectRatio, cbFFConstaint, cbFFAudioChannels, cbFFAudioSampleRate,
            cbWMVVideoMode, cbWMVAudioMode, cbWMVTVFormat, cbResizeMode, cbPIPMode, cbMotDetHLColor,
            cbTextLogoAlign, cbTextLogoAntialiasing, cbTextLogoDrawMode, cbTextLogoGradMode, cbTextLogoEffectrMode, cbTextLogoShapeType })
         {
            cb.SelectedIndex = 0;
         }
         // 128 kbps for the average and CBR rates, 320 kbps for the maximum.
         cbLameCBRBitrate.SelectedIndex = 6;
         cbLameVBRMax.SelectedIndex = 11;
         cbWebMAudioAverage.SelectedIndex = 6;
         cbWebMAudioMaximum.SelectedIndex = 11;
         cbFFAudioBitrate.SelectedIndex = 6;
         // The WebM thread count defaults to the number of logical processors, for example "8" on
         // an eight-thread machine.
         edWebMVideoThreadCount.Text = Environment.ProcessorCount.ToString();
         // The default output file is output.avi in the user's Personal (Documents) folder.
         edOutput.Text = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "output.avi");

         // count is reused by every enumeration below; each block overwrites it before its loop,
         // so no value carries over between lists.
         count = VideoCapture1.Video_CaptureDevices_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbVideoInputDevice.Items.Add(VideoCapture1.Video_CaptureDevices_GetItem(i));
         }
         if (cbVideoInputDevice.Items.Count > 0)
         {
            cbVideoInputDevice.SelectedIndex = 0;
            // The selected device is handed to the control before the frame rate and crossbar
            // calls below, which take no device argument and so work on whatever device is set.
            VideoCapture1.Video_CaptureDevice = cbVideoInputDevice.Text;
            VideoCapture1.Video_CaptureDevice_FrameRates_Fill();
            count = VideoCapture1.Video_CaptureDevice_FrameRates_GetCount();
            for (int i = 0; i < count; i++)
            {
               cbFramerate.Items.Add(VideoCapture1.Video_CaptureDevice_FrameRates_GetItem(i));
            }
            // The result of CrossBar_Init both enables and checks the box, and the crossbar inputs
            // are listed only when it returns true, so with no crossbar cbCrossbarVideoInput stays
            // empty.
            cbCrossBarAvailable.Enabled = VideoCapture1.Video_CaptureDevice_CrossBar_Init();
            cbCrossBarAvailable.Checked = cbCrossBarAvailable.Enabled;
            if (cbCrossBarAvailable.Enabled)
            {
               // Lists the crossbar inputs that can be routed to the output named "Video Decoder".
               count = VideoCapture1.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount("Video Decoder");
               for (int i = 0; i < count; i++)
               {
                  cbCrossbarVideoInput.Items.Add(VideoCapture1.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem("Video Decoder", i));
               }
            }
         }

         // Audio inputs follow the same pattern as video: enumerate, select the first, assign it
         // to the control, then fill its dependent lists.
         count = VideoCapture1.Audio_CaptureDevices_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbAudioInputDevice.Items.Add(VideoCapture1.Audio_CaptureDevices_GetItem(i));
         }
         if (cbAudioInputDevice.Items.Count > 0)
         {
            cbAudioInputDevice.SelectedIndex = 0;
            VideoCapture1.Audio_CaptureDevice = cbAudioInputDevice.Text;
            // Each dependent list, first formats and then lines, is filled on the control before
            // its count is read.
            VideoCapture1.Audio_CaptureDevice_Formats_Fill();
            count = VideoCapture1.Audio_CaptureDevice_Formats_GetCount();
            for (int i = 0; i < count; i++)
            {
               cbAudioInputFormat.Items.Add(VideoCapture1.Audio_CaptureDevice_Formats_GetItem(i));
            }
            VideoCapture1.Audio_CaptureDevice_Lines_Fill();
            count = VideoCapture1.Audio_CaptureDevice_Lines_GetCount();
            for (int i = 0; i < count; i++)
            {
               cbAudioInputLine.Items.Add(VideoCapture1.Audio_CaptureDevice_Lines_GetItem(i));
            }
         }
         // Output devices are listed whether or not any capture device exists.
         count = VideoCapture1.Audio_OutputDevices_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbAudioOutputDevice.Items.Add(VideoCapture1.Audio_OutputDevices_GetItem(i));
         }

         // The same codec names feed two combos, so GetItem is called once per combo for each
         // index.
         count = VideoCapture1.Video_Codecs_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbVideoCodecs.Items.Add(VideoCapture1.Video_Codecs_GetItem(i));
            cbCustomVideoCodecs.Items.Add(VideoCapture1.Video_Codecs_GetItem(i));
         }
         count = VideoCapture1.Audio_Codecs_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbAudioCodecs.Items.Add(VideoCapture1.Audio_Codecs_GetItem(i));
            cbAudioCodecs2.Items.Add(VideoCapture1.Audio_Codecs_GetItem(i));
            cbCustomAudioCodecs.Items.Add(VideoCapture1.Audio_Codecs_GetItem(i));
         }
         // Every DirectShow filter is offered in all four custom combos: video filter, audio
         // filter, muxer and file writer.
         count = VideoCapture1.DirectShow_Filters_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbCustomDSFilterV.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
            cbCustomDSFilterA.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
            cbCustomMuxer.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
            cbCustomFilewriter.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
         }

         // Item 0 of each MPEG decoder list stands for the default decoder.
         VideoCapture1.Special_Filters_Fill();
         // The encoder list has no "(default)" entry, so its item 0 is the first encoder reported.
         count = VideoCapture1.Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType.fstVideoEncoders);
         for (int i = 0; i < count; i++)
         {
            cbMPEGEncoder.Items.Add(VideoCapture1.Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType.fstVideoEncoders, i));
         }
         // "(default)" is added before the loop so it sits at index 0 and the reported decoders
         // start at index 1.
         cbMPEGVideoDecoder.Items.Add("(default)");
         count = VideoCapture1.Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGVideoDecoders);
         for (int i = 0; i < count; i++)
         {
            cbMPEGVideoDecoder.Items.Add(VideoCapture1.Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGVideoDecoders, i));
         }
         cbMPEGAudioDecoder.Items.Add("(default)");
         count = VideoCapture1.Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGAudioDecoders);
         for (int i = 0; i < count; i++)
         {
            cbMPEGAudioDecoder.Items.Add(VideoCapture1.Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGAudioDecoders, i));
         }

         VideoCapture1.Video_Renderer_Deinterlace_Modes_Fill();
         count = VideoCapture1.Video_Renderer_Deinterlace_Modes_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbDeinterlaceModes.Items.Add(VideoCapture1.Video_Renderer_Deinterlace_Modes_GetItem(i));
         }

         // Version 9 profiles are read with GetItem, version 8 profiles with GetName.
         count = VideoCapture1.WMV_Internal_Profiles_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbWMVInternalProfile9.Items.Add(VideoCapture1.WMV_Internal_Profiles_GetItem(i));
         }
         count = VideoCapture1.WMV_V8_Profiles_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbWMVInternalProfile8.Items.Add(VideoCapture1.WMV_V8_Profiles_GetName(i));
         }
         count = VideoCapture1.WMV_Custom_Video_Codecs_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbWMVVideoCodec.Items.Add(VideoCapture1.WMV_Custom_Video_Codecs_GetItem(i));
         }
         count = VideoCapture1.WMV_Custom_Audio_Codecs_GetCount();
         for (int i = 0; i < count; i++)
         {
            cbWMVAudioCodec.Items.Add(VideoCapture1.WMV_Custom_Audio_Codecs_GetItem(i));
         }
         // The audio formats depend on the codec name, so a codec is selected first and its Text
         // is passed to both format calls; with no codecs, cbWMVAudioFormat stays empty.
         if (cbWMVAudioCodec.Items.Count > 0)
         {
            cbWMVAudioCodec.SelectedIndex = 0;
            count = VideoCapture1.WMV_Custom_Audio_Formats_GetCount(cbWMVAudioCodec.Text);
            for (int i = 0; i < count; i++)
            {
               cbWMVAudioFormat.Items.Add(VideoCapture1.WMV_Custom_Audio_Formats_GetItem(cbWMVAudioCodec.Text, i));
            }
         }

         // These combos are filled at run time and may be empty when no device or codec is found,
         // so each is selected only if it has items. cbWMVAudioCodec and the two device combos are
         // left out because they are selected above.
         foreach (ComboBox cb in new ComboBox[] { cbFramerate, cbCrossbarVideoInput, cbAudioInputFormat, cbAudioInputLine,
            cbAudioOutputDevice, cbVideoCodecs, cbCustomVideoCodecs, cbAudioCodecs, cbAudioCodecs2, cbCustomAudioCodecs,
            cbCustomDSFilterV, cbCustomDSFilterA, cbCustomMuxer, cbCustomFilewriter, cbMPEGEncoder, cbMPEGVideoDecoder,
            cbMPEGAudioDecoder, cbDeinterlaceModes, cbWMVInternalProfile9, cbWMVInternalProfile8, cbWMVVideoCodec, cbWMVAudioFormat })
         {
            if (cb.Items.Count > 0)
            {
               cb.SelectedIndex = 0;
            }
         }
      }

      /// <summary>
      /// Returns the color as the control takes it: R | G &lt;&lt; 8 | B &lt;&lt; 16, alpha dropped.
      /// </summary>
      private uint Get24bColorAsUInt(Color color)
      {
         // Example: pure blue (0, 0, 255) gives 255 << 16 = 16711680, and pure red gives 255. The
         // result never exceeds 2^24 - 1, so the (int) casts made by callers keep its value.
         return (uint)(color.R | (color.G << 8) | (color.B << 16));
      }

      /// <summary>
      /// Applies the WMV page: one of the two internal profiles, a profile file, or, when none of
      /// those three is checked, the custom video and audio settings.
      /// </summary>
      private void FillWMVSettings()
      {
         // The radio buttons are tested in this order and the first checked one wins; custom
         // settings are used only when none of the three is checked.
         if (rbWMVInternal9.Checked)
         {
            VideoCapture1.WMV_Mode = VideoCapture6AX.TxVFWMVMode.vfwmInternalProfileV9;
            VideoCapture1.WMV_Internal_Profile_Name = cbWMVInternalProfile9.Text;
         }
         else if (rbWMVInternal8.Checked)
         {
            VideoCapture1.WMV_Mode = VideoCapture6AX.TxVFWMVMode.vfwmInternalProfileV8;
            VideoCapture1.WMV_V8_Profile_Name = cbWMVInternalProfile8.Text;
         }
         else if (rbWMVExternal.Checked)
         {
            VideoCapture1.WMV_Mode = VideoCapture6AX.TxVFWMVMode.vfwmExternalProfile;
            VideoCapture1.WMV_External_Profile_File_Name = edWMVProfile.Text;
         }
         else
         {
            // The custom branch sends both streams' settings even when a stream's present box is
            // unchecked.
            VideoCapture1.WMV_Mode = VideoCapture6AX.TxVFWMVMode.vfwmCustomSettings;
            // The mode combos hold TxVFWMVStreamMode's values in item order.
            VideoCapture1.WMV_Custom_Video_StreamPresent = cbWMVVideoEnabled.Checked;
            VideoCapture1.WMV_Custom_Video_Mode = (VideoCapture6AX.TxVFWMVStreamMode)cbWMVVideoMode.SelectedIndex;
            VideoCapture1.WMV_Custom_Video_Codec = cbWMVVideoCodec.Text;
            // Convert.ToInt32 throws FormatException on text that is not a whole number; any
            // properties already assigned above stay set and the rest are skipped.
            VideoCapture1.WMV_Custom_Video_Bitrate = Convert.ToInt32(edWMVVideoBitrate.Text);
            VideoCapture1.WMV_Custom_Video_PeakBitRate = Convert.ToInt32(edWMVVideoPeakBitrate.Text);
            // Convert.ToByte accepts only 0 to 255; text such as "300" throws OverflowException.
            VideoCapture1.WMV_Custom_Video_Quality = Convert.ToByte(edWMVVideoQuality.Text);
            VideoCapture1.WMV_Custom_Video_SizeSameAsInput = cbWMVSizeSameAsInput.Checked;
            VideoCapture1.WMV_Custom_Video_Width = Convert.ToInt32(edWMVWidth.Text);
            VideoCapture1.WMV_Custom_Video_Height = Convert.ToInt32(edWMVHeight.Text);
            VideoCapture1.WMV_Custom_Video_FrameRate = Convert.ToDouble(edWMVFrameRate.Text);
            VideoCapture1.WMV_Custom_Video_KeyFrameInterval = Convert.ToByte(edWMVKeyFrameInterval.Text);
            // The TV format combo's item index is cast straight to TxVFTVSystem, so its items must
            // follow that enum's order.
            VideoCapture1.WMV_Custom_Video_TVSystem = (VideoCapture6AX.TxVFTVSystem)cbWMVTVFormat.SelectedIndex;
            VideoCapture1.WMV_Custom_Audio_StreamPresent = cbWMVAudioEnabled.Checked;
            VideoCapture1.WMV_Custom_Audio_Mode = (VideoCapture6AX.TxVFWMVStreamMode)cbWMVAudioMode.SelectedIndex;
            VideoCapture1.WMV_Custom_Audio_Codec = cbWMVAudioCodec.Text;
            VideoCapture1.WMV_Custom_Audio_Format = cbWMVAudioFormat.Text;
            VideoCapture1.WMV_Custom_Audio_PeakBitrate = Convert.ToInt32(edWMVAudioPeakBitrate.Text);
         }
      }

      /// <summary>
      /// An effect's id is its place in the list, so all six are added in this order, each enabled
      /// as its box is checked: amplify 0, equalizer 1, dynamic amplify 2, 3D sound 3, true bass 4,
      /// echo 5.
      /// </summary>
      private void AddAudioEffects()
      {
         // Clearing first lets the ids restart at 0 on every call; without it, repeated calls
         // would add a second set of six effects after the first.
         VideoCapture1.Audio_Effects_Clear();
         VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetAmplify, cbAudAmplifyEnabled.Checked);
         VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetEqualizer, cbAudEqualizerEnabled.Checked);
         VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetDynamicAmplify, cbAudDynamicAmplifyEnabled.Checked);
         VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetSound3D, cbAudSound3DEnabled.Checked);
         VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetTrueBass, cbAudTrueBassEnabled.Checked);
         VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetEchoDelay, cbAudEchoEnabled.Checked);

         // The amplify level comes from its track bar; the third argument is passed as false.
         VideoCapture1.Audio_Effects_Amplify(0, tbAudAmplifyAmp.Value, false);
         // The array index is the band number, so tbAudEq0 sets band 0 and tbAudEq9 sets band 9 of
         // the equalizer with id 1.
         TrackBar[] bands = { tbAudEq0, tbAudEq1, tbAudEq2, tbAudEq3, tbAudEq4, tbAudEq5, tbAudEq6, tbAudEq7, tbAudEq8, tbAudEq9 };
         for (int i = 0; i < bands.Length; i++)
         {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, i, bands[i].Value);
         }
         // Attack, amplification and release are passed in that order from their own track bars.
         VideoCapture1.Audio_Effects_DynamicAmplify(2, tbAudAttack.Value, tbAudDynAmp.Value, tbAudRelease.Value);
         VideoCapture1.Audio_Effects_Sound3D(3, tbAud3DSound.Value);
         // The form has no true bass frequency input, so 200 Hz is used.
         VideoCapture1.Audio_Effects_TrueBass(4, 200, false, tbAudTrueBass.Value);
         // The echo settings take gain and delay from track bars, two flags from check boxes, and
         // the echo count parsed from text, which throws FormatException if it is not a whole
         // number.
         VideoCapture1.Audio_Effects_EchoDelay(5, tbAudDelayGain.Value, tbAudDelay.Value, cbAudEchoHighPass.Checked, cbAudKillMain.Checked, Convert.ToInt32(edAudNumEchos.Text));
      }

      /// <summary>
      /// Sends the text logo page as effect 17; Update comes last and shows the logo when cbTextLogo
      /// is checked. The text logo combos hold their enums' values in item order.
      /// </summary>
      private void btTextLogoUpdateParams_Click(object sender, System.EventArgs e)
      {
         // Font settings come from fontDialog1. Its point size is rounded with Math.Round, which
         // rounds halves to even, so 10.5 becomes 10 and 11.5 becomes 12.
         VideoCapture1.Video_Effects_Text_Logo_Plus(17, 0, 0, false, edTextLogo.Text, Convert.ToInt32(edTextLogoLeft.Text), Convert.ToInt32(edTextLogoTop.Text), fontDialog1.Font.Name, (int)Math.Round(fontDialog1.Font.Size), fontDialog1.Font.Bold, fontDialog1.Font.Italic, fontDialog1.Font.Underline, fontDialog1.Font.Strikeout, (int)Get24bColorAsUInt(fontDialog1.Color));
         // The background color is read from the panel's BackColor, as are the gradient, inner,
         // outer and shape colors below.
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Text(17, cbTextLogoTranspBG.Checked, (int)Get24bColorAsUInt(pnTextLogoBGColor.BackColor), cbTextLogoVertical.Checked, cbTextLogoRightToLeft.Checked, (VideoCapture6AX.SymeTixTextAlign)cbTextLogoAlign.SelectedIndex, (VideoCapture6AX.SymeTixTextAntialiasingMode)cbTextLogoAntialiasing.SelectedIndex, (VideoCapture6AX.SymeTixTextDrawMode)cbTextLogoDrawMode.SelectedIndex);
         // Width and height are parsed and sent even when cbTextLogoUseRect is unchecked.
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Rect(17, cbTextLogoUseRect.Checked, Convert.ToInt32(edTextLogoWidth.Text), Convert.ToInt32(edTextLogoHeight.Text));

         // Rotation is 270 degrees whenever none of the first three buttons is checked.
         VideoCapture6AX.SymeTixTextRotationMode rotationMode;
         if (rbTextLogoDegree0.Checked)
         {
            rotationMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree0;
         }
         else if (rbTextLogoDegree90.Checked)
         {
            rotationMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree90;
         }
         else if (rbTextLogoDegree180.Checked)
         {
            rotationMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree180;
         }
         else
         {
            rotationMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree270;
         }
         // Flip X is the vertical flip and flip Y the horizontal one.
         VideoCapture6AX.SymeTixTextFlipMode flipMode;
         // Horizontal and vertical flip together is the fallback when none of the three other flip
         // buttons is checked.
         if (rbTextLogoFlipNone.Checked)
         {
            flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfNone;
         }
         else if (rbTextLogoFlipX.Checked)
         {
            flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfVertical;
         }
         else if (rbTextLogoFlipY.Checked)
         {
            flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfHorizontal;
         }
         else
         {
            flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfHorizontalAndVertical;
         }
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Rotate(17, rotationMode, flipMode);

         // Both gradient colors are sent whether or not the gradient is enabled.
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Gradient(17, cbTextLogoGradientEnabled.Checked, (VideoCapture6AX.SymeTixTextGradientMode)cbTextLogoGradMode.SelectedIndex, (int)Get24bColorAsUInt(pnTextLogoGradColor1.BackColor), (int)Get24bColorAsUInt(pnTextLogoGradColor2.BackColor));
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Effect(17, (VideoCapture6AX.SymeTixTextEffectMode)cbTextLogoEffectrMode.SelectedIndex, (int)Get24bColorAsUInt(pnTextLogoInnerColor.BackColor), (int)Get24bColorAsUInt(pnTextLogoOuterColor.BackColor), Convert.ToInt32(edTextLogoInnerSize.Text), Convert.ToInt32(edTextLogoOuterSize.Text));
         // The shape's position and size are parsed from four text boxes; any one of them that is
         // not a whole number throws before the transparency and Update calls run.
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Shape(17, cbTextLogoShapeEnabled.Checked, (VideoCapture6AX.SymeTixTextShapeType)cbTextLogoShapeType.SelectedIndex, Convert.ToInt32(edTextLogoShapeLeft.Text), Convert.ToInt32(edTextLogoShapeTop.Text), Convert.ToInt32(edTextLogoShapeWidth.Text), Convert.ToInt32(edTextLogoShapeHeight.Text), (int)Get24bColorAsUInt(pnTextLogoShapeColor.BackColor));
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Transparency(17, tbTextLogoTransp.Value);
         // Update is sent after every parameter call, and cbTextLogo.Checked decides whether the
         // logo is shown.
         VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Update(17, cbTextLogo.Checked);
      }

      /// <summary>
      /// Sends the motion detection page; MotionDetection_Update applies it. btStart_Click calls
      /// this with null sender and e, so neither is used.
      /// </summary>
      private void btMotDetUpdateSettings_Click(object sender, System.EventArgs e)
      {
         VideoCapture1.MotionDetection_Enabled = cbMotDetEnabled.Checked;
         VideoCapture1.MotionDetection_Compare_Red = cbCompareRed.Checked;
         VideoCapture1.MotionDetection_Compare_Green = cbCompareGreen.Checked;
         VideoCapture1.MotionDetection_Compare_Blue = cbCompareBlue.Checked;
         VideoCapture1.MotionDetection_Compare_Greyscale = cbCompareGreyscale.Checked;
         // The highlight color is sent as the combo's item index, not as a color value.
         VideoCapture1.MotionDetection_Highlight_Color = cbMotDetHLColor.SelectedIndex;
         VideoCapture1.MotionDetection_Highlight_Enabled = cbMotDetHLEnabled.Checked;
         VideoCapture1.MotionDetection_Highlight_Threshold = tbMotDetHLThreshold.Value;
         // The frame interval and matrix size are parsed from text and throw FormatException if
         // they are not whole numbers, which also skips the Update call.
         VideoCapture1.MotionDetection_FrameInterval = Convert.ToInt32(edMotDetFrameInterval.Text);
         VideoCapture1.MotionDetection_Matrix_Width = Convert.ToInt32(edMotDetMatrixWidth.Text);
         VideoCapture1.MotionDetection_Matrix_Height = Convert.ToInt32(edMotDetMatrixHeight.Text);
         VideoCapture1.MotionDetection_DropFrames_Enabled = cbMotDetDropFramesEnabled.Checked;
         VideoCapture1.MotionDetection_DropFrames_Threshold = tbMotDetDropFramesThreshold.Value;
         // The properties above are only assigned; Update comes last, so all of them are set
         // before it runs.
         VideoCapture1.MotionDetection_Update();
      }
   }
}
