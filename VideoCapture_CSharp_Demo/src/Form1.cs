/*
 * Handles the Start button by copying the form's controls onto the VideoCapture1 component and
 * then calling Start. The work runs in a fixed order: reset zoom and effects, choose the mode, set
 * up the source that mode needs, set the output file and format, then crossbar routing, effects,
 * chroma key, streaming, renderer, resize and crop, decoders, motion detection and audio.
 * VideoCapture1 keeps its property values between clicks, so any branch or unselected combo that
 * skips an assignment leaves the value from an earlier start in place. Text boxes are parsed with
 * Convert, so a non-numeric entry in any field that gets read throws before Start is reached.
 */
using System;
using System.Resources;
using System.Windows.Forms;

namespace VideoCapture_CSharp_Demo
{
   public partial class Form1 : System.Windows.Forms.Form {
      private void btStart_Click(object sender, System.EventArgs e)
      {
         // The log is emptied on every click, so entries from the previous run are discarded
         // before any new ones can appear.
         mmLog.Clear();

         // The zoom ratio and both shifts go back to 0 on every start, so a zoom applied during an
         // earlier session does not carry into this one.
         VideoCapture1.Screen_Zoom_Ratio = 0;
         VideoCapture1.Screen_Zoom_ShiftX = 0;
         VideoCapture1.Screen_Zoom_ShiftY = 0;

         VideoCapture1.Debug_Mode = cbDebugMode.Checked;
         // This runs before any effect is registered further down, and the effect calls below
         // depend on coming after it.
         VideoCapture1.Video_Effects_Clear();

         // The combo indices map in fixed order to SymeTixMode values, so reordering the combo items
         // changes the mode chosen. With no selection (-1), Mode keeps its previous value.
         switch (cbMode.SelectedIndex)
         {
            case 0: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmPreview; break;
            case 1: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmPreviewAndCapture; break;
            case 2: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmLivePreview; break;
            case 3: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmCaptureOnly; break;
            case 4: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmScreenPreview; break;
            case 5: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmScreenPreviewAndCapture; break;
            case 6: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmIPPreview; break;
            case 7: VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmIPPreviewAndCapture; break;
         }
         // The mode is read back from the component, not from the combo, so with no selection the
         // branch follows whichever mode was set before.
         if ((VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmScreenPreviewAndCapture) ||
             (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmScreenPreview))
         {
            VideoCapture1.Screen_Capture_FrameRate = (float)Convert.ToDouble(edScreenFrameRate.Text);
            VideoCapture1.Screen_Capture_FullScreen = rbScreenFullScreen.Checked;
            VideoCapture1.Screen_Capture_Top = Convert.ToInt32(edScreenTop.Text);
            VideoCapture1.Screen_Capture_Bottom = Convert.ToInt32(edScreenBottom.Text);
            VideoCapture1.Screen_Capture_Left = Convert.ToInt32(edScreenLeft.Text);
            VideoCapture1.Screen_Capture_Right = Convert.ToInt32(edScreenRight.Text);
            VideoCapture1.Screen_Capture_Grab_Mouse_Cursor = cbScreenCapture_GrabMouseCursor.Checked;
            // The display index is taken from the combo's Text, not from SelectedIndex, so each
            // item's text must be a whole number.
            VideoCapture1.Screen_Capture_Display_Index = Convert.ToInt32(cbScreenCaptureDisplayIndex.Text);
         }
         else if ((VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmIPPreview) ||
                  (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmIPPreviewAndCapture))
         {
            VideoCapture1.IP_Camera_URL = edIPUrl.Text;
            // An IP camera type is assigned only for indices 0 to 5, so a -1 selection keeps the
            // previous type.
            switch (cbIPCameraType.SelectedIndex)
            {
               case 0: VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipcCustom; break;
               case 1: VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipcMJPEG; break;
               case 2: VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipcStream; break;
               case 3: VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipcMotion; break;
               case 4: VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipcNetCam; break;
               case 5: VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipcTinyCam; break;
            }

            VideoCapture1.IP_Camera_Audio_Capture = cbIPAudioCapture.Checked;
            VideoCapture1.IP_Camera_Login = edIPLogin.Text;
            VideoCapture1.IP_Camera_Password = edIPPassword.Text;
            // Width and height must both be numeric even if the camera does not use them, or
            // Convert throws here.
            VideoCapture1.IP_Camera_Width = Convert.ToInt32(edIPWidth.Text);
            VideoCapture1.IP_Camera_Height = Convert.ToInt32(edIPHeight.Text);
            VideoCapture1.IP_Camera_FFMPEG_Capture = cbIPFFMPEGDecoding.Checked;
         }
         else
         {
            // Every mode other than the screen and IP ones lands here, including vfmLivePreview
            // and vfmCaptureOnly. Devices are passed by the names shown in the combos.
            VideoCapture1.Video_CaptureDevice = cbVideoInputDevice.Text;
            VideoCapture1.Audio_CaptureDevice = cbAudioInputDevice.Text;
            VideoCapture1.Audio_OutputDevice = cbAudioOutputDevice.Text;
            VideoCapture1.Audio_CaptureFormat = cbAudioInputFormat.Text;
            VideoCapture1.Audio_CaptureLine = cbAudioInputLine.Text;
            VideoCapture1.Video_CaptureDevice_IsAudioSource = cbUseAudioInputFromVideoCaptureDevice.Checked;
         }

         // Only the four modes that capture to a file receive an output name, and preview-only
         // modes leave Output_Filename unchanged.
         if ((VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmScreenPreviewAndCapture) ||
             (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmPreviewAndCapture) ||
             (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmCaptureOnly) ||
             (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmIPPreviewAndCapture))
         {
            VideoCapture1.Output_Filename = edOutput.Text;
         }

         VideoCapture1.Audio_RecordAudio = cbRecordAudio.Checked;
         VideoCapture1.Audio_PlayAudio = cbPlayAudio.Checked;

         // The frame rate is applied only when an item is selected. Otherwise the component keeps
         // its current rate.
         if (cbFramerate.SelectedIndex != -1)
         {
            VideoCapture1.Video_FrameRate = Convert.ToDouble(cbFramerate.Text);
         }

         // The screen list is cleared before it is refilled, so the three panels are added afresh
         // on each start instead of being appended to the earlier list.
         VideoCapture1.MultiScreen_Clear();
         VideoCapture1.MultiScreen_Enabled = cbUseAdditionalScreens.Checked;
         if (VideoCapture1.MultiScreen_Enabled)
         {
            // Each panel's window handle is passed as a uint. unchecked keeps a negative int from
            // failing the cast even in a checked build: -1 becomes 4294967295.
            VideoCapture1.MultiScreen_AddScreen(unchecked((uint)(pnScreen1.Handle.ToInt32())), pnScreen1.Width, pnScreen1.Height);
            VideoCapture1.MultiScreen_AddScreen(unchecked((uint)(pnScreen2.Handle.ToInt32())), pnScreen2.Width, pnScreen2.Height);
            VideoCapture1.MultiScreen_AddScreen(unchecked((uint)(pnScreen3.Handle.ToInt32())), pnScreen3.Width, pnScreen3.Height);
         }

         // Index order is tied to SymeTixOutputFormat. Cases 2 and 6 also call FillWMVSettings, so
         // those settings are in place before the per-format branch below.
         switch (cbOutputFormat.SelectedIndex)
         {
            case 0 : VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmAVI; break;
            case 1 : VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmMOV; break;
            case 2 : VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmWRITER; FillWMVSettings(); break;
            case 3 : VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmDV; break;
            case 4 : VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmMP4; break;
            case 5 : VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmMPEG1; break;
            case 6:  VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmWMV; FillWMVSettings(); break;
            case 7:  VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmCustom; break;
            case 8:  VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmPLAY; break;
            case 9:  VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmMPEG2; break;
            case 10: VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmWebM; break;
            case 11: VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.ofmFFMPEG; break;
         }
         // As with Mode, the format is read back from the component, so a -1 selection applies the
         // settings of the previously chosen format. AVI and MOV share the first codec tab.
         if ((VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmAVI) ||
             (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmMOV))
         {
            VideoCapture1.Audio_Codec_Name = cbAudioCodecs.Text;
            // Channels, bits per sample and sample rate are parsed from the combos' text, so each
            // shown item must be numeric.
            VideoCapture1.Audio_Codec_Channels = Convert.ToInt32(cbChannels.Text);
            VideoCapture1.Audio_Codec_BPS = Convert.ToInt32(cbBPS.Text);
            VideoCapture1.Audio_Codec_SampleRate = Convert.ToInt32(cbSampleRate.Text);
            VideoCapture1.Video_Codec = cbVideoCodecs.Text;
            VideoCapture1.Audio_LAME_UseInAVI = cbUseLameInAVI.Checked;
            // Both compression flags are inverted from "uncompressed" check boxes: ticking
            // cbUncVideo sets Video_Use_Compression to false.
            VideoCapture1.Video_Use_Compression = !cbUncVideo.Checked;
            VideoCapture1.Video_Use_Compression_DecodeUncompressedToRGB = cbDecodeToRGB.Checked;
            VideoCapture1.Audio_Use_Compression = !cbUncAudio.Checked;
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmWMV)
         {
            // FillWMVSettings has already run in the switch for this format, before the profile
            // file name is set here.
            VideoCapture1.WMV_External_Profile_File_Name = edWMVProfile.Text;
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmWRITER)
         {
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmDV)
         {
            VideoCapture1.DV_Capture_Audio_Channels = Convert.ToInt32(cbDVChannels.Text);
            VideoCapture1.DV_Capture_Audio_SampleRate = Convert.ToInt32(cbDVSampleRate.Text);
            // PAL is chosen only when rbDVPAL is checked. Any other state, including no radio
            // checked, gives NTSC.
            if (rbDVPAL.Checked)
            {
               VideoCapture1.DV_Capture_Video_Format = VideoCapture6AX.TxVFDVVideoFormat.vfPAL;
            }
            else
            {
               VideoCapture1.DV_Capture_Video_Format = VideoCapture6AX.TxVFDVVideoFormat.vfNTSC;
            }
            VideoCapture1.DV_Capture_Type2 = rbDVType2.Checked;
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmCustom)
         {
            // Each codec comes from one of two combos. Use_Filters_Category is true exactly when
            // the filter combo (cbCustomDSFilterV or cbCustomDSFilterA) supplied the name.
            if (rbCustomUseVideoCodecsCat.Checked)
            {
               VideoCapture1.Custom_Output_Video_Codec = cbCustomVideoCodecs.Text;
               VideoCapture1.Custom_Output_Video_Codec_Use_Filters_Category = false;
            }
            else
            {
               VideoCapture1.Custom_Output_Video_Codec = cbCustomDSFilterV.Text;
               VideoCapture1.Custom_Output_Video_Codec_Use_Filters_Category = true;
            }

            if (rbCustomUseAudioCodecsCat.Checked)
            {
               VideoCapture1.Custom_Output_Audio_Codec = cbCustomAudioCodecs.Text;
               VideoCapture1.Custom_Output_Audio_Codec_Use_Filters_Category = false;
            }
            else
            {
               VideoCapture1.Custom_Output_Audio_Codec = cbCustomDSFilterA.Text;
               VideoCapture1.Custom_Output_Audio_Codec_Use_Filters_Category = true;
            }

            // The muxer and file-writer names are assigned whether or not the special file writer
            // is ticked.
            VideoCapture1.Custom_Output_Mux_Filter_Name = cbCustomMuxer.Text;
            VideoCapture1.Custom_Output_Mux_Filter_Is_Encoder = cbCustomMuxFilterIsEncoder.Checked;
            VideoCapture1.Custom_Output_Special_FileWriter_Needed = cbUseSpecialFilewriter.Checked;
            VideoCapture1.Custom_Output_Special_FileWriter_Filter_Name = cbCustomFilewriter.Text;
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmMPEG2)
         {
            // The encoder name is set only when one is selected, so a blank combo leaves the
            // earlier name.
            if (cbMPEGEncoder.SelectedIndex != -1)
            {
               VideoCapture1.Video_CaptureDevice_InternalMPEGEncoder_Name = cbMPEGEncoder.Text;
            }
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmMP4)
         {
            // MP4 reads the second set of audio combos (cbChannels2 and the others) but writes the
            // same Audio_Codec_* properties as the AVI/MOV branch.
            VideoCapture1.Audio_Codec_Channels = Convert.ToInt32(cbChannels2.Text);
            VideoCapture1.Audio_Codec_BPS = Convert.ToInt32(cbBPS2.Text);
            VideoCapture1.Audio_Codec_SampleRate = Convert.ToInt32(cbSampleRate2.Text);
            VideoCapture1.Audio_Codec_Name = cbAudioCodecs2.Text;
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmMPEG1)
         {
            // The bitrate and sample-rate combos must hold whole numbers. The two quality values
            // are passed straight from their trackbars without scaling.
            VideoCapture1.Audio_LAME_CBR_Bitrate = Convert.ToInt32(cbLameCBRBitrate.Text);
            VideoCapture1.Audio_LAME_VBR_Min_Bitrate = Convert.ToInt32(cbLameVBRMin.Text);
            VideoCapture1.Audio_LAME_VBR_Max_Bitrate = Convert.ToInt32(cbLameVBRMax.Text);
            VideoCapture1.Audio_LAME_Sample_Rate = Convert.ToInt32(cbLameSampleRate.Text);
            VideoCapture1.Audio_LAME_VBR_Quality = tbLameVBRQuality.Value;
            VideoCapture1.Audio_LAME_Encoding_Quality = tbLameEncodingQuality.Value;
            // The first checked radio wins in this chain, and when none of the three stereo
            // options is checked the mode falls back to mono.
            if (rbLameStandardStereo.Checked)
            {
               VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.cmStandardStereo;
            }
            else if (rbLameJointStereo.Checked)
            {
               VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.cmJointStereo;
            }
            else if (rbLameDualChannels.Checked)
            {
               VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.cmDualChannels;
            }
            else
            {
               VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.cmMono;
            }
            // VBR mode is on only when rbLameVBR is checked. Otherwise it is false.
            VideoCapture1.Audio_LAME_VBR_Mode = rbLameVBR.Checked;
            VideoCapture1.Audio_LAME_Copyright = cbLameCopyright.Checked;
            VideoCapture1.Audio_LAME_Original = cbLameOriginal.Checked;
            VideoCapture1.Audio_LAME_CRC_Protected = cbLameCRCProtected.Checked;
            VideoCapture1.Audio_LAME_Force_Mono = cbLameForceMono.Checked;
            VideoCapture1.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate = cbLameStrictlyEnforceVBRMinBitrate.Checked;
            VideoCapture1.Audio_LAME_Voice_Encoding_Mode = cbLameVoiceEncodingMode.Checked;
            VideoCapture1.Audio_LAME_Keep_All_Frequencies = cbLameKeepAllFrequences.Checked;
            VideoCapture1.Audio_LAME_Strict_ISO_Compilance = cbLameStrictISOCompilance.Checked;
            VideoCapture1.Audio_LAME_Disable_Short_Blocks = cbLameDisableShortBlocks.Checked;
            VideoCapture1.Audio_LAME_Enable_Xing_VBR_Tag = cbLameEnableXingVBRTag.Checked;
            VideoCapture1.Audio_LAME_Mode_Fixed = cbLameModeFixed.Checked;
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmWebM)
         {
            // Bitrate and thread count are parsed before the combos are read, so a bad entry in
            // either stops the handler here.
            VideoCapture1.WebM_Video_Bitrate = Convert.ToInt32(edWebMVideoBitrate.Text);
            VideoCapture1.WebM_Video_ThreadCount = Convert.ToInt32(edWebMVideoThreadCount.Text);
            // Only indices 0 to 2 are mapped in this switch and the next one, so a -1 selection
            // keeps the earlier end-usage and quality values.
            switch (cbWebMVideoEndUsageMode.SelectedIndex)
            {
               case 0: VideoCapture1.WebM_Video_EndUsage = VideoCapture6AX.TxVP8EndUsageMode.vp8eumCQ; break;
               case 1: VideoCapture1.WebM_Video_EndUsage = VideoCapture6AX.TxVP8EndUsageMode.vp8eumCBR; break;
               case 2: VideoCapture1.WebM_Video_EndUsage = VideoCapture6AX.TxVP8EndUsageMode.vp8eumVBR; break;
            }
            switch (cbWebMVideoQuality.SelectedIndex)
            {
               case 0: VideoCapture1.WebM_Video_Mode = VideoCapture6AX.TxVP8QualityMode.vp8qmBest; break;
               case 1: VideoCapture1.WebM_Video_Mode = VideoCapture6AX.TxVP8QualityMode.vp8qmGood; break;
               case 2: VideoCapture1.WebM_Video_Mode = VideoCapture6AX.TxVP8QualityMode.vp8qmRT; break;
            }
            // All four audio numbers are parsed whichever Vorbis mode is chosen, so each must be
            // numeric even when it goes unused.
            VideoCapture1.WebM_Audio_Quality = Convert.ToInt32(edWebMAudioQuality.Text);
            VideoCapture1.WebM_Audio_MinBitRate = Convert.ToInt32(cbWebMAudioMinimum.Text);
            VideoCapture1.WebM_Audio_MaxBitRate = Convert.ToInt32(cbWebMAudioMaximum.Text);
            VideoCapture1.WebM_Audio_AvgBitRate = Convert.ToInt32(cbWebMAudioAverage.Text);
            if (rbWebMAudioQuality.Checked)
            {
               VideoCapture1.WebM_Audio_Mode = VideoCapture6AX.SymeTixVorbisMode.vorbisEncQuality;
            }
            else
            {
               VideoCapture1.WebM_Audio_Mode = VideoCapture6AX.SymeTixVorbisMode.vorbisEncManagedBitRate;
            }
         }
         else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.ofmFFMPEG)
         {
            // Output format, aspect ratio and TV system each change only for the indices listed,
            // so -1 keeps the previous value.
            switch (cbFFOutputFormat.SelectedIndex)
            {
               case 0: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofTS; break;
               case 1: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofPS; break;
               case 2: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofES; break;
               case 3: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofMP4; break;
               case 4: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofMOV; break;
               case 5: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofMP3; break;
               case 6: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ofAC3; break;
               case 7: VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.of3GP; break;
            }
            switch (cbFFAspectRatio.SelectedIndex)
            {
               // Each case sets a width:height pair. Index 0 gives 0:1, and index 3 gives 16:9.
               case 0: VideoCapture1.FFMPEG_AspectRatioW = 0; VideoCapture1.FFMPEG_AspectRatioH = 1; break;
               case 1: VideoCapture1.FFMPEG_AspectRatioW = 1; VideoCapture1.FFMPEG_AspectRatioH = 1; break;
               case 2: VideoCapture1.FFMPEG_AspectRatioW = 4; VideoCapture1.FFMPEG_AspectRatioH = 3; break;
               case 3: VideoCapture1.FFMPEG_AspectRatioW = 16; VideoCapture1.FFMPEG_AspectRatioH = 9; break;
            }
            switch (cbFFConstaint.SelectedIndex)
            {
               case 0: VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.ttNone; break;
               case 1: VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.ttPAL; break;
               case 2: VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.ttNTSC; break;
               case 3: VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.ttFilm; break;
            }
            VideoCapture1.FFMPEG_VideoWidth = Convert.ToInt32(edFFVideoWidth.Text);
            VideoCapture1.FFMPEG_VideoHeight = Convert.ToInt32(edFFVideoHeight.Text);
            // The three video bitrate boxes are multiplied by 1000: an entry of 2000 becomes
            // 2000000. The buffer size on the next line is passed unscaled.
            VideoCapture1.FFMPEG_VideoBitrate = Convert.ToInt32(edFFTargetBitrate.Text)*1000;
            VideoCapture1.FFMPEG_VideoMaxBitrate = Convert.ToInt32(edFFVideoBitrateMax.Text)*1000;
            VideoCapture1.FFMPEG_VideoMinBitrate = Convert.ToInt32(edFFVideoBitrateMin.Text)*1000;
            VideoCapture1.FFMPEG_VideoBufferSize = Convert.ToInt32(edFFVBVBufferSize.Text);
            // Channels and sample rate are passed as entered, while the audio bitrate is
            // multiplied by 1000, so 128 becomes 128000.
            VideoCapture1.FFMPEG_AudioChannels = Convert.ToInt32(cbFFAudioChannels.Text);
            VideoCapture1.FFMPEG_AudioSampleRate = Convert.ToInt32(cbFFAudioSampleRate.Text);
            VideoCapture1.FFMPEG_AudioBitrate = Convert.ToInt32(cbFFAudioBitrate.Text)*1000;
            VideoCapture1.FFMPEG_Interlace = cbFFVideoInterlace.Checked;
         }

