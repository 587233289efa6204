/*
 * Sets up the capture demo form when it loads and keeps dependent lists in step when the video or
 * audio capture device changes. For each category of device, codec, filter or profile, Form1_Load
 * asks VideoCapture1 for a count and adds the entries by index. Where entries exist, it usually
 * selects the first one and calls that combo's change handler directly, so the choice reaches
 * VideoCapture1 at once. The video and audio device handlers repeat this pattern one level down.
 * They assign the chosen device to VideoCapture1, then rebuild its format, frame-rate, line,
 * crossbar and picture-adjustment controls. The remaining handlers open codec property pages and
 * pick file paths through the form's dialogs.
 */
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace VideoCapture_VBNet_Demo
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        private void Form1_Load(object sender, EventArgs e)
        {
            this.Tag = 1;
            // These fixed-option combos get default picks before any device query runs. Each
            // assignment assumes the list already holds enough items, because a SelectedIndex
            // beyond Items.Count - 1 throws ArgumentOutOfRangeException.
            cbBPS.SelectedIndex = 0;
            cbChannels.SelectedIndex = 0;
            cbSampleRate.SelectedIndex = 0;
            cbBPS2.SelectedIndex = 0;
            cbChannels2.SelectedIndex = 0;
            cbSampleRate2.SelectedIndex = 0;
            cbMode.SelectedIndex = 0;
            cbOutputFormat.SelectedIndex = 0;
            cbDVChannels.SelectedIndex = 0;
            cbDVSampleRate.SelectedIndex = 0;
            cbLameSampleRate.SelectedIndex = 0;
            cbLameVBRMin.SelectedIndex = 0;
            cbLameVBRMax.SelectedIndex = 0;
            cbLameSampleRate.SelectedIndex = 0;
            cbLameCBRBitrate.SelectedIndex = 0;
            cbResizeMode.SelectedIndex = 0;
            cbImageType.SelectedIndex = 1;
            cbTextLogoAlign.SelectedIndex = 0;
            cbTextLogoAntialiasing.SelectedIndex = 0;
            cbTextLogoDrawMode.SelectedIndex = 0;
            cbTextLogoEffectrMode.SelectedIndex = 0;
            cbTextLogoGradMode.SelectedIndex = 0;
            cbTextLogoShapeType.SelectedIndex = 0;
            cbMotDetHLColor.SelectedIndex = 1;
            cbWebMAudioAverage.SelectedIndex = 6;
            cbWebMAudioMaximum.SelectedIndex = 8;
            cbWebMAudioMinimum.SelectedIndex = 5;
            cbWebMVideoEndUsageMode.SelectedIndex = 0;
            // The encoder thread count defaults to the number of logical processors the runtime
            // reports, e.g. "8" on an eight-thread machine.
            edWebMVideoThreadCount.Text = System.Environment.ProcessorCount.ToString();
            cbWebMVideoQuality.SelectedIndex = 0;
            cbFFAspectRatio.SelectedIndex = 0;
            cbFFAudioBitrate.SelectedIndex = 8;
            cbFFAudioChannels.SelectedIndex = 0;
            cbFFAudioSampleRate.SelectedIndex = 1;
            cbFFConstaint.SelectedIndex = 0;
            cbFFOutputFormat.SelectedIndex = 0;
            cbPIPMode.SelectedIndex = 0;
            // The screenshot folder, the output file and the control's debug directory all sit in
            // one subfolder of the user's Personal (Documents) folder, built by plain string
            // concatenation with a backslash separator.
            edScreenshotsFolder.Text = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\\VisioForge\\";
            edOutput.Text = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\\VisioForge\\output.avi";
            VideoCapture1.Debug_Dir = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\\VisioForge\\";
            // Every enumeration below follows the same shape: take the count, loop from 0 to count
            // - 1 inclusive, and add each item. With a count of 0 the bound is -1, the loop body
            // never runs and the combo stays empty. The video codec list feeds two combos, so both
            // show the same entries in the same order.
            int loopTo = VideoCapture1.Video_Codecs_GetCount() - 1;
            for (int i = 0; i <= loopTo; i++)
            {
                cbVideoCodecs.Items.Add(VideoCapture1.Video_Codecs_GetItem(i));
                cbCustomVideoCodecs.Items.Add(VideoCapture1.Video_Codecs_GetItem(i));
            }
            // The selection and handler calls are guarded, because SelectedIndex = 0 on an empty
            // list would throw. Calling the handler right after the assignment makes sure its side
            // effects happen during load, whether or not the event fires.
            if (cbVideoCodecs.Items.Count > 0)
            {
                cbVideoCodecs.SelectedIndex = 0;
                cbVideoCodecs_SelectedIndexChanged(sender, e);
                cbCustomVideoCodecs.SelectedIndex = 0;
                cbCustomVideoCodecs_SelectedIndexChanged(sender, e);
            }
            // TVTuner_Read is called before the tuner, format and country counts are queried,
            // following the read-then-enumerate order this file uses for other sources.
            VideoCapture1.TVTuner_Read();
            int loopTo1 = VideoCapture1.TVTuner_Devices_GetCount() - 1;
            for (int i = 0; i <= loopTo1; i++)
                cbTVTuner.Items.Add(VideoCapture1.TVTuner_Devices_GetItem(i));
            if (cbTVTuner.Items.Count > 0)
                cbTVTuner.SelectedIndex = 0;
            int loopTo2 = VideoCapture1.TVTuner_TVFormats_GetCount() - 1;
            for (int i = 0; i <= loopTo2; i++)
                cbTVSystem.Items.Add(VideoCapture1.TVTuner_TVFormats_GetItem(i));
            // Unlike the tuner combo, the TV system and country combos are selected without an
            // item-count check.
            cbTVSystem.SelectedIndex = 0;
            int loopTo3 = VideoCapture1.TVTuner_Countries_GetCount() - 1;
            for (int i = 0; i <= loopTo3; i++)
                cbTVCountry.Items.Add(VideoCapture1.TVTuner_Countries_GetItem(i));
            cbTVCountry.SelectedIndex = 0;
            // The tuner handler runs even when no tuner was found, and then cbTVTuner has no
            // selection.
            cbTVTuner_SelectedIndexChanged(sender, e);
            // Each capture device is added both as the main video input and as the
            // picture-in-picture source, so index i refers to the same device in both combos.
            int loopTo4 = VideoCapture1.Video_CaptureDevices_GetCount() - 1;
            for (int i = 0; i <= loopTo4; i++)
            {
                cbVideoInputDevice.Items.Add(VideoCapture1.Video_CaptureDevices_GetItem(i));
                cbPIPDevice.Items.Add(VideoCapture1.Video_CaptureDevices_GetItem(i));
            }
            if (cbVideoInputDevice.Items.Count > 0)
            {
                cbVideoInputDevice.SelectedIndex = 0;
                // Selecting the first video device here cascades through
                // cbVideoInputDevice_SelectedIndexChanged below, which fills the format,
                // frame-rate, crossbar and adjustment controls for that device.
                cbVideoInputDevice_SelectedIndexChanged(sender, e);
                cbPIPDevice.SelectedIndex = 0;
                cbPIPDevice_SelectedIndexChanged(sender, e);
            }
            // The audio codec list feeds three combos, and each one gets index 0 plus its handler
            // when the list is non-empty.
            int loopTo5 = VideoCapture1.Audio_Codecs_GetCount() - 1;
            for (int i = 0; i <= loopTo5; i++)
            {
                cbAudioCodecs.Items.Add(VideoCapture1.Audio_Codecs_GetItem(i));
                cbAudioCodecs2.Items.Add(VideoCapture1.Audio_Codecs_GetItem(i));
                cbCustomAudioCodecs.Items.Add(VideoCapture1.Audio_Codecs_GetItem(i));
            }
            if (cbAudioCodecs.Items.Count > 0)
            {
                cbAudioCodecs.SelectedIndex = 0;
                cbAudioCodecs_SelectedIndexChanged(sender, e);
                cbAudioCodecs2.SelectedIndex = 0;
                cbAudioCodecs2_SelectedIndexChanged(sender, e);
                cbCustomAudioCodecs.SelectedIndex = 0;
                cbCustomAudioCodecs_SelectedIndexChanged(sender, e);
            }
            int loopTo6 = VideoCapture1.Audio_CaptureDevices_GetCount() - 1;
            for (int i = 0; i <= loopTo6; i++)
                cbAudioInputDevice.Items.Add(VideoCapture1.Audio_CaptureDevices_GetItem(i));
            if (cbAudioInputDevice.Items.Count > 0)
            {
                cbAudioInputDevice.SelectedIndex = 0;
                cbAudioInputDevice_SelectedIndexChanged(sender, e);
            }
            int loopTo7 = VideoCapture1.Audio_OutputDevices_GetCount() - 1;
            for (int i = 0; i <= loopTo7; i++)
                cbAudioOutputDevice.Items.Add(VideoCapture1.Audio_OutputDevices_GetItem(i));
            if (cbAudioOutputDevice.Items.Count > 0)
            {
                cbAudioOutputDevice.SelectedIndex = 0;
                cbAudioOutputDevice_SelectedIndexChanged(sender, e);
            }
            // The input lines are filled here for whichever audio device is current at this point.
            // cbAudioInputDevice_SelectedIndexChanged clears and refills the same combo when it
            // finds formats.
            VideoCapture1.Audio_CaptureDevice_Lines_Fill();
            int loopTo8 = VideoCapture1.Audio_CaptureDevice_Lines_GetCount() - 1;
            for (int i = 0; i <= loopTo8; i++)
                cbAudioInputLine.Items.Add(VideoCapture1.Audio_CaptureDevice_Lines_GetItem(i));
            if (cbAudioInputLine.Items.Count > 0)
            {
                cbAudioInputLine.SelectedIndex = 0;
                cbAudioInputLine_SelectedIndexChanged(sender, e);
            }
            // Both format handlers run again after all device selections, so VideoCapture1
            // receives whatever format text the combos now show, including an empty list.
            cbAudioInputFormat_SelectedIndexChanged(sender, e);
            cbVideoInputFormat_SelectedIndexChanged(sender, e);
            // One DirectShow filter enumeration populates four combos: custom audio filter, custom
            // video filter, muxer and file writer. The first combo's count guards the selection of
            // all four.
            int loopTo9 = VideoCapture1.DirectShow_Filters_GetCount() - 1;
            for (int i = 0; i <= loopTo9; i++)
            {
                cbCustomDSFilterA.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
                cbCustomDSFilterV.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
                cbCustomMuxer.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
                cbCustomFilewriter.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
            }
            if (cbCustomDSFilterA.Items.Count > 0)
            {
                cbCustomDSFilterA.SelectedIndex = 0;
                cbCustomDSFilterA_SelectedIndexChanged(sender, e);
                cbCustomDSFilterV.SelectedIndex = 0;
                cbCustomDSFilterV_SelectedIndexChanged(sender, e);
                cbCustomMuxer.SelectedIndex = 0;
                cbCustomMuxer_SelectedIndexChanged(sender, e);
                cbCustomFilewriter.SelectedIndex = 0;
                cbCustomFilewriter_SelectedIndexChanged(sender, e);
            }
            // Each renderer option button is enabled only if the control reports support for it.
            rbEVR.Enabled = VideoCapture1.Filter_Supported_EVR();
            rbVMR9.Enabled = VideoCapture1.Filter_Supported_VMR9();
            // The non-short-circuit & on two bools is true only when both renderers are supported.
            // For example, with EVR supported and VMR9 not: true & false gives false, negated
            // gives true, so rbVR is checked. With both supported, the existing choice is kept.
            if (!(rbVMR9.Enabled & rbEVR.Enabled))
                rbVR.Checked = true;
            // The renderer handler is called unconditionally, so it also applies the choice when
            // rbVR was already checked and no change event was raised.
            rbVR_CheckedChanged(sender, e);
            // This combo is not filled in this file, so it is only given a selection if it already
            // holds items.
            if (cbDeinterlaceModes.Items.Count > 0)
                cbDeinterlaceModes.SelectedIndex = 0;
            // Special_Filters_Fill comes before the per-type Special_Filters_GetCount and
            // Special_Filters_GetItem calls below, which take the filter type as an extra
            // argument.
            VideoCapture1.Special_Filters_Fill();
            int loopTo10 = VideoCapture1.Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType.fstVideoEncoders) - 1;
            for (int i = 0; i <= loopTo10; i++)
                cbMPEGEncoder.Items.Add(VideoCapture1.Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType.fstVideoEncoders, i));
            if (cbMPEGEncoder.Items.Count > 0)
                cbMPEGEncoder.SelectedIndex = 0;
            // The DirectShow filters are enumerated a second time for cbFilters. Unlike the other
            // lists, no entry is selected here.
            int loopTo11 = VideoCapture1.DirectShow_Filters_GetCount() - 1;
            for (int i = 0; i <= loopTo11; i++)
                cbFilters.Items.Add(VideoCapture1.DirectShow_Filters_GetItem(i));
            // "(default)" is inserted first, so index 0 means no specific decoder and the
            // enumerated decoders start at index 1. Because of this entry, the unconditional
            // SelectedIndex = 0 below cannot fail on an empty list.
            cbMPEGVideoDecoder.Items.Add("(default)");
            cbMPEGAudioDecoder.Items.Add("(default)");
            int loopTo12 = VideoCapture1.Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGVideoDecoders) - 1;
            for (int i = 0; i <= loopTo12; i++)
                cbMPEGVideoDecoder.Items.Add(VideoCapture1.Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGVideoDecoders, i));
            int loopTo13 = VideoCapture1.Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGAudioDecoders) - 1;
            for (int i = 0; i <= loopTo13; i++)
                cbMPEGAudioDecoder.Items.Add(VideoCapture1.Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType.fstMPEGAudioDecoders, i));
            cbMPEGVideoDecoder.SelectedIndex = 0;
            cbMPEGAudioDecoder.SelectedIndex = 0;
            cbMPEGVideoDecoder_SelectedIndexChanged(sender, e);
            cbMPEGAudioDecoder_SelectedIndexChanged(sender, e);
            // If a codec with exactly this name is present, it replaces the index-0 pick made
            // earlier. If not, IndexOf returns -1 and the first codec stays selected. This line
            // comes after the earlier handler call, so that call applied index 0.
            if (!(cbVideoCodecs.Items.IndexOf("MJPEG Compressor") == -1))
                cbVideoCodecs.SelectedIndex = cbVideoCodecs.Items.IndexOf("MJPEG Compressor");
            // The audio codec gets the same treatment: the entry named "PCM" is preferred when
            // present.
            if (!(cbAudioCodecs.Items.IndexOf("PCM") == -1))
                cbAudioCodecs.SelectedIndex = cbAudioCodecs.Items.IndexOf("PCM");
            // The WMV mode handlers run before the WMV codec combos are selected.
            cbWMVAudioMode_SelectedIndexChanged(sender, e);
            cbWMVVideoMode_SelectedIndexChanged(sender, e);
            cbWMVAudioCodec.SelectedIndex = 0;
            cbWMVVideoCodec.SelectedIndex = 0;
            // Only the audio codec handler is called here. The audio format list is then guarded
            // by its count, because this method does not add to it.
            cbWMVAudioCodec_SelectedIndexChanged(sender, e);
            if (cbWMVAudioFormat.Items.Count > 0)
                cbWMVAudioFormat.SelectedIndex = 0;
            // Internal profiles are enumerated with WMV_Internal_Profiles_GetItem, while V8
            // profiles below use WMV_V8_Profiles_GetName. Both combos are then set to index 0
            // without a count check.
            int loopTo14 = VideoCapture1.WMV_Internal_Profiles_GetCount() - 1;
            for (int i = 0; i <= loopTo14; i++)
                cbWMVInternalProfile9.Items.Add(VideoCapture1.WMV_Internal_Profiles_GetItem(i));
            cbWMVInternalProfile9.SelectedIndex = 0;
            int loopTo15 = VideoCapture1.WMV_V8_Profiles_GetCount() - 1;
            for (int i = 0; i <= loopTo15; i++)
                cbWMVInternalProfile8.Items.Add(VideoCapture1.WMV_V8_Profiles_GetName(i));
            cbWMVInternalProfile8.SelectedIndex = 0;
            // The equalizer presets are listed, but none is selected during load.
            int loopTo16 = VideoCapture1.Audio_Effects_Equalizer_Presets_GetCount() - 1;
            for (int i = 0; i <= loopTo16; i++)
                cbAudEqualizerPreset.Items.Add(VideoCapture1.Audio_Effects_Equalizer_Presets_GetItem(i));
        }

        /// <summary>
        /// Rebuilds every control that depends on the chosen video capture device. It is called
        /// from Form1_Load and runs again whenever the selection changes.
        /// </summary>
        private void cbVideoInputDevice_SelectedIndexChanged(object sender, EventArgs e)
        {
            // These locals receive the out values of each
            // Video_CaptureDevice_VideoAdjust_GetRanges call below, and the same five variables
            // are reused for all four properties.
            int nmin = 0, nmax = 0, nstep = 0, ncurrent = 0, tunerIndex = 0;
            bool auto = false;
            // With no selection (index -1), nothing is changed, and the controls keep the previous
            // device's state.
            if (cbVideoInputDevice.SelectedIndex != -1)
            {
                // The device name is assigned before any of the fill or enumerate calls that
                // follow.
                VideoCapture1.Video_CaptureDevice = cbVideoInputDevice.Text;
                // Clearing first keeps entries from the previously selected device out of the new
                // list.
                cbVideoInputFormat.Items.Clear();
                VideoCapture1.Video_CaptureDevice_Formats_Fill();
                int loopTo = VideoCapture1.Video_CaptureDevice_Formats_GetCount() - 1;
                for (int i = 0; i <= loopTo; i++)
                    cbVideoInputFormat.Items.Add(VideoCapture1.Video_CaptureDevice_Formats_GetItem(i));
                if (cbVideoInputFormat.Items.Count > 0)
                    cbVideoInputFormat.SelectedIndex = 0;
                // The format handler runs even when the device reported no formats, and then it
                // passes the combo's current Text to VideoCapture1.
                cbVideoInputFormat_SelectedIndexChanged(sender, e);
                cbFramerate.Items.Clear();
                VideoCapture1.Video_CaptureDevice_FrameRates_Fill();
                int loopTo1 = VideoCapture1.Video_CaptureDevice_FrameRates_GetCount() - 1;
                for (int i = 0; i <= loopTo1; i++)
                    cbFramerate.Items.Add(VideoCapture1.Video_CaptureDevice_FrameRates_GetItem(i));
                if (cbFramerate.Items.Count > 0)
                    cbFramerate.SelectedIndex = 0;
                // A binary comparison with "" that is non-zero means the device reports a
                // non-empty tuner name.
                if (Operators.CompareString(VideoCapture1.Video_CaptureDevice_TV_Tuner_Name(), "", false) != 0)
                {
                    // If that name is not among the enumerated tuners, IndexOf gives -1 and the
                    // tuner selection is left alone.
                    tunerIndex = cbTVTuner.Items.IndexOf(VideoCapture1.Video_CaptureDevice_TV_Tuner_Name());
                    if (tunerIndex >= 0)
                        cbTVTuner.SelectedIndex = tunerIndex;
                }
                // The crossbar initialisation result drives both the enable state and the check
                // mark, so the box is checked exactly when it is enabled.
                cbCrossBarAvailable.Enabled = VideoCapture1.Video_CaptureDevice_CrossBar_Init();
                cbCrossBarAvailable.Checked = cbCrossBarAvailable.Enabled;
                if (cbCrossBarAvailable.Enabled)
                {
                    cbCrossbarInput.Enabled = true;
                    cbCrossbarOutput.Enabled = true;
                    rbCrossbarSimple.Enabled = true;
                    rbCrossbarAdvanced.Enabled = true;
                    cbCrossbarVideoInput.Enabled = true;
                    btConnect.Enabled = true;
                    cbConnectRelated.Enabled = true;
                    lbRotes.Enabled = true;
                    // Existing crossbar connections are cleared before the inputs and outputs are
                    // listed and before the route list is rebuilt.
                    VideoCapture1.Video_CaptureDevice_CrossBar_ClearConnections();
                    cbCrossbarVideoInput.Items.Clear();
                    // Only inputs that can feed the output named "Video Decoder" are offered in
                    // the simple input combo.
                    int loopTo2 = VideoCapture1.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount("Video Decoder") - 1;
                    for (int i = 0; i <= loopTo2; i++)
                        cbCrossbarVideoInput.Items.Add(VideoCapture1.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem("Video Decoder", i));
                    if (cbCrossbarVideoInput.Items.Count > 0)
                        cbCrossbarVideoInput.SelectedIndex = 0;
                    cbCrossbarOutput.Items.Clear();
                    int loopTo3 = VideoCapture1.Video_CaptureDevice_CrossBar_Outputs_GetCount() - 1;
                    for (int i = 0; i <= loopTo3; i++)
                        cbCrossbarOutput.Items.Add(VideoCapture1.Video_CaptureDevice_CrossBar_Outputs_GetItem(i));
                    if (cbCrossbarOutput.Items.Count > 0)
                        cbCrossbarOutput.SelectedIndex = 0;
                    // The output handler runs even if the crossbar reported no outputs.
                    cbCrossbarOutput_SelectedIndexChanged(sender, e);
                    lbRotes.Items.Clear();
                    // The route list walks every output now in cbCrossbarOutput and adds a line
                    // only when an input is connected to it. For example, if output B reports
                    // input A and the other outputs return "", the list holds the single line
                    // "Input: A, Output: B".
                    int loopTo4 = cbCrossbarOutput.Items.Count - 1;
                    for (int i = 0; i <= loopTo4; i++)
                    {
                        string connectedInput = VideoCapture1.Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(Convert.ToString(cbCrossbarOutput.Items[i]));
                        if (Operators.CompareString(connectedInput, "", false) != 0)
                            lbRotes.Items.Add(Operators.AddObject("Input: " + connectedInput + ", Output: ", cbCrossbarOutput.Items[i]));
                    }
                }
                else
                {
                    // With no crossbar, the controls are only disabled. Their items from a
                    // previous device are not cleared.
                    cbCrossbarInput.Enabled = false;
                    cbCrossbarOutput.Enabled = false;
                    rbCrossbarSimple.Enabled = false;
                    rbCrossbarAdvanced.Enabled = false;
                    cbCrossbarVideoInput.Enabled = false;
                    btConnect.Enabled = false;
                    cbConnectRelated.Enabled = false;
                    lbRotes.Enabled = false;
                }
                // Each adjustment is applied only when GetRanges returns true. Otherwise that
                // track bar and its labels keep the previous device's values.
                if (VideoCapture1.Video_CaptureDevice_VideoAdjust_GetRanges(VideoCapture6AX.SymeTixVideoCapAdjust.avcBrightness, out nmin, out nmax, out nstep, out ncurrent, out auto))
                {
                    // Minimum and Maximum are set before Value, so the current value is checked
                    // against the new range. TrackBar.Value outside Minimum through Maximum throws
                    // ArgumentOutOfRangeException.
                    tbAdjBrightness.Minimum = nmin;
                    tbAdjBrightness.Maximum = nmax;
                    tbAdjBrightness.SmallChange = nstep;
                    tbAdjBrightness.Value = ncurrent;
                    cbAdjBrightnessAuto.Checked = auto;
                    lbAdjBrightnessMin.Text = "Min: " + Convert.ToString(nmin);
                    lbAdjBrightnessMax.Text = "Max: " + Convert.ToString(nmax);
                    lbAdjBrightnessCurrent.Text = "Current: " + Convert.ToString(ncurrent);
                }
                if (VideoCapture1.Video_CaptureDevice_VideoAdjust_GetRanges(VideoCapture6AX.SymeTixVideoCapAdjust.avcHue, out nmin, out nmax, out nstep, out ncurrent, out auto))
                {
                    tbAdjHue.Minimum = nmin;
                    tbAdjHue.Maximum = nmax;
                    tbAdjHue.SmallChange = nstep;
                    tbAdjHue.Value = ncurrent;
                    cbAdjHueAuto.Checked = auto;
                    lbAdjHueMin.Text = "Min: " + Convert.ToString(nmin);
                    lbAdjHueMax.Text = "Max: " + Convert.ToString(nmax);
                    lbAdjHueCurrent.Text = "Current: " + Convert.ToString(ncurrent);
                }
                if (VideoCapture1.Video_CaptureDevice_VideoAdjust_GetRanges(VideoCapture6AX.SymeTixVideoCapAdjust.avcSaturation, out nmin, out nmax, out nstep, out ncurrent, out auto))
                {
                    tbAdjSaturation.Minimum = nmin;
                    tbAdjSaturation.Maximum = nmax;
                    tbAdjSaturation.SmallChange = nstep;
                    tbAdjSaturation.Value = ncurrent;
                    cbAdjSaturationAuto.Checked = auto;
                    lbAdjSaturationMin.Text = "Min: " + Convert.ToString(nmin);
                    lbAdjSaturationMax.Text = "Max: " + Convert.ToString(nmax);
                    lbAdjSaturationCurrent.Text = "Current: " + Convert.ToString(ncurrent);
                }
                if (VideoCapture1.Video_CaptureDevice_VideoAdjust_GetRanges(VideoCapture6AX.SymeTixVideoCapAdjust.avcContrast, out nmin, out nmax, out nstep, out ncurrent, out auto))
                {
                    tbAdjContrast.Minimum = nmin;
                    tbAdjContrast.Maximum = nmax;
                    tbAdjContrast.SmallChange = nstep;
                    tbAdjContrast.Value = ncurrent;
                    cbAdjContrastAuto.Checked = auto;
                    lbAdjContrastMin.Text = "Min: " + Convert.ToString(nmin);
                    lbAdjContrastMax.Text = "Max: " + Convert.ToString(nmax);
                    lbAdjContrastCurrent.Text = "Current: " + Convert.ToString(ncurrent);
                }
                // These two enable states are refreshed for every selected device, independently
                // of the crossbar branch.
                cbUseAudioInputFromVideoCaptureDevice.Enabled = VideoCapture1.Video_CaptureDevice_HasInternalAudioOutput();
                btVideoCaptureDeviceSettings.Enabled = VideoCapture1.Video_CaptureDevice_SettingsDialog_Exists();
            }
        }
        /// <summary>
        /// Passes the combo's display text straight to VideoCapture1 as the capture format, with no
        /// selection check, so an empty Text is passed as it is.
        /// </summary>
        private void cbVideoInputFormat_SelectedIndexChanged(object sender, EventArgs e)
        {
            VideoCapture1.Video_CaptureFormat = cbVideoInputFormat.Text;
        }
        /// <summary>
        /// Refreshes the audio format list, input lines and settings button for the chosen audio
        /// capture device.
        /// </summary>
        private void cbAudioInputDevice_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (cbAudioInputDevice.SelectedIndex != -1)
            {
                VideoCapture1.Audio_CaptureDevice = cbAudioInputDevice.Text;
                cbAudioInputFormat.Items.Clear();
                VideoCapture1.Audio_CaptureDevice_Formats_Fill();
                int loopTo = VideoCapture1.Audio_CaptureDevice_Formats_GetCount() - 1;
                for (int i = 0; i <= loopTo; i++)
                    cbAudioInputFormat.Items.Add(VideoCapture1.Audio_CaptureDevice_Formats_GetItem(i));
                // The input lines and the settings button are refreshed only when the device
                // reports at least one format. A device with no formats leaves the previous
                // device's lines and button state in place.
                if (cbAudioInputFormat.Items.Count > 0)
                {
                    cbAudioInputFormat.SelectedIndex = 0;
                    cbAudioInputFormat_SelectedIndexChanged(sender, e);
                    cbAudioInputLine.Items.Clear();
                    VideoCapture1.Audio_CaptureDevice_Lines_Fill();
                    int loopTo1 = VideoCapture1.Audio_CaptureDevice_Lines_GetCount() - 1;
                    // This loop counts with k, but it follows the same count-minus-one bound as
                    // the other loops.
                    for (int k = 0; k <= loopTo1; k++)
                        cbAudioInputLine.Items.Add(VideoCapture1.Audio_CaptureDevice_Lines_GetItem(k));
                    if (cbAudioInputLine.Items.Count > 0)
                        cbAudioInputLine.SelectedIndex = 0;
                    // The line handler is called even when no line was enumerated.
                    cbAudioInputLine_SelectedIndexChanged(sender, e);
                    btAudioInputDeviceSettings.Enabled = VideoCapture1.Audio_CaptureDevice_SettingsDialog_Exists();
                }
            }
        }
        /// <summary>
        /// Opens a property page for the audio codec named in cbAudioCodecs. The dialog page is
        /// preferred, the output page is the fallback, and if the codec has neither, nothing
        /// happens.
        /// </summary>
        private void btAudioSettings_Click(object sender, EventArgs e)
        {
            string selfilter;
            selfilter = cbAudioCodecs.Text;
            if (VideoCapture1.Audio_Codec_Has_Dialog(selfilter, VideoCapture6AX.SymeTixPropertyPage.PropPageDialog))
                VideoCapture1.Audio_Codec_Show_Dialog(selfilter, VideoCapture6AX.SymeTixPropertyPage.PropPageDialog);
            else if (VideoCapture1.Audio_Codec_Has_Dialog(selfilter, VideoCapture6AX.SymeTixPropertyPage.PropPageOutput))
                VideoCapture1.Audio_Codec_Show_Dialog(selfilter, VideoCapture6AX.SymeTixPropertyPage.PropPageOutput);
        }

        /// <summary>
        /// Only a confirmed dialog replaces the output path, so Cancel leaves the default path set
        /// during load.
        /// </summary>
        private void btSelectOutput_Click(object sender, EventArgs e)
        {
            if (saveFileDialog1.ShowDialog() == DialogResult.OK)
                edOutput.Text = saveFileDialog1.FileName;
        }

        /// <summary>
        /// The chosen profile path is copied into the text box only when the open dialog returns
        /// OK. Cancel keeps the previous text.
        /// </summary>
        private void btSelectWM_Click(object sender, EventArgs e)
        {
            if (openFileDialog1.ShowDialog() == DialogResult.OK)
                edWMVProfile.Text = openFileDialog1.FileName;
        }
    }
}
