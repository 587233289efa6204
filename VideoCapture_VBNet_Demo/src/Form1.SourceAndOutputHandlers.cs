/*
 * Event handlers that pass the form's control values to the VideoCapture1 component and show its
 * state back in the controls. They cover stopping capture, codec and DirectShow filter settings
 * dialogs, crossbar routing, TV tuner setup and channel tuning, screenshots, video effects and
 * logos, capture-device picture adjustments, DV transport commands and the network client list.
 * VideoCapture1 and the controls are the only shared state, and several handlers call others
 * directly so one change updates every dependent setting. The renderer and logo-timing handlers
 * act only while the form's Tag compares equal to 1.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace VideoCapture_VBNet_Demo
{
    public partial class Form1 : System.Windows.Forms.Form
    {

        /// <summary>
        /// Stops capture first. It then repaints the three extra screen panels, but only when
        /// additional screens are in use. Finally it resets the VU meter text and both meter
        /// backgrounds to WhiteSmoke.
        /// </summary>
        private void btStop_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Stop();
            if (this.cbUseAdditionalScreens.Checked)
            {
                this.pnScreen1.Refresh();
                this.pnScreen2.Refresh();
                this.pnScreen3.Refresh();
            }
            this.edVUMeterValues.Text = "";
            this.pbVUMeter1.BackColor = System.Drawing.Color.WhiteSmoke;
            this.pbVUMeter2.BackColor = System.Drawing.Color.WhiteSmoke;
        }

        /// <summary>
        /// Opens at most one codec dialog. It tries the Config page first and falls back to the
        /// Compression page only when the codec has no Config page. If the codec has neither page,
        /// the click does nothing.
        /// </summary>
        private void btVideoSettings_Click(System.Object sender, System.EventArgs e)
        {
            string VCodec = this.cbVideoCodecs.Text;
            bool HasDialog = this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);

            if (HasDialog)
                this.VideoCapture1.Video_Codec_Show_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.Video_Codec_Show_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        private void cbAudioCodecs_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string CodecName = this.cbAudioCodecs.Text;
            // The non-short-circuit | makes both pages always get queried. The button is enabled
            // when either page exists, which matches the fallback order used by
            // btVideoSettings_Click.
            this.btAudioSettings.Enabled = this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbAudioInputFormat_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Audio_CaptureFormat = this.cbAudioInputFormat.Text;
        }

        private void cbAudioInputLine_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Audio_CaptureLine = this.cbAudioInputLine.Text;
        }

        private void cbAudioOutputDevice_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Audio_OutputDevice = this.cbAudioOutputDevice.Text;
        }

        private void cbCrossbarInput_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string RelatedInputPin = "";
            string RelatedOutputPin = "";
            // The crossbar query runs only when an input is selected. With SelectedIndex at -1 the
            // call is skipped entirely.
            if (this.cbCrossbarInput.SelectedIndex != -1)
                this.VideoCapture1.Video_CaptureDevice_CrossBar_GetRelated(this.cbCrossbarInput.Text, this.cbCrossbarOutput.Text, ref RelatedInputPin, ref RelatedOutputPin);
        }

        private void cbCrossbarOutput_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            // The input list is always cleared, even when no output is selected. This way no
            // inputs left over from the previous output can remain.
            this.cbCrossbarInput.Items.Clear();
            if (this.cbCrossbarOutput.SelectedIndex != -1)
            {
                int j;
                // The count is reduced by one inside a checked context. A count of 0 gives a
                // loopTo of -1, so the loop adds nothing.
                var loopTo = checked(this.VideoCapture1.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount(this.cbCrossbarOutput.Text) - 1);
                for (j = 0; j <= loopTo; j++)
                    this.cbCrossbarInput.Items.Add(this.VideoCapture1.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem(this.cbCrossbarOutput.Text, j));
            }
            // The connected input is looked up from the output's Text, even when no output is
            // selected.
            string ConInp = this.VideoCapture1.Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(this.cbCrossbarOutput.Text);
            // IndexOf returns -1 for a name missing from the list. A connected input that is not
            // among the listed inputs therefore also leaves the selection cleared.
            if (ConInp != "")
                this.cbCrossbarInput.SelectedIndex = this.cbCrossbarInput.Items.IndexOf(ConInp);
            else
            {
                this.cbCrossbarInput.SelectedIndex = -1;
            }
            // Setting SelectedIndex to a new value already raises the input's handler. This
            // explicit call makes sure it also runs when the index did not change, for example
            // when it stays at -1.
            this.cbCrossbarInput_SelectedIndexChanged(sender, e);
        }

        private void cbTVChannel_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            if (this.cbTVChannel.SelectedIndex != -1)
            {
                // Convert.ToInt32 throws FormatException on non-numeric text. In that case no
                // tuner setting is changed.
                int ch = Convert.ToInt32(this.cbTVChannel.Text);
                // Values up to 10000 are sent as a channel number. Larger values clear the channel
                // to -1 and are sent as a frequency instead. For example, 45 sets Channel to 45,
                // while 471250000 sets Channel to -1 and Frequency to 471250000.
                if (ch <= 10000)
                    this.VideoCapture1.TVTuner_Channel = ch;
                else
                {
                    this.VideoCapture1.TVTuner_Channel = -1;
                    this.VideoCapture1.TVTuner_Frequency = ch;
                }
                // Apply is followed by Read, so the frequency boxes show the values the tuner
                // reports after the change.
                this.VideoCapture1.TVTuner_Apply();
                this.VideoCapture1.TVTuner_Read();
                this.edVideoFreq.Text = this.VideoCapture1.TVTuner_VideoFrequency.ToString();
                this.edAudioFreq.Text = this.VideoCapture1.TVTuner_AudioFrequency.ToString();
            }
        }

        private void cbTVTuner_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            // The non-short-circuit & evaluates both tests. The block runs only when the list has
            // items and one of them is selected.
            if (this.cbTVTuner.Items.Count > 0 & this.cbTVTuner.SelectedIndex != -1)
            {
                this.VideoCapture1.TVTuner_Name = this.cbTVTuner.Text;
                // The tuner is read before the modes and current settings are queried, so those
                // queries reflect the newly named tuner.
                this.VideoCapture1.TVTuner_Read();
                // Clearing the mode list resets its selection to -1. Its handler then skips its
                // body because of the -1 check.
                this.cbTVMode.Items.Clear();
                int i;
                var loopTo = checked(this.VideoCapture1.TVTuner_Modes_GetCount() - 1);
                for (i = 0; i <= loopTo; i++)
                    this.cbTVMode.Items.Add(this.VideoCapture1.TVTuner_Modes_GetItem(i));
                this.edVideoFreq.Text = Convert.ToString(this.VideoCapture1.TVTuner_VideoFrequency);
                this.edAudioFreq.Text = Convert.ToString(this.VideoCapture1.TVTuner_AudioFrequency);
                // Each SelectedIndex gets -1 when the tuner's value is not in the list. Assigning
                // a new index raises that combo box's handler, which applies and re-reads the
                // tuner. The mode list is refilled above so that IndexOf can find the current
                // mode.
                this.cbTVInput.SelectedIndex = this.cbTVInput.Items.IndexOf(this.VideoCapture1.TVTuner_InputType);
                this.cbTVMode.SelectedIndex = this.cbTVMode.Items.IndexOf(this.VideoCapture1.TVTuner_Mode);
                this.cbTVSystem.SelectedIndex = this.cbTVSystem.Items.IndexOf(this.VideoCapture1.TVTuner_TVFormat);
                this.cbTVCountry.SelectedIndex = this.cbTVCountry.Items.IndexOf(this.VideoCapture1.TVTuner_Country);
            }
        }

        private void cbVideoCodecs_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string VCodec = this.cbVideoCodecs.Text;
            // Both dialog pages are queried, and the button is enabled if either exists.
            this.btVideoSettings.Enabled = this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        /// <summary>
        /// Stop is called only while the status is Capturing, so closing an idle form makes no
        /// call.
        /// </summary>
        private void Form1_FormClosed(System.Object sender, System.Windows.Forms.FormClosedEventArgs e)
        {
            if (this.VideoCapture1.Status == VideoCapture6AX.SymeTixStatus.VFStatus_Capturing)
                this.VideoCapture1.Stop();
        }

        private void cbGreyscale_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            // The checkbox state is passed straight through, so checking and unchecking both go
            // through this same call with the same leading arguments.
            this.VideoCapture1.Video_Effect_Ex(15, 0, 0, this.cbGreyscale.Checked, VideoCapture6AX.SymeTixEffectType.VFEffect_Greyscale, 0d, "");
        }

        /// <summary>
        /// Saves the current frame under a name built from the current time of day, in the format
        /// chosen by cbImageType. The parts are not zero-padded: 9:05:03.007 gives "9_5_3_7", so
        /// the BMP path becomes the folder text plus "\9_5_3_7.bmp".
        /// </summary>
        private void btSaveScreenshot_Click(System.Object sender, System.EventArgs e)
        {
            var Time = DateTime.Now;
            string FileName = Time.Hour + "_" + Time.Minute + "_" + Time.Second + "_" + Time.Millisecond;
            // Only indexes 0 to 4 have a case. A SelectedIndex of -1, or any other value, saves
            // nothing.
            switch (this.cbImageType.SelectedIndex)
            {
                case 0:
                    {
                        this.VideoCapture1.Frame_Save(this.edScreenshotsFolder.Text + "\\" + FileName + ".bmp", VideoCapture6AX.SymeTixImageFormat.VFImage_BMPFormat, 0);
                        break;
                    }

                case 1:
                    {
                        // Only JPEG receives the trackbar value as its last argument. The other
                        // four formats pass 0.
                        this.VideoCapture1.Frame_Save(this.edScreenshotsFolder.Text + "\\" + FileName + ".jpg", VideoCapture6AX.SymeTixImageFormat.VFImage_JPEGFormat, this.tbJPEGQuality.Value);
                        break;
                    }

                case 2:
                    {
                        this.VideoCapture1.Frame_Save(this.edScreenshotsFolder.Text + "\\" + FileName + ".gif", VideoCapture6AX.SymeTixImageFormat.VFImage_GIFFormat, 0);
                        break;
                    }

                case 3:
                    {
                        this.VideoCapture1.Frame_Save(this.edScreenshotsFolder.Text + "\\" + FileName + ".png", VideoCapture6AX.SymeTixImageFormat.VFImage_PNGFormat, 0);
                        break;
                    }

                case 4:
                    {
                        this.VideoCapture1.Frame_Save(this.edScreenshotsFolder.Text + "\\" + FileName + ".tiff", VideoCapture6AX.SymeTixImageFormat.VFImage_TIFFFormat, 0);
                        break;
                    }
            }
        }

        /// <summary>
        /// Keeps the label in step with the trackbar. The Scroll event fires on user moves, so
        /// setting Value from code does not update the label.
        /// </summary>
        private void tbJPEGQuality_Scroll(System.Object sender, System.EventArgs e)
        {
            this.lbJPEGQuality.Text = this.tbJPEGQuality.Value.ToString();
        }

        /// <summary>
        /// The text-logo parameters are re-sent only when the font dialog closes with OK.
        /// Cancelling leaves them untouched.
        /// </summary>
        private void btFont_Click(System.Object sender, System.EventArgs e)
        {
            if (this.fontDialog1.ShowDialog() == System.Windows.Forms.DialogResult.OK)
                this.btTextLogoUpdateParams_Click(sender, e);
        }

        /// <summary>
        /// Toggling the text logo reuses btTextLogoUpdateParams_Click, so the checkbox and the
        /// update button go through one path.
        /// </summary>
        private void cbTextLogo_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.btTextLogoUpdateParams_Click(sender, e);
        }

        private void cbInvert_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            // As with greyscale, the checkbox state is passed straight through for both on and
            // off.
            this.VideoCapture1.Video_Effect_Ex(16, 0, 0, this.cbInvert.Checked, VideoCapture6AX.SymeTixEffectType.VFEffect_Inversion, 0d, "");
        }

        /// <summary>
        /// Each scroll sends the trackbar value together with the auto checkbox state. The label is
        /// updated after the call, in the form "Current: 50".
        /// </summary>
        private void tbAdjBrightness_Scroll(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Video_CaptureDevice_VideoAdjust_SetValue(VideoCapture6AX.SymeTixVideoCapAdjust.VFVideoCapAdjust_Brightness, this.tbAdjBrightness.Value, this.cbAdjBrightnessAuto.Checked);
            this.lbAdjBrightnessCurrent.Text = "Current: " + Convert.ToString(this.tbAdjBrightness.Value);
        }

        private void tbAdjContrast_Scroll(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Video_CaptureDevice_VideoAdjust_SetValue(VideoCapture6AX.SymeTixVideoCapAdjust.VFVideoCapAdjust_Contrast, this.tbAdjContrast.Value, this.cbAdjContrastAuto.Checked);
            this.lbAdjContrastCurrent.Text = "Current: " + Convert.ToString(this.tbAdjContrast.Value);
        }

        private void tbAdjHue_Scroll(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Video_CaptureDevice_VideoAdjust_SetValue(VideoCapture6AX.SymeTixVideoCapAdjust.VFVideoCapAdjust_Hue, this.tbAdjHue.Value, this.cbAdjHueAuto.Checked);
            this.lbAdjHueCurrent.Text = "Current: " + Convert.ToString(this.tbAdjHue.Value);
        }

        private void tbAdjSaturation_Scroll(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Video_CaptureDevice_VideoAdjust_SetValue(VideoCapture6AX.SymeTixVideoCapAdjust.VFVideoCapAdjust_Saturation, this.tbAdjSaturation.Value, this.cbAdjSaturationAuto.Checked);
            this.lbAdjSaturationCurrent.Text = "Current: " + Convert.ToString(this.tbAdjSaturation.Value);
        }

        /// <summary>
        /// Proceeds only when a video input device name is shown. The flag on VideoCapture1 is set
        /// before cbAudioInputDevice_SelectedIndexChanged is called.
        /// </summary>
        private void cbUseAudioInputFromVideoCaptureDevice_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            if (!("" == this.cbVideoInputDevice.Text | Microsoft.VisualBasic.Information.IsDBNull(this.cbVideoInputDevice.Text)))
            {
                this.VideoCapture1.Video_CaptureDevice_IsAudioSource = this.cbUseAudioInputFromVideoCaptureDevice.Checked;
                this.cbAudioInputDevice_SelectedIndexChanged(sender, e);
                // When the video device supplies audio, the separate audio device list and its
                // settings button are disabled. Unchecking re-enables both.
                this.cbAudioInputDevice.Enabled = !this.cbUseAudioInputFromVideoCaptureDevice.Checked;
                this.btAudioInputDeviceSettings.Enabled = !this.cbUseAudioInputFromVideoCaptureDevice.Checked;
            }
        }

        private void cbCustomVideoCodecs_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string VCodec = this.cbCustomVideoCodecs.Text;
            // Both pages are queried, and the settings button is enabled when either exists.
            this.btCustomVideoCodecSettings.Enabled = this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbCustomAudioCodecs_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string CodecName = this.cbCustomAudioCodecs.Text;
            this.btCustomAudioCodecSettings.Enabled = this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbAudioCodecs2_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string CodecName = this.cbAudioCodecs2.Text;
            this.btAudioSettings2.Enabled = this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbCustomDSFilterV_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomDSFilterV.Text;
            // The same two-page check is used for DirectShow filters. It is repeated below for the
            // audio filter, the muxer and the filewriter.
            this.btCustomDSFiltersVSettings.Enabled = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbCustomDSFilterA_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomDSFilterA.Text;
            this.btCustomDSFiltersASettings.Enabled = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbCustomMuxer_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomMuxer.Text;
            this.btCustomMuxerSettings.Enabled = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        private void cbCustomFilewriter_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomFilewriter.Text;
            this.btCustomFilewriterSettings.Enabled = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config) | this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
        }

        /// <summary>
        /// The flip checkboxes are enabled only with the VMR9 renderer, and that update happens
        /// regardless of Tag.
        /// </summary>
        private void rbVR_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.cbScreenFlipVertical.Enabled = this.rbVMR9.Checked;
            this.cbScreenFlipHorizontal.Enabled = this.rbVMR9.Checked;
            // VB object comparison against 1. The renderer is changed and the modes are refilled
            // only when this comparison holds.
            if (Operators.ConditionalCompareObjectEqual(this.Tag, 1, false))
            {
                // The first checked option in the order VMR9, EVR, VR wins. With none of them
                // checked, the renderer is set to Undefined.
                if (this.rbVMR9.Checked)
                    this.VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.VFVideoRenderer_VMR9;
                else if (this.rbEVR.Checked)
                    this.VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.VFVideoRenderer_EVR;
                else if (this.rbVR.Checked)
                    this.VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.VFVideoRenderer_VR;
                else
                    this.VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.VFVideoRenderer_Undefined;
                // The mode list is filled after the renderer is set and before its count and items
                // are read. The combo box is cleared so it holds only the new renderer's modes.
                this.VideoCapture1.Video_Renderer_Deinterlace_Modes_Fill();
                this.cbDeinterlaceModes.Items.Clear();
                int i;
                var loopTo = checked(this.VideoCapture1.Video_Renderer_Deinterlace_Modes_GetCount() - 1);
                for (i = 0; i <= loopTo; i++)
                    this.cbDeinterlaceModes.Items.Add(this.VideoCapture1.Video_Renderer_Deinterlace_Modes_GetItem(i));
            }
        }

        private void btVideoCaptureDeviceSettings_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Video_CaptureDevice_SettingsDialog_Show();
        }

        private void btAudioInputDeviceSettings_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Audio_CaptureDevice_SettingsDialog_Show();
        }

        /// <summary>
        /// Connects the selected input to the selected output, using the related-pin option when
        /// checked. Both selections must be set, and the &amp; evaluates both tests.
        /// </summary>
        private void btConnect_Click(System.Object sender, System.EventArgs e)
        {
            if (this.cbCrossbarInput.SelectedIndex != -1 & this.cbCrossbarOutput.SelectedIndex != -1)
            {
                this.VideoCapture1.Video_CaptureDevice_CrossBar_Connect(this.cbCrossbarInput.Text, this.cbCrossbarOutput.Text, this.cbConnectRelated.Checked);
                // The route list is rebuilt for every output, not only the one just connected.
                // Each line reads like "Input: A, Output: B", with the connected input looked up
                // per output name.
                this.lbRotes.Items.Clear();
                int i;
                var loopTo = checked(this.cbCrossbarOutput.Items.Count - 1);
                for (i = 0; i <= loopTo; i++)
                {
                    string str = this.VideoCapture1.Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(this.cbCrossbarOutput.Items[i].ToString());
                    this.lbRotes.Items.Add("Input: " + str + ", Output: " + Convert.ToString(this.cbCrossbarOutput.Items[i]));
                }
            }
        }

        /// <summary>
        /// Tries the Config page first. It falls back to the Compression page only when Config is
        /// missing, and does nothing if neither page exists.
        /// </summary>
        private void btCustomAudioCodecSettings_Click(System.Object sender, System.EventArgs e)
        {
            string CodecName = this.cbCustomAudioCodecs.Text;
            bool HasDialog = this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);

            if (HasDialog)
                this.VideoCapture1.Audio_Codec_Show_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.Audio_Codec_Has_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.Audio_Codec_Show_Dialog(CodecName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        /// <summary>
        /// The DirectShow filter dialogs use the same Config-then-Compression fallback.
        /// </summary>
        private void btCustomDSFiltersASettings_Click(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomDSFilterA.Text;
            bool HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);

            if (HasDialog)
                this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        private void btCustomDSFiltersVSettings_Click(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomDSFilterV.Text;
            bool HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            if (HasDialog)
                this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        /// <summary>
        /// Opens the filewriter's Config page, or else its Compression page if that exists.
        /// </summary>
        private void btCustomFilewriterSettings_Click(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomFilewriter.Text;
            bool HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);

            if (HasDialog)
                this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        private void btCustomMuxerSettings_Click(System.Object sender, System.EventArgs e)
        {
            string FilterName = this.cbCustomMuxer.Text;
            bool HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            if (HasDialog)
                this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.DirectShow_Filter_Has_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.DirectShow_Filter_Show_Dialog(FilterName, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        /// <summary>
        /// Opens the custom video codec's Config page, or else its Compression page if that exists.
        /// </summary>
        private void btCustomVideoCodecSettings_Click(System.Object sender, System.EventArgs e)
        {
            string VCodec = this.cbCustomVideoCodecs.Text;
            bool HasDialog = this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);

            if (HasDialog)
                this.VideoCapture1.Video_Codec_Show_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Config);
            else
            {
                HasDialog = this.VideoCapture1.Video_Codec_Has_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
                if (HasDialog)
                    this.VideoCapture1.Video_Codec_Show_Dialog(VCodec, VideoCapture6AX.SymeTixPropertyPage.VFPropertyPage_Compression);
            }
        }

        /// <summary>
        /// Each DV button sends one fixed transport command and makes no other change.
        /// </summary>
        private void btDVFF_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_FF);
        }

        private void btDVPause_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_Pause);
        }

        private void btDVRewind_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_Rew);
        }

        private void btDVPlay_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_Play);
        }

        private void btDVStepFWD_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_StepFWD);
        }

        private void btDVStepRev_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_StepREV);
        }

        private void btDVStop_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.DV_SendCommand(VideoCapture6AX.TxVFDVCommand.VFDVComm_Stop);
        }

        private void btRefreshClients_Click(System.Object sender, System.EventArgs e)
        {
            // Variables passed by ref must be definitely assigned in C#, so the client fields are
            // initialised before the loop.
            string ClientIP, ClientDNSName;
            System.Windows.Forms.ListViewItem Li;
            ClientDNSName = "";
            ClientIP ="";
            int ClientPort = 0;

            // Only the items are cleared and the columns are kept, so only the rows added
            // below remain.
            this.lvNetworkClients.Items.Clear();

            int i;
            // A client count of 0 gives a loopTo of -1, leaving the list empty.
            var loopTo = checked(this.VideoCapture1.Network_Streaming_Clients_GetCount() - 1);
            for (i = 0; i <= loopTo; i++)
            {
                Li = new System.Windows.Forms.ListViewItem();
                // The same three variables are refilled for each client through the ref arguments
                // before the row is built.
                this.VideoCapture1.Network_Streaming_Clients_GetInfo(i, ref ClientPort, ref ClientIP, ref ClientDNSName);
                // The first column holds the list index, followed by the IP address and the port.
                Li.Text = i.ToString();
                Li.SubItems.Add(ClientIP);
                Li.SubItems.Add(ClientPort.ToString());
                this.lvNetworkClients.Items.Add(Li);
            }
        }

        private void btSelectImage_Click(System.Object sender, System.EventArgs e)
        {
            // Only the file name text box changes. The logo is applied when
            // cbGraphicLogo_CheckedChanged runs, which reads this text.
            if (this.openFileDialog2.ShowDialog() == System.Windows.Forms.DialogResult.OK)
                this.edGraphicLogoFilename.Text = this.openFileDialog2.FileName;
        }

        /// <summary>
        /// Reads the tuner and empties the channel list before tuning starts.
        /// </summary>
        private void btStartTune_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.TVTuner_Read();
            this.cbTVChannel.Items.Clear();
            // The FM range is set only when a mode is selected and its text is exactly "FM Radio".
            // It spans 10,000,000 in steps of 100,000, which is 100 steps. In other modes, tuning
            // starts without touching these three properties.
            if (this.cbTVMode.SelectedIndex != -1 & "FM Radio" == this.cbTVMode.Text)
            {
                this.VideoCapture1.TVTuner_FM_Tuning_StartFrequency = 100000000;
                this.VideoCapture1.TVTuner_FM_Tuning_StopFrequency = 110000000;
                this.VideoCapture1.TVTuner_FM_Tuning_Step = 100000;
            }
            this.VideoCapture1.TVTuner_TuneChannels_Start();
        }

        private void btStopTune_Click(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.TVTuner_TuneChannels_Stop();
        }

        private void btUseThisChannel_Click(System.Object sender, System.EventArgs e)
        {
            // Uses the same 10000 threshold as cbTVChannel_SelectedIndexChanged. The text is
            // parsed again in each branch, and non-numeric text throws FormatException before
            // anything is set.
            if (Convert.ToInt32(this.edChannel.Text) <= 10000)
                this.VideoCapture1.TVTuner_Channel = Convert.ToInt32(this.edChannel.Text);
            else
            {
                this.VideoCapture1.TVTuner_Channel = -1;
                this.VideoCapture1.TVTuner_Frequency = Convert.ToInt32(this.edChannel.Text);
            }
            this.VideoCapture1.TVTuner_Apply();
            this.VideoCapture1.TVTuner_Read();
            this.edVideoFreq.Text = this.VideoCapture1.TVTuner_VideoFrequency.ToString();
            this.edAudioFreq.Text = this.VideoCapture1.TVTuner_AudioFrequency.ToString();
        }

        /// <summary>
        /// The country is always stored, and the box shows the format preferred for that country.
        /// Apply and Read run only while capturing.
        /// </summary>
        private void cbTVCountry_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            if (this.cbTVCountry.SelectedIndex != -1)
            {
                this.VideoCapture1.TVTuner_Country = this.cbTVCountry.Text;
                this.edTVDefaultFormat.Text = this.VideoCapture1.TVTuner_Countries_GetPreferredFormatForCountry(this.VideoCapture1.TVTuner_Country);

                if (this.VideoCapture1.Status == VideoCapture6AX.SymeTixStatus.VFStatus_Capturing)
                {
                    this.VideoCapture1.TVTuner_Apply();
                    this.VideoCapture1.TVTuner_Read();
                }
            }
        }

        private void cbDeinterlaceUseDefault_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.cbDeinterlaceModes.Enabled = !this.cbDeinterlaceUseDefault.Checked;
        }

        /// <summary>
        /// With show-always checked, start and stop are passed as 0. Otherwise they come from the
        /// time text boxes.
        /// </summary>
        private void cbGraphicLogo_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            if (this.cbGraphicLogoShowAlways.Checked)
                this.VideoCapture1.Video_Effects_Picture_Logo_Ex(this.edGraphicLogoFilename.Text, 18, 0, 0, this.cbGraphicLogo.Checked, Convert.ToInt32(this.edGraphicLogoLeft.Text), Convert.ToInt32(this.edGraphicLogoTop.Text), 0, this.tbGraphicLogoTransp.Value, Get24bColorAsUInt(this.pnGraphicLogoColorKey.ForeColor), this.cbGraphicLogoUseColorKey.Checked);
            else
            {
                // Each time is parsed as Int64 and then narrowed to int in a checked context. A
                // value such as 3000000000 therefore throws OverflowException instead of wrapping.
                checked
                {
                    this.VideoCapture1.Video_Effects_Picture_Logo_Ex(this.edGraphicLogoFilename.Text, 18, (int)Convert.ToInt64(this.edGraphicLogoStartTime.Text), (int)Convert.ToInt64(this.edGraphicLogoStopTime.Text), this.cbGraphicLogo.Checked, Convert.ToInt32(this.edGraphicLogoLeft.Text), Convert.ToInt32(this.edGraphicLogoTop.Text), 0, this.tbGraphicLogoTransp.Value, Get24bColorAsUInt(this.pnGraphicLogoColorKey.ForeColor), this.cbGraphicLogoUseColorKey.Checked);
                }
            }
        }

        /// <summary>
        /// Only when Tag compares equal to 1: the start and stop fields and their labels are
        /// enabled exactly when show-always is unchecked. The logo is then re-applied so the timing
        /// takes effect.
        /// </summary>
        private void cbGraphicLogoShowAlways_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            if (Operators.ConditionalCompareObjectEqual(this.Tag, 1, false))
            {
                this.edGraphicLogoStartTime.Enabled = !this.cbGraphicLogoShowAlways.Checked;
                this.edGraphicLogoStopTime.Enabled = !this.cbGraphicLogoShowAlways.Checked;
                this.lbGraphicLogoStartTime.Enabled = !this.cbGraphicLogoShowAlways.Checked;
                this.lbGraphicLogoStopTime.Enabled = !this.cbGraphicLogoShowAlways.Checked;
                this.cbGraphicLogo_CheckedChanged(sender, e);
            }
        }

        /// <summary>
        /// Screen_Update is called after the flag changes, so the new stretch mode is applied to
        /// the display.
        /// </summary>
        private void cbStretch_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.VideoCapture1.Screen_Stretch = this.cbStretch.Checked;
            this.VideoCapture1.Screen_Update();
        }

        /// <summary>
        /// After a mode change, the old channel list is cleared and the frequencies are refreshed
        /// from the tuner's read-back.
        /// </summary>
        private void cbTVMode_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            if (this.cbTVMode.SelectedIndex != -1)
            {
                this.VideoCapture1.TVTuner_Mode = this.cbTVMode.Text;
                this.VideoCapture1.TVTuner_Apply();
                this.VideoCapture1.TVTuner_Read();
                this.cbTVChannel.Items.Clear();
                this.edVideoFreq.Text = this.VideoCapture1.TVTuner_VideoFrequency.ToString();
                this.edAudioFreq.Text = this.VideoCapture1.TVTuner_AudioFrequency.ToString();
            }
        }

        /// <summary>
        /// Applies the input type, then re-reads the tuner and refreshes both frequency boxes.
        /// </summary>
        private void cbTVInput_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            if (this.cbTVInput.SelectedIndex != -1)
            {
                this.VideoCapture1.TVTuner_InputType = this.cbTVInput.Text;
                this.VideoCapture1.TVTuner_Apply();
                this.VideoCapture1.TVTuner_Read();
                this.edVideoFreq.Text = this.VideoCapture1.TVTuner_VideoFrequency.ToString();
                this.edAudioFreq.Text = this.VideoCapture1.TVTuner_AudioFrequency.ToString();
            }
        }

        /// <summary>
        /// Applies the TV format, then re-reads the tuner and refreshes both frequency boxes.
        /// </summary>
        private void cbTVSystem_SelectedIndexChanged(System.Object sender, System.EventArgs e)
        {
            if (this.cbTVSystem.SelectedIndex != -1)
            {
                this.VideoCapture1.TVTuner_TVFormat = this.cbTVSystem.Text;
                this.VideoCapture1.TVTuner_Apply();
                this.VideoCapture1.TVTuner_Read();
                this.edVideoFreq.Text = this.VideoCapture1.TVTuner_VideoFrequency.ToString();
                this.edAudioFreq.Text = this.VideoCapture1.TVTuner_AudioFrequency.ToString();
            }
        }

        /// <summary>
        /// The manual format list is usable only when the best format is not chosen automatically.
        /// </summary>
        private void cbUseBestAudioInputFormat_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.cbAudioInputFormat.Enabled = !this.cbUseBestAudioInputFormat.Checked;
        }

        private void cbUseBestVideoInputFormat_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.cbVideoInputFormat.Enabled = !this.cbUseBestVideoInputFormat.Checked;
        }

        /// <summary>
        /// Enables both filewriter controls purely from the checkbox.
        /// cbCustomFilewriter_SelectedIndexChanged can later set the settings button from dialog
        /// availability instead.
        /// </summary>
        private void cbUseSpecialFilewriter_CheckedChanged(System.Object sender, System.EventArgs e)
        {
            this.cbCustomFilewriter.Enabled = this.cbUseSpecialFilewriter.Checked;
            this.btCustomFilewriterSettings.Enabled = this.cbUseSpecialFilewriter.Checked;
        }
    }
}