         // Crossbar routing depends on whether cbCrossBarAvailable is enabled, not on whether it
         // is checked, and it happens only in simple mode with an input selected.
         if (cbCrossBarAvailable.Enabled)
         {
            if (rbCrossbarSimple.Checked)
            {
               if (cbCrossbarVideoInput.SelectedIndex != -1)
               {
                  // Existing connections are cleared before the chosen input is wired to "Video
                  // Decoder", so this call is the only route set here.
                  VideoCapture1.Video_CaptureDevice_CrossBar_ClearConnections();
                  VideoCapture1.Video_CaptureDevice_CrossBar_Connect(cbCrossbarVideoInput.Text, "Video Decoder", true);
               }
            }
         }

         // This flag is set from the check box, but the effect calls below still run whether it is
         // on or off.
         VideoCapture1.Video_Effects_Enabled = cbEffects.Checked;
         if (cbDeinterlace.Checked)
         {
            if (rbDeintBlendEnabled.Checked)
            {
               // Both constants are parsed as integers and divided by 10.0: an entry of 15 becomes
               // 1.5, while "1.5" itself would fail to parse.
               VideoCapture1.Video_Effects_Deinterlace_Blend(1, 0, 0, true, Convert.ToInt32(edDeintBlendThreshold1.Text), Convert.ToInt32(edDeintBlendThreshold2.Text), Convert.ToInt32(edDeintBlendConstants1.Text)/10.0, Convert.ToInt32(edDeintBlendConstants2.Text)/10.0);
            }
            else if (rbDeintCAVTEnabled.Checked)
            {
               VideoCapture1.Video_Effects_Deinterlace_CAVT(1, 0, 0, true, Convert.ToInt32(edDeintCAVTThreshold.Text));
            }
            else
            {
               // Triangle deinterlacing is the fallback when neither the Blend nor the CAVT radio
               // is checked.
               VideoCapture1.Video_Effects_Deinterlace_Triangle(1, 0, 0, true, Convert.ToInt32(edDeintTriangleWeight.Text));
            }
         }
         if (cbDenoise.Checked)
         {
            if (rbDenoiseCAST.Checked)
            {
               VideoCapture1.Video_Effects_Denoise_CAST(2, 0, 0, true);
            }
            else
            {
               VideoCapture1.Video_Effects_Denoise_Mosquito(2, 0, 0, true);
            }
         }
         // A slider at its neutral end adds no effect. Lightness, contrast and darkness must be
         // above 0, and saturation must be below 255.
         if (tbLightness.Value > 0)
         {
            VideoCapture1.Video_Effect_Ex(11, 0, 0, true, VideoCapture6AX.SymeTixEffectType.etBrightness, tbLightness.Value, String.Empty);
         }
         if (tbSaturation.Value < 255)
         {
            VideoCapture1.Video_Effect_Ex(12, 0, 0, true, VideoCapture6AX.SymeTixEffectType.etSaturation, tbSaturation.Value, String.Empty);
         }
         if (tbContrast.Value > 0)
         {
            VideoCapture1.Video_Effect_Ex(13, 0, 0, true, VideoCapture6AX.SymeTixEffectType.etContrast, tbContrast.Value, String.Empty);
         }
         if (tbDarkness.Value > 0)
         {
            // The darkness slider drives the gamma effect type.
            VideoCapture1.Video_Effect_Ex(14, 0, 0, true, VideoCapture6AX.SymeTixEffectType.etGamma, tbDarkness.Value, String.Empty);
         }
         if (cbGreyscale.Checked)
         {
            // Inside this if, cbGreyscale.Checked is always true, so the effect is always added as
            // enabled. The same holds for invert below.
            VideoCapture1.Video_Effect_Ex(15, 0, 0, cbGreyscale.Checked, VideoCapture6AX.SymeTixEffectType.etGreyscale, 0, String.Empty);
         }
         if (cbInvert.Checked)
         {
            VideoCapture1.Video_Effect_Ex(16, 0, 0, cbInvert.Checked, VideoCapture6AX.SymeTixEffectType.etInvert, 0, String.Empty);
         }
         if (cbGraphicLogo.Checked)
         {
            // With "show always", 0 and 0 are passed for the start and stop times. Otherwise both
            // times are parsed from text boxes, with the same position, transparency and colour
            // key.
            if (cbGraphicLogoShowAlways.Checked)
            {
               // The colour key is the panel's BackColor, converted by Get24bColorAsUInt before
               // being passed.
               VideoCapture1.Video_Effects_Picture_Logo_Ex(edGraphicLogoFilename.Text, 18, 0, 0, cbGraphicLogo.Checked, Convert.ToInt32(edGraphicLogoLeft.Text), Convert.ToInt32(edGraphicLogoTop.Text), 0, tbGraphicLogoTransp.Value, Get24bColorAsUInt(pnGraphicLogoColorKey.BackColor), cbGraphicLogoUseColorKey.Checked);
            }
            else
            {
               VideoCapture1.Video_Effects_Picture_Logo_Ex(edGraphicLogoFilename.Text, 18, Convert.ToInt32(edGraphicLogoStartTime.Text), Convert.ToInt32(edGraphicLogoStopTime.Text), cbGraphicLogo.Checked, Convert.ToInt32(edGraphicLogoLeft.Text), Convert.ToInt32(edGraphicLogoTop.Text), 0, tbGraphicLogoTransp.Value, Get24bColorAsUInt(pnGraphicLogoColorKey.BackColor), cbGraphicLogoUseColorKey.Checked);
            }
         }
         if (cbTextLogo.Checked)
         {
            // The text logo is applied by calling the update button's handler directly with this
            // handler's sender and e.
            btTextLogoUpdateParams_Click(sender, e);
         }

