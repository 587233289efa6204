/*
 * Sets up WMV output and a chain of six audio effects on the capture component from the form's
 * controls, and answers the component's error, VU meter and tuner scan events. FillWMVSettings
 * copies either a profile choice or the custom stream fields into WMV properties in one pass.
 * AddAudioEffects rebuilds the effect list and then replays the slider handlers, so the new
 * effects start from the sliders' current positions. After that, each checkbox and slider handler
 * changes one effect through its fixed index. The tuner event fills cbTVChannel, which the channel
 * handler in the other partial file later reads back to tune.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace VideoCapture_VBNet_Demo
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        // InitializeComponent wires VideoCapture1's OnError, OnAudioVUMeterValues and OnTVTunerTuneChannels to the handlers below.

        private uint Get24bColorAsUInt(Color color)
        {
            // The control takes colors as R | G << 8 | B << 16. The alpha channel is dropped.
            return (uint)(color.R | (color.G << 8) | (color.B << 16));
        }

        /// <summary>
        /// The radios are tested in order: internal 9, then internal 8, then external. The first
        /// checked one wins, and the custom branch runs only when none of them is checked.
        /// </summary>
        private void FillWMVSettings()
        {
            // Custom settings are used when none of the three profile radios is checked.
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
                // The stream modes are set by the mode combos' own handlers.
                VideoCapture1.WMV_Mode = VideoCapture6AX.TxVFWMVMode.vfwmCustomSettings;
                VideoCapture1.WMV_Custom_Video_StreamPresent = cbWMVVideoEnabled.Checked;
                VideoCapture1.WMV_Custom_Video_Codec = cbWMVVideoCodec.Text;
                // Every numeric box in the custom branch is parsed here, whether or not its stream
                // is enabled. An empty or non-numeric box throws FormatException and stops the
                // remaining assignments, leaving earlier properties already set.
                VideoCapture1.WMV_Custom_Video_Bitrate = Convert.ToInt32(edWMVVideoBitrate.Text);
                VideoCapture1.WMV_Custom_Video_PeakBitRate = Convert.ToInt32(edWMVVideoPeakBitrate.Text);
                // Convert.ToByte only accepts 0 to 255. For example, a quality of "300" or "-1"
                // throws OverflowException, and so does a key frame interval outside that range.
                VideoCapture1.WMV_Custom_Video_Quality = Convert.ToByte(edWMVVideoQuality.Text);
                VideoCapture1.WMV_Custom_Video_KeyFrameInterval = Convert.ToByte(edWMVKeyFrameInterval.Text);
                VideoCapture1.WMV_Custom_Video_FrameRate = Convert.ToDouble(edWMVFrameRate.Text);
                VideoCapture1.WMV_Custom_Video_SizeSameAsInput = cbWMVSizeSameAsInput.Checked;
                // Width and height are parsed and sent even when cbWMVSizeSameAsInput is checked,
                // so both boxes must hold numbers in either case.
                VideoCapture1.WMV_Custom_Video_Width = Convert.ToInt32(edWMVWidth.Text);
                VideoCapture1.WMV_Custom_Video_Height = Convert.ToInt32(edWMVHeight.Text);

                // An index of -1, or any index above 2, matches no case, so the component keeps
                // whatever TV system it already had.
                switch (cbWMVTVFormat.SelectedIndex)
                {
                    case 0:
                        {
                            VideoCapture1.WMV_Custom_Video_TVSystem = VideoCapture6AX.TxVFTVSystem.vftvsNone;
                            break;
                        }

                    case 1:
                        {
                            VideoCapture1.WMV_Custom_Video_TVSystem = VideoCapture6AX.TxVFTVSystem.vftvsPAL;
                            break;
                        }

                    case 2:
                        {
                            VideoCapture1.WMV_Custom_Video_TVSystem = VideoCapture6AX.TxVFTVSystem.vftvsNTSC;
                            break;
                        }
                }

                VideoCapture1.WMV_Custom_Audio_StreamPresent = cbWMVAudioEnabled.Checked;
                VideoCapture1.WMV_Custom_Audio_Codec = cbWMVAudioCodec.Text;
                VideoCapture1.WMV_Custom_Audio_Format = cbWMVAudioFormat.Text;
                // Only the peak bitrate is sent for audio. The audio mode comes from
                // cbWMVAudioMode_SelectedIndexChanged, and the value is still sent when that
                // handler has disabled the box.
                VideoCapture1.WMV_Custom_Audio_PeakBitrate = Convert.ToInt32(edWMVAudioPeakBitrate.Text);
            }
        }

        /// <summary>
        /// Clearing first means the first Add gets id 0. Calling this method again therefore reuses
        /// the same ids that the handlers use.
        /// </summary>
        private void AddAudioEffects()
        {
            // An effect's id is its place in the list, so all six are added in this order, each
            // enabled as its box is checked: amplify 0, equalizer 1, dynamic amplify 2, 3D sound 3,
            // true bass 4, echo 5. The handlers below change them through the same ids.
            VideoCapture1.Audio_Effects_Clear();
            VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetAmplify, cbAudAmplifyEnabled.Checked);
            VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetEqualizer, cbAudEqualizerEnabled.Checked);
            VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetDynamicAmplify, cbAudDynamicAmplifyEnabled.Checked);
            VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetSound3D, cbAudSound3DEnabled.Checked);
            VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetTrueBass, cbAudTrueBassEnabled.Checked);
            VideoCapture1.Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType.vfaetEchoDelay, cbAudEchoEnabled.Checked);

            // The handlers ignore sender and e, so passing this and EventArgs.Empty is enough.
            // Attack, release and echo gain are not replayed on their own because the dynamic
            // amplify and delay handlers already send them. The delay handler parses
            // edAudNumEchos, so a non-numeric box throws here as well.
            tbAudAmplifyAmp_Scroll(this, EventArgs.Empty);
            tbAudEq0_Scroll(this, EventArgs.Empty);
            tbAudEq1_Scroll(this, EventArgs.Empty);
            tbAudEq2_Scroll(this, EventArgs.Empty);
            tbAudEq3_Scroll(this, EventArgs.Empty);
            tbAudEq4_Scroll(this, EventArgs.Empty);
            tbAudEq5_Scroll(this, EventArgs.Empty);
            tbAudEq6_Scroll(this, EventArgs.Empty);
            tbAudEq7_Scroll(this, EventArgs.Empty);
            tbAudEq8_Scroll(this, EventArgs.Empty);
            tbAudEq9_Scroll(this, EventArgs.Empty);
            tbAudDynAmp_Scroll(this, EventArgs.Empty);
            tbAud3DSound_Scroll(this, EventArgs.Empty);
            tbAudTrueBass_Scroll(this, EventArgs.Empty);
            tbAudDelay_Scroll(this, EventArgs.Empty);
        }

        /// <summary>
        /// Enabling or disabling only toggles effect 0. Its amplify level is not resent, so the
        /// last level sent stays in place.
        /// </summary>
        private void cbAudAmplifyEnabled_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Enable(0, cbAudAmplifyEnabled.Checked);
        }

        private void tbAudAmplifyAmp_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Amplify(0, tbAudAmplifyAmp.Value, false);
        }

        private void cbAudEqualizerEnabled_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Enable(1, cbAudEqualizerEnabled.Checked);
        }

        private void cbAudEqualizerPreset_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            // The band sliders are read back so they show the chosen preset.
            if (cbAudEqualizerPreset.SelectedIndex != -1)
            {
                // The preset is passed by its combo text, so the combo's items must match the
                // names the component accepts.
                VideoCapture1.Audio_Effects_Equalizer_Preset_Set(1, cbAudEqualizerPreset.Text);
                btAudEqRefresh_Click(sender, e);
            }
        }

        private void tbAudEq0_Scroll(object sender, System.EventArgs e)
        {
            // Each band slider sets its own band, 0 to 9, of equalizer 1.
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 0, tbAudEq0.Value);
        }

        private void tbAudEq1_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 1, tbAudEq1.Value);
        }

        private void tbAudEq2_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 2, tbAudEq2.Value);
        }

        private void tbAudEq3_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 3, tbAudEq3.Value);
        }

        private void tbAudEq4_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 4, tbAudEq4.Value);
        }

        private void tbAudEq5_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 5, tbAudEq5.Value);
        }

        private void tbAudEq6_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 6, tbAudEq6.Value);
        }

        private void tbAudEq7_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 7, tbAudEq7.Value);
        }

        private void tbAudEq8_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 8, tbAudEq8.Value);
        }

        private void tbAudEq9_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Equalizer_Band_Set(1, 9, tbAudEq9.Value);
        }

        private void cbAudDynamicAmplifyEnabled_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Enable(2, cbAudDynamicAmplifyEnabled.Checked);
        }

        private void tbAudDynAmp_Scroll(object sender, System.EventArgs e)
        {
            // The three dynamic amplify sliders always send all three values together.
            VideoCapture1.Audio_Effects_DynamicAmplify(2, tbAudAttack.Value, tbAudDynAmp.Value, tbAudRelease.Value);
        }

        private void tbAudAttack_Scroll(object sender, System.EventArgs e)
        {
            // Moving the attack slider or the release slider goes through the same call. For
            // example, moving attack to 5 resends 5 along with the current amplify and release
            // positions.
            tbAudDynAmp_Scroll(sender, e);
        }

        private void tbAudRelease_Scroll(object sender, System.EventArgs e)
        {
            tbAudDynAmp_Scroll(sender, e);
        }

        private void cbAudSound3DEnabled_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Enable(3, cbAudSound3DEnabled.Checked);
        }

        private void tbAud3DSound_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Sound3D(3, tbAud3DSound.Value);
        }

        private void cbAudTrueBassEnabled_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Enable(4, cbAudTrueBassEnabled.Checked);
        }

        private void tbAudTrueBass_Scroll(object sender, System.EventArgs e)
        {
            // The slider sets the bass volume. The form has no frequency input, so 200 Hz is used.
            VideoCapture1.Audio_Effects_TrueBass(4, 200, false, tbAudTrueBass.Value);
        }

        private void cbAudEchoEnabled_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_Effects_Enable(5, cbAudEchoEnabled.Checked);
        }

        private void tbAudDelay_Scroll(object sender, System.EventArgs e)
        {
            // Every echo control resends all echo settings. edAudNumEchos must hold a number, or
            // Convert.ToInt32 throws FormatException.
            VideoCapture1.Audio_Effects_EchoDelay(5, tbAudDelayGain.Value, tbAudDelay.Value, cbAudEchoHighPass.Checked, cbAudKillMain.Checked, Convert.ToInt32(edAudNumEchos.Text));
        }

        private void tbAudDelayGain_Scroll(object sender, System.EventArgs e)
        {
            // The gain slider and both echo checkboxes all funnel into tbAudDelay_Scroll. Changing
            // any one of them reparses edAudNumEchos and resends all five echo values.
            tbAudDelay_Scroll(sender, e);
        }

        private void cbAudEchoHighPass_CheckedChanged(object sender, System.EventArgs e)
        {
            tbAudDelay_Scroll(sender, e);
        }

        private void cbAudKillMain_CheckedChanged(object sender, System.EventArgs e)
        {
            tbAudDelay_Scroll(sender, e);
        }

        private void btZoomShiftUp_Click(object sender, System.EventArgs e)
        {
            // Each click adds 10 to the current vertical shift, with no upper bound in this code.
            // For example, three clicks from 0 leave the shift at 30.
            VideoCapture1.Screen_Zoom_ShiftY = VideoCapture1.Screen_Zoom_ShiftY + 10;
        }

        private void cbWMVAudioMode_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            // As with the video mode, an index outside 0-3 leaves the mode and field unchanged.
            switch (cbWMVAudioMode.SelectedIndex)
            {
                case 0:
                    {
                        VideoCapture1.WMV_Custom_Audio_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneVBRFile;
                        edWMVAudioPeakBitrate.Enabled = false;
                        break;
                    }

                case 1:
                    {
                        VideoCapture1.WMV_Custom_Audio_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneVBRFileAndScript;
                        edWMVAudioPeakBitrate.Enabled = false;
                        break;
                    }

                case 2:
                    {
                        // Only the constant bitrate mode enables the peak bitrate box. The other
                        // three modes disable it.
                        VideoCapture1.WMV_Custom_Audio_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneConstantBitrateFile;
                        edWMVAudioPeakBitrate.Enabled = true;
                        break;
                    }

                case 3:
                    {
                        VideoCapture1.WMV_Custom_Audio_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneQualityBasedVBRFile;
                        edWMVAudioPeakBitrate.Enabled = false;
                        break;
                    }
            }

            // The codec list is rebuilt from the component after the mode has been set. Clearing
            // the items also drops the current codec selection. If the count is 0, loopTo is -1
            // and the list stays empty.
            cbWMVAudioCodec.Items.Clear();
            int iCount = VideoCapture1.WMV_Custom_Audio_Codecs_GetCount();
            for (int i = 0, loopTo = iCount - 1; i <= loopTo; i++)
                cbWMVAudioCodec.Items.Add(VideoCapture1.WMV_Custom_Audio_Codecs_GetItem(i));
        }

        private void cbPIPDevice_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            // The form has no per-source PIP settings, so a selection has nothing to refresh.
        }

        private void VideoCapture1_OnError(object sender, AxVideoCapture6AX.ISymeTixVideoCapture6Events_OnErrorEvent e)
        {
            // Each error is appended as its own line. The whole text is reassigned every time, so
            // each append copies the entire log.
            mmLog.Text = mmLog.Text + e.errorText + Environment.NewLine;
        }

        private void VideoCapture1_OnAudioVUMeterValues(object sender, AxVideoCapture6AX.ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent e)
        {
            // The values string is shown exactly as the component sends it, without being parsed.
            edVUMeterValues.Text = e.values;
        }

        private void VideoCapture1_OnTVTunerTuneChannels(object sender, AxVideoCapture6AX.ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent e)
        {
            // ProgressBar.Value throws ArgumentOutOfRangeException if progress falls outside the
            // bar's Minimum and Maximum.
            pbChannels.Value = e.progress;
            // Only channels where a signal was found are offered in the channel list; an FM Radio
            // scan lists them by frequency.
            if (e.signalPresent)
            {
                // The test is an exact, case-sensitive match on the same "FM Radio" text that
                // btStartTune_Click uses to set the FM scan limits. FM frequencies such as
                // 100000000 are above 10000, so when picked they are tuned as frequencies by
                // cbTVChannel_SelectedIndexChanged. TV channel numbers are tuned as channels.
                if ("FM Radio" == cbTVMode.Text)
                    cbTVChannel.Items.Add(e.frequency.ToString());
                else
                    cbTVChannel.Items.Add(e.channel.ToString());
            }
        }
    }
}