         // All the chroma key properties are assigned even when chroma keying is off, so they take
         // effect if it is enabled later.
         VideoCapture1.ChromaKey_Enabled = cbChromaKeyEnabled.Checked;
         VideoCapture1.ChromaKey_ContrastHigh = tbChromaKeyContrastHigh.Value;
         VideoCapture1.ChromaKey_ContrastLow = tbChromaKeyContrastLow.Value;
         VideoCapture1.ChromaKey_ImageFilename = edChromaKeyImage.Text;
         // When neither green nor blue is checked, the colour is set to user-defined.
         if (rbChromaKeyGreen.Checked)
         {
            VideoCapture1.ChromaKey_Color = VideoCapture6AX.SymeTixChromaColor.vfcGreen;
         }
         else if (rbChromaKeyBlue.Checked)
         {
            VideoCapture1.ChromaKey_Color = VideoCapture6AX.SymeTixChromaColor.vfcBlue;
         }
         else
         {
            VideoCapture1.ChromaKey_Color = VideoCapture6AX.SymeTixChromaColor.vfcUserDefined;
         }


         VideoCapture1.Network_Streaming_Enabled = cbNetworkStreaming.Checked;
         if (VideoCapture1.Network_Streaming_Enabled)
         {
            VideoCapture1.Network_Streaming_UseMain_WMV_Settings = rbNetworkStreamingUseMainWMVSettings.Checked;
            // When the main WMV settings are used, FillWMVSettings runs here even if the format
            // switch already called it. The profile file name below is assigned in either case.
            if (VideoCapture1.Network_Streaming_UseMain_WMV_Settings)
            {
               FillWMVSettings();
            }
            VideoCapture1.Network_Streaming_WMV_Profile_Filename = edNetworkStreamingWMVProfile.Text;
            // Client count and port must be numeric whenever streaming is ticked, or Convert
            // throws here.
            VideoCapture1.Network_Streaming_Maximum_Clients = Convert.ToInt32(edMaximumClients.Text);
            VideoCapture1.Network_Streaming_Network_Port = Convert.ToInt32(edNetworkPort.Text);
            VideoCapture1.Network_Streaming_Audio_Enabled = cbNetworkStreamingAudioEnabled.Checked;
         }


         VideoCapture1.Audio_CaptureFormat_UseBest = cbUseBestAudioInputFormat.Checked;
         VideoCapture1.Video_CaptureFormat_UseBest = cbUseBestVideoInputFormat.Checked;

         // The renderer is picked from a chain of radios, with the overlay mixer as the fallback
         // when none of the first three is checked.
         if (rbVMR9.Checked)
         {
            VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrVMR9;
         }
         else if (rbEVR.Checked)
         {
            VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrEVR;
         }
         else if (rbVR.Checked)
         {
            VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrVideoRenderer;
         }
         else
         {
            VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrOverlayMixer;
         }
         VideoCapture1.Screen_Stretch = cbStretch.Checked;

         VideoCapture1.Video_Renderer_Deinterlace_UseDefault = cbDeinterlaceUseDefault.Checked;
         // A deinterlace mode is assigned only when one is selected. The UseDefault flag above is
         // always set.
         if (cbDeinterlaceModes.SelectedIndex != -1)
         {
            VideoCapture1.Video_Renderer_Deinterlace_Mode = cbDeinterlaceModes.Text;
         }

         // The flag is reset first, then turned on by either block below, so it ends up true if
         // resize, crop or both are ticked.
         VideoCapture1.Video_ResizeOrCrop_Enabled = false;

         if (cbResize.Checked)
         {
            VideoCapture1.Video_ResizeOrCrop_Enabled = true;
            VideoCapture1.Video_Resize_NewWidth = Convert.ToInt32(edResizeWidth.Text);
            VideoCapture1.Video_Resize_NewHeight = Convert.ToInt32(edResizeHeight.Text);
            VideoCapture1.Video_Resize_LetterBox = cbResizeLetterbox.Checked;
            // Only indices 0 to 3 set a resize mode, so a -1 selection keeps the previous one.
            switch (cbResizeMode.SelectedIndex)
            {
               case 0: VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.vfrmStretchOrCrop; break;
               case 1: VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.vfrmShrink; break;
               case 2: VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.vfrmEnlarge; break;
               case 3: VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.vfrmStretch; break;
            }
         }
         else
         {
            // With resize off, width and height are zeroed and letterbox is cleared, so earlier
            // resize values do not remain.
            VideoCapture1.Video_Resize_NewWidth = 0;
            VideoCapture1.Video_Resize_NewHeight = 0;
            VideoCapture1.Video_Resize_LetterBox = false;
         }

         if (cbCrop.Checked)
         {
            VideoCapture1.Video_ResizeOrCrop_Enabled = true;
            VideoCapture1.Video_Crop_Left = Convert.ToInt32(edCropLeft.Text);
            VideoCapture1.Video_Crop_Top = Convert.ToInt32(edCropTop.Text);
            VideoCapture1.Video_Crop_Right = Convert.ToInt32(edCropRight.Text);
            VideoCapture1.Video_Crop_Bottom = Convert.ToInt32(edCropBottom.Text);
         }
         else
         {
            // With crop off, all four margins are zeroed.
            VideoCapture1.Video_Crop_Left = 0;
            VideoCapture1.Video_Crop_Top = 0;
            VideoCapture1.Video_Crop_Right = 0;
            VideoCapture1.Video_Crop_Bottom = 0;
         }

         // Index 0 and no selection (-1) both store an empty decoder name. Only items from index 1
         // on pass their text. The audio decoder follows the same rule.
         if (cbMPEGVideoDecoder.SelectedIndex < 1)
         {
            VideoCapture1.MPEG_Video_Decoder = string.Empty;
         }
         else
         {
            VideoCapture1.MPEG_Video_Decoder = cbMPEGVideoDecoder.Text;
         }
         if (cbMPEGAudioDecoder.SelectedIndex < 1)
         {
            VideoCapture1.MPEG_Audio_Decoder = string.Empty;
         }
         else
         {
            VideoCapture1.MPEG_Audio_Decoder = cbMPEGAudioDecoder.Text;
         }

         // Full, half and quarter are chosen by radio, and vfDCAM is the fallback when none of
         // them is checked.
         if (rbDVResFull.Checked)
         {
            VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.vfFull;
         }
         else if (rbDVResHalf.Checked)
         {
            VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.vfHalf;
         }
         else if (rbDVResQuarter.Checked)
         {
            VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.vfQuarter;
         }
         else
         {
            VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.vfDCAM;
         }

         VideoCapture1.MotionDetection_Enabled = cbMotDetEnabled.Checked;
         if (VideoCapture1.MotionDetection_Enabled)
         {
            // The settings are pushed by calling the update button's handler with null sender and
            // e, after MotionDetection_Enabled has been set to true.
            btMotDetUpdateSettings_Click(null, null);
         }

         VideoCapture1.Audio_VU_Meters_Enabled = cbVUMeters.Checked;
         VideoCapture1.Audio_Effects_Enabled = cbAudioEffectsEnabled.Checked;
         if (VideoCapture1.Audio_Effects_Enabled)
         {
            // AddAudioEffects is called only when audio effects are enabled.
            AddAudioEffects();
         }

         // The combo index is cast straight to TxVFPIPMode, so the item order must match the
         // enum's numeric values.
         VideoCapture1.PIP_Mode = (VideoCapture6AX.TxVFPIPMode)cbPIPMode.SelectedIndex;

         // Every property above must be set before this call. Settings assigned after Start are
         // not part of this setup sequence.
         VideoCapture1.Start();

         // The URL is read only once Start has run, and it is copied into the box even when
         // streaming is disabled.
         edNetworkURL.Text = VideoCapture1.Network_Streaming_URL;
      }
   }
}
