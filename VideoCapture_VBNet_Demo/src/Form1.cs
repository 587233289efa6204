/*
 * Copies the settings from every control on the form into the capture control VideoCapture1 and
 * then starts it, all in one click handler. The steps run in a fixed order: the capture mode, then
 * the source chosen by that mode, then the output format and its codec settings, then effects,
 * chroma key, streaming, renderer, resize and crop, decoders and motion detection, and finally
 * Start. Later steps read properties back from VideoCapture1, such as Mode and Output_Format,
 * rather than from the combo boxes. VideoCapture1 keeps its values between clicks, so a switch
 * whose index matches no case leaves the value from the previous run in place. Several steps call
 * other form members (FillWMVSettings, AddAudioEffects and two other click handlers) that read
 * their own controls.
 */
using System;
using System.Security.Permissions;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace VideoCapture_VBNet_Demo
{
	public partial class Form1 : Form
	{
		#region Event Handlers

		/// <summary>
		/// Every assignment comes before VideoCapture1.Start. Each Convert call throws if its text
		/// box holds text that is not a number. When that happens, the handler stops before Start,
		/// and the properties already assigned in this run stay set on VideoCapture1.
		/// </summary>
		private void btStart_Click(object sender, EventArgs e)
		{
			// Clears the log on each start, so it only shows output from this run.
			this.mmLog.Clear();
			// Resets the zoom ratio and both shifts to 0 on every start, so zoom settings from an
			// earlier run do not carry over.
			VideoCapture1.Screen_Zoom_Ratio = 0;
			VideoCapture1.Screen_Zoom_ShiftX = 0;
			VideoCapture1.Screen_Zoom_ShiftY = 0;
			VideoCapture1.Debug_Mode = this.cbDebugMode.Checked;

			// "Main source" is inserted at index 0 only when the list already has entries and does
			// not yet hold that text. Clicking Start again therefore never adds a duplicate.
			if (this.cbPIPDevice.Items.Count > 0)
			{
				if (this.cbPIPDevice.Items.IndexOf("Main source") == -1)
				{
					this.cbPIPDevice.Items.Insert(0, "Main source");
				}
			}

			// This call comes before any effect is added further down in this method, so the
			// effects registered in this run follow it.
			VideoCapture1.Video_Effects_Clear();

			// Maps combo positions 0 to 7 onto the modes in that order. With no selection (index
			// -1), Mode keeps its earlier value, and the branches below then act on that earlier
			// value.
			switch (this.cbMode.SelectedIndex)
			{
				case 0:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmVideoPreview;
					break;
				case 1:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmVideoCapture;
					break;
				case 2:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmAudioPreview;
					break;
				case 3:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmAudioCapture;
					break;
				case 4:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmScreenPreview;
					break;
				case 5:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmScreenCapture;
					break;
				case 6:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmIPPreview;
					break;
				case 7:
					VideoCapture1.Mode = VideoCapture6AX.SymeTixMode.vfmIPCapture;
					break;
			}

			// The single | evaluates both comparisons, and the branch runs when either is true.
			// Screen modes read the capture rectangle, IP modes read the camera settings, and
			// every other mode falls through to the device settings.
			if (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmScreenCapture | VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmScreenPreview)
			{
				VideoCapture1.Screen_Capture_FrameRate = Convert.ToDouble(this.edScreenFrameRate.Text);
				VideoCapture1.Screen_Capture_FullScreen = this.rbScreenFullScreen.Checked;
				VideoCapture1.Screen_Capture_Top = Convert.ToInt32(this.edScreenTop.Text);
				VideoCapture1.Screen_Capture_Bottom = Convert.ToInt32(this.edScreenBottom.Text);
				VideoCapture1.Screen_Capture_Left = Convert.ToInt32(this.edScreenLeft.Text);
				VideoCapture1.Screen_Capture_Right = Convert.ToInt32(this.edScreenRight.Text);
				VideoCapture1.Screen_Capture_Grab_Mouse_Cursor = this.cbScreenCapture_GrabMouseCursor.Checked;
			}
			else if (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmIPCapture | VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmIPPreview)
			{
				// The URL is passed as typed. Camera type index 0 to 5 maps to JPEG, MJPEG, RTSP,
				// MMS, HTTP and FFMPEG. Any other index keeps the earlier type.
				VideoCapture1.IP_Camera_URL = this.edIPUrl.Text;
				switch (this.cbIPCameraType.SelectedIndex)
				{
					case 0:
						VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipsJPEG;
						break;
					case 1:
						VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipsMJPEG;
						break;
					case 2:
						VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipsRTSP;
						break;
					case 3:
						VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipsMMS;
						break;
					case 4:
						VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipsHTTP;
						break;
					case 5:
						VideoCapture1.IP_Camera_Type = VideoCapture6AX.TxVFIPSource.ipsFFMPEG;
						break;
				}
				VideoCapture1.IP_Camera_Audio_Capture = this.cbIPAudioCapture.Checked;
				// The login and password go to the control as plain text from the edit boxes.
				VideoCapture1.IP_Camera_Login = this.edIPLogin.Text;
				VideoCapture1.IP_Camera_Password = this.edIPPassword.Text;
				// The width and height must parse as integers, or the handler throws here.
				VideoCapture1.IP_Camera_Width = Convert.ToInt32(this.edIPWidth.Text);
				VideoCapture1.IP_Camera_Height = Convert.ToInt32(this.edIPHeight.Text);
				VideoCapture1.IP_Camera_FFMPEG_Capture = this.cbIPFFMPEGDecoding.Checked;
			}
			else
			{
				// Both the video and the audio preview and capture modes reach this branch. Device
				// names, format and line are passed as the combo text, not as an index.
				VideoCapture1.Video_CaptureDevice = this.cbVideoInputDevice.Text;
				VideoCapture1.Audio_CaptureDevice = this.cbAudioInputDevice.Text;
				VideoCapture1.Audio_OutputDevice = this.cbAudioOutputDevice.Text;
				VideoCapture1.Audio_CaptureFormat = this.cbAudioInputFormat.Text;
				VideoCapture1.Audio_CaptureLine = this.cbAudioInputLine.Text;
				VideoCapture1.Video_CaptureDevice_IsAudioSource = this.cbUseAudioInputFromVideoCaptureDevice.Checked;
			}

			// Only the four capture modes set Output_Filename. Preview modes leave whatever file
			// name the control already held.
			if (VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmScreenCapture |
				VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmVideoCapture |
				VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmAudioCapture |
				VideoCapture1.Mode == VideoCapture6AX.SymeTixMode.vfmIPCapture)
			{
				VideoCapture1.Output_Filename = this.edOutput.Text;
			}

			VideoCapture1.Audio_RecordAudio = this.cbRecordAudio.Checked;
			VideoCapture1.Audio_PlayAudio = this.cbPlayAudio.Checked;

			// The frame rate is only set when an item is selected. Otherwise the control keeps its
			// current rate.
			if (this.cbFramerate.SelectedIndex != -1)
			{
				VideoCapture1.Video_FrameRate = Convert.ToDouble(this.cbFramerate.Text);
			}

			// The screen list is cleared on every run. When MultiScreen_Enabled is set, the three
			// panels are then added in order 1, 2, 3.
			VideoCapture1.MultiScreen_Clear();
			VideoCapture1.MultiScreen_Enabled = this.cbUseAdditionalScreens.Checked;
			if (VideoCapture1.MultiScreen_Enabled)
			{
				// Each panel passes its window handle, converted to an unsigned integer, together
				// with its current pixel width and height. Resizing a panel after Start is not
				// reflected here.
				VideoCapture1.MultiScreen_AddScreen(Convert.ToUInt32((int)this.pnScreen1.Handle), this.pnScreen1.Width, this.pnScreen1.Height);
				VideoCapture1.MultiScreen_AddScreen(Convert.ToUInt32((int)this.pnScreen2.Handle), this.pnScreen2.Width, this.pnScreen2.Height);
				VideoCapture1.MultiScreen_AddScreen(Convert.ToUInt32((int)this.pnScreen3.Handle), this.pnScreen3.Width, this.pnScreen3.Height);
			}

			// Index 0 to 11 picks the container. ASF (2) and WMV (6) both call FillWMVSettings
			// straight after setting the format, before the per-format branches below.
			switch (this.cbOutputFormat.SelectedIndex)
			{
				case 0:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfAVI;
					break;
				case 1:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfAVI_OpenDML;
					break;
				case 2:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfASF;
					this.FillWMVSettings();
					break;
				case 3:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfDV;
					break;
				case 4:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfACM;
					break;
				case 5:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfMP3;
					break;
				case 6:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfWMV;
					this.FillWMVSettings();
					break;
				case 7:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfCustom;
					break;
				case 8:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfImageFile;
					break;
				case 9:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfInternalEncoder;
					break;
				case 10:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfWebM;
					break;
				case 11:
					VideoCapture1.Output_Format = VideoCapture6AX.SymeTixOutputFormat.vfFFMPEG;
					break;
			}

			// AVI and AVI OpenDML share one set of audio and video codec controls. Channels, bits
			// per sample and sample rate must parse as integers.
			if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfAVI | VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfAVI_OpenDML)
			{
				VideoCapture1.Audio_Codec_Name = this.cbAudioCodecs.Text;
				VideoCapture1.Audio_Codec_Channels = Convert.ToInt32(this.cbChannels.Text);
				VideoCapture1.Audio_Codec_BPS = Convert.ToInt32(this.cbBPS.Text);
				VideoCapture1.Audio_Codec_SampleRate = Convert.ToInt32(this.cbSampleRate.Text);
				VideoCapture1.Video_Codec = this.cbVideoCodecs.Text;
				VideoCapture1.Audio_LAME_UseInAVI = this.cbUseLameInAVI.Checked;
				// These two flags are the inverse of their "uncompressed" check boxes. For
				// example, checking cbUncVideo turns video compression off.
				VideoCapture1.Video_Use_Compression = !this.cbUncVideo.Checked;
				VideoCapture1.Video_Use_Compression_DecodeUncompressedToRGB = this.cbDecodeToRGB.Checked;
				VideoCapture1.Audio_Use_Compression = !this.cbUncAudio.Checked;
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfWMV)
			{
				// Besides the settings from FillWMVSettings, WMV also reads an external profile
				// file name from the edit box.
				VideoCapture1.WMV_External_Profile_File_Name = this.edWMVProfile.Text;
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfASF)
			{
				// Do nothing
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfDV)
			{

				// DV reads its own channel and sample-rate boxes, separate from the AVI ones.
				VideoCapture1.DV_Capture_Audio_Channels = Convert.ToInt32(this.cbDVChannels.Text);
				VideoCapture1.DV_Capture_Audio_SampleRate = Convert.ToInt32(this.cbDVSampleRate.Text);
				// PAL when rbDVPAL is checked. Any other state gives NTSC.
				if (this.rbDVPAL.Checked)
				{
					VideoCapture1.DV_Capture_Video_Format = VideoCapture6AX.TxVFDVVideoFormat.dvPAL;
				}
				else
				{
					VideoCapture1.DV_Capture_Video_Format = VideoCapture6AX.TxVFDVVideoFormat.dvNTSC;
				}

				// DV_Capture_Type2 follows rbDVType2 directly.
				VideoCapture1.DV_Capture_Type2 = this.rbDVType2.Checked;
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfCustom)
			{
				// Each radio pair picks which combo supplies the codec name. The category flag is
				// set to the opposite of the codec-list choice, so choosing the codec list sets it
				// to false.
				if (this.rbCustomUseVideoCodecsCat.Checked)
				{
					VideoCapture1.Custom_Output_Video_Codec = this.cbCustomVideoCodecs.Text;
					VideoCapture1.Custom_Output_Video_Codec_Use_Filters_Category = false;
				}
				else
				{
					VideoCapture1.Custom_Output_Video_Codec = this.cbCustomDSFilterV.Text;
					VideoCapture1.Custom_Output_Video_Codec_Use_Filters_Category = true;
				}

				if (this.rbCustomUseAudioCodecsCat.Checked)
				{
					VideoCapture1.Custom_Output_Audio_Codec = this.cbCustomAudioCodecs.Text;
					VideoCapture1.Custom_Output_Audio_Codec_Use_Filters_Category = false;
				}
				else
				{
					VideoCapture1.Custom_Output_Audio_Codec = this.cbCustomDSFilterA.Text;
					VideoCapture1.Custom_Output_Audio_Codec_Use_Filters_Category = true;
				}

				// The muxer name, its encoder flag, and the optional special file writer are
				// passed as they stand, whichever codec source was chosen.
				VideoCapture1.Custom_Output_Mux_Filter_Name = this.cbCustomMuxer.Text;
				VideoCapture1.Custom_Output_Mux_Filter_Is_Encoder = this.cbCustomMuxFilterIsEncoder.Checked;
				VideoCapture1.Custom_Output_Special_FileWriter_Needed = this.cbUseSpecialFilewriter.Checked;
				VideoCapture1.Custom_Output_Special_FileWriter_Filter_Name = this.cbCustomFilewriter.Text;
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfInternalEncoder)
			{
				// The internal MPEG encoder is only set when one is selected. Otherwise the
				// earlier name is kept.
				if (this.cbMPEGEncoder.SelectedIndex != -1)
				{
					VideoCapture1.Video_CaptureDevice_InternalMPEGEncoder_Name = this.cbMPEGEncoder.Text;
				}
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfACM)
			{
				// ACM uses the second set of audio controls (the ones suffixed 2). They write to
				// the same Audio_Codec properties as the AVI branch.
				VideoCapture1.Audio_Codec_Channels = Convert.ToInt32(this.cbChannels2.Text);
				VideoCapture1.Audio_Codec_BPS = Convert.ToInt32(this.cbBPS2.Text);
				VideoCapture1.Audio_Codec_SampleRate = Convert.ToInt32(this.cbSampleRate2.Text);
				VideoCapture1.Audio_Codec_Name = this.cbAudioCodecs2.Text;
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfMP3)
			{
				// The CBR bitrate and the VBR minimum and maximum are all parsed as given. VBR
				// quality and encoding quality come from track bar positions.
				VideoCapture1.Audio_LAME_CBR_Bitrate = Convert.ToInt32(this.cbLameCBRBitrate.Text);
				VideoCapture1.Audio_LAME_VBR_Min_Bitrate = Convert.ToInt32(this.cbLameVBRMin.Text);
				VideoCapture1.Audio_LAME_VBR_Max_Bitrate = Convert.ToInt32(this.cbLameVBRMax.Text);
				VideoCapture1.Audio_LAME_Sample_Rate = Convert.ToInt32(this.cbLameSampleRate.Text);
				VideoCapture1.Audio_LAME_VBR_Quality = this.tbLameVBRQuality.Value;
				VideoCapture1.Audio_LAME_Encoding_Quality = this.tbLameEncodingQuality.Value;

				// The first checked radio among stereo, joint stereo and dual channel wins. If
				// none is checked, the mode is mono.
				if (this.rbLameStandardStereo.Checked)
				{
					VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.MODE_STEREO;
				}
				else if (this.rbLameJointStereo.Checked)
				{
					VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.MODE_JOINT_STEREO;
				}
				else if (this.rbLameDualChannels.Checked)
				{
					VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.MODE_DUAL_CHANNEL;
				}
				else
				{
					VideoCapture1.Audio_LAME_Channels_Mode = VideoCapture6AX.SymeTixLameChannelsMode.MODE_MONO;
				}

				// VBR mode is on only when rbLameVBR is checked. The remaining flags copy their
				// check boxes one to one.
				VideoCapture1.Audio_LAME_VBR_Mode = this.rbLameVBR.Checked;
				VideoCapture1.Audio_LAME_Copyright = this.cbLameCopyright.Checked;
				VideoCapture1.Audio_LAME_Original = this.cbLameOriginal.Checked;
				VideoCapture1.Audio_LAME_CRC_Protected = this.cbLameCRCProtected.Checked;
				VideoCapture1.Audio_LAME_Force_Mono = this.cbLameForceMono.Checked;
				VideoCapture1.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate = this.cbLameStrictlyEnforceVBRMinBitrate.Checked;
				VideoCapture1.Audio_LAME_Voice_Encoding_Mode = this.cbLameVoiceEncodingMode.Checked;
				VideoCapture1.Audio_LAME_Keep_All_Frequencies = this.cbLameKeepAllFrequences.Checked;
				VideoCapture1.Audio_LAME_Strict_ISO_Compilance = this.cbLameStrictISOCompilance.Checked;
				VideoCapture1.Audio_LAME_Disable_Short_Blocks = this.cbLameDisableShortBlocks.Checked;
				VideoCapture1.Audio_LAME_Enable_Xing_VBR_Tag = this.cbLameEnableXingVBRTag.Checked;
				VideoCapture1.Audio_LAME_Mode_Fixed = this.cbLameModeFixed.Checked;
			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfWebM)
			{
				// The WebM bitrate and thread count are parsed as integers.
				VideoCapture1.WebM_Video_Bitrate = Convert.ToInt32(this.edWebMVideoBitrate.Text);
				VideoCapture1.WebM_Video_ThreadCount = Convert.ToInt32(this.edWebMVideoThreadCount.Text);

				// End-usage index 0 to 2 gives CBR, VBR or CQ. Quality index 0 to 2 gives good,
				// best or real time. An unmatched index keeps the previous value.
				switch (this.cbWebMVideoEndUsageMode.SelectedIndex)
				{
					case 0:
						VideoCapture1.WebM_Video_EndUsage = VideoCapture6AX.TxVP8EndUsageMode.EUM_CBR;
						break;
					case 1:
						VideoCapture1.WebM_Video_EndUsage = VideoCapture6AX.TxVP8EndUsageMode.EUM_VBR;
						break;
					case 2:
						VideoCapture1.WebM_Video_EndUsage = VideoCapture6AX.TxVP8EndUsageMode.EUM_CQ;
						break;
				}

				switch (this.cbWebMVideoQuality.SelectedIndex)
				{
					case 0:
						VideoCapture1.WebM_Video_Mode = VideoCapture6AX.TxVP8QualityMode.QM_GOOD;
						break;
					case 1:
						VideoCapture1.WebM_Video_Mode = VideoCapture6AX.TxVP8QualityMode.QM_BEST;
						break;
					case 2:
						VideoCapture1.WebM_Video_Mode = VideoCapture6AX.TxVP8QualityMode.QM_REALTIME;
						break;
				}

				// The audio quality and the three bitrates are all set. rbWebMAudioQuality then
				// decides whether quality or bitrate mode is used.
				VideoCapture1.WebM_Audio_Quality = Convert.ToInt32(this.edWebMAudioQuality.Text);
				VideoCapture1.WebM_Audio_MinBitRate = Convert.ToInt32(this.cbWebMAudioMinimum.Text);
				VideoCapture1.WebM_Audio_MaxBitRate = Convert.ToInt32(this.cbWebMAudioMaximum.Text);
				VideoCapture1.WebM_Audio_AvgBitRate = Convert.ToInt32(this.cbWebMAudioAverage.Text);

				if (this.rbWebMAudioQuality.Checked)
				{
					VideoCapture1.WebM_Audio_Mode = VideoCapture6AX.SymeTixVorbisMode.VM_QUALITY;
				}
				else
				{
					VideoCapture1.WebM_Audio_Mode = VideoCapture6AX.SymeTixVorbisMode.VM_BITRATE;
				}

			}
			else if (VideoCapture1.Output_Format == VideoCapture6AX.SymeTixOutputFormat.vfFFMPEG)
			{
				// Index 0 to 7 maps to the container list in the order shown. Custom is index 6,
				// and TS is last.
				switch (this.cbFFOutputFormat.SelectedIndex)
				{
					case 0:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffAVI;
						break;
					case 1:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffFlashVideo;
						break;
					case 2:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffMKV;
						break;
					case 3:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffMOV;
						break;
					case 4:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffMP4;
						break;
					case 5:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffMPEG;
						break;
					case 6:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffCustom;
						break;
					case 7:
						VideoCapture1.FFMPEG_OutputFormat = VideoCapture6AX.TxVFFFMPEGOutputFormat.ffTS;
						break;
				}

				// Each index sets width and height as a pair. Index 0 gives 0 and 1, index 1 gives
				// 1:1, index 2 gives 4:3, and index 3 gives 16:9.
				switch (this.cbFFAspectRatio.SelectedIndex)
				{
					case 0:
						VideoCapture1.FFMPEG_AspectRatioW = 0;
						VideoCapture1.FFMPEG_AspectRatioH = 1;
						break;
					case 1:
						VideoCapture1.FFMPEG_AspectRatioW = 1;
						VideoCapture1.FFMPEG_AspectRatioH = 1;
						break;
					case 2:
						VideoCapture1.FFMPEG_AspectRatioW = 4;
						VideoCapture1.FFMPEG_AspectRatioH = 3;
						break;
					case 3:
						VideoCapture1.FFMPEG_AspectRatioW = 16;
						VideoCapture1.FFMPEG_AspectRatioH = 9;
						break;
				}

				// Index 0 to 3 gives auto detect, PAL, NTSC or film.
				switch (this.cbFFConstaint.SelectedIndex)
				{
					case 0:
						VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.AutoDetect;
						break;
					case 1:
						VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.FullPAL;
						break;
					case 2:
						VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.FullNTSC;
						break;
					case 3:
						VideoCapture1.FFMPEG_TVSystem = VideoCapture6AX.TxVFFFMPEGTVSystem.Film;
						break;
				}

				VideoCapture1.FFMPEG_VideoWidth = Convert.ToInt32(this.edFFVideoWidth.Text);
				VideoCapture1.FFMPEG_VideoHeight = Convert.ToInt32(this.edFFVideoHeight.Text);
				// Bitrates are entered in thousands and multiplied by 1000 inside checked. For
				// example, "2500" becomes 2500000. Any entry above 2147483 overflows int and
				// throws OverflowException.
				VideoCapture1.FFMPEG_VideoBitrate = checked(Convert.ToInt32(this.edFFTargetBitrate.Text) * 1000);
				VideoCapture1.FFMPEG_VideoMaxBitrate = checked(Convert.ToInt32(this.edFFVideoBitrateMax.Text) * 1000);
				VideoCapture1.FFMPEG_VideoMinBitrate = checked(Convert.ToInt32(this.edFFVideoBitrateMin.Text) * 1000);
				// The buffer size is passed as typed, with no scaling, unlike the bitrates around
				// it.
				VideoCapture1.FFMPEG_VideoBufferSize = Convert.ToInt32(this.edFFVBVBufferSize.Text);
				VideoCapture1.FFMPEG_AudioChannels = Convert.ToInt32(this.cbFFAudioChannels.Text);
				VideoCapture1.FFMPEG_AudioSampleRate = Convert.ToInt32(this.cbFFAudioSampleRate.Text);
				// The audio bitrate is scaled the same way. For example, "128" becomes 128000.
				VideoCapture1.FFMPEG_AudioBitrate = checked(Convert.ToInt32(this.cbFFAudioBitrate.Text) * 1000);
				VideoCapture1.FFMPEG_Interlace = this.cbFFVideoInterlace.Checked;
			}

			// Crossbar routing happens only when the crossbar check box is enabled, simple mode is
			// chosen, and an input is selected. Existing connections are cleared first, then the
			// selected input is connected to "Video Decoder".
			if (this.cbCrossBarAvailable.Enabled)
			{
				if (this.rbCrossbarSimple.Checked)
				{
					if (this.cbCrossbarVideoInput.SelectedIndex != -1)
					{
						VideoCapture1.Video_CaptureDevice_CrossBar_ClearConnections();
						VideoCapture1.Video_CaptureDevice_CrossBar_Connect(this.cbCrossbarVideoInput.Text, "Video Decoder", true);
					}
				}
			}

			// Effects are enabled or disabled as a whole here. The individual effects below are
			// still added either way.
			VideoCapture1.Video_Effects_Enabled = this.cbEffects.Checked;

			// Only one deinterlace method is added. Blend or CAVT is used when its radio is
			// checked, and any other state gives triangle.
			if (this.cbDeinterlace.Checked)
			{
				if (this.rbDeintBlendEnabled.Checked)
				{
					// The two constants are typed as integers and divided by 10.0 to get a double.
					// For example, "15" becomes 1.5. Using 10.0 rather than 10 avoids integer
					// division.
					VideoCapture1.Video_Effects_Deinterlace_Blend(1, 0, 0, true, Convert.ToInt32(this.edDeintBlendThreshold1.Text), Convert.ToInt32(this.edDeintBlendThreshold2.Text), Convert.ToInt32(this.edDeintBlendConstants1.Text) / 10.0, Convert.ToInt32(this.edDeintBlendConstants2.Text) / 10.0);
				}
				else if (this.rbDeintCAVTEnabled.Checked)
				{
					VideoCapture1.Video_Effects_Deinterlace_CAVT(1, 0, 0, true, Convert.ToInt32(this.edDeintCAVTThreshold.Text));
				}
				else
				{
					VideoCapture1.Video_Effects_Deinterlace_Triangle(1, 0, 0, true, Convert.ToInt32(this.edDeintTriangleWeight.Text));
				}
			}

			// Mosquito is the fallback whenever CAST is not checked.
			if (this.cbDenoise.Checked)
			{
				if (this.rbDenoiseCAST.Checked)
				{
					VideoCapture1.Video_Effects_Denoise_CAST(2, 0, 0, true);
				}
				else
				{
					VideoCapture1.Video_Effects_Denoise_Mosquito(2, 0, 0, true);
				}
			}

			// Lightness, contrast and darkness are only added when their slider is above 0.
			// Saturation is only added below 255. At those rest positions no effect is registered.
			if (this.tbLightness.Value > 0)
			{
				VideoCapture1.Video_Effect_Ex(11, 0, 0, true, VideoCapture6AX.SymeTixEffectType.eftLightness, this.tbLightness.Value, "");
			}

			if (this.tbSaturation.Value < 255)
			{
				VideoCapture1.Video_Effect_Ex(12, 0, 0, true, VideoCapture6AX.SymeTixEffectType.eftSaturation, this.tbSaturation.Value, "");
			}

			if (this.tbContrast.Value > 0)
			{
				VideoCapture1.Video_Effect_Ex(13, 0, 0, true, VideoCapture6AX.SymeTixEffectType.eftContrast, this.tbContrast.Value, "");
			}

			if (this.tbDarkness.Value > 0)
			{
				VideoCapture1.Video_Effect_Ex(14, 0, 0, true, VideoCapture6AX.SymeTixEffectType.eftDarkness, this.tbDarkness.Value, "");
			}

			// Inside this branch cbGreyscale.Checked is always true, so the effect is always
			// passed as enabled. The same holds for invert below.
			if (this.cbGreyscale.Checked)
			{
				VideoCapture1.Video_Effect_Ex(15, 0, 0, this.cbGreyscale.Checked, VideoCapture6AX.SymeTixEffectType.eftGreyScale, 0, "");
			}

			if (this.cbInvert.Checked)
			{
				VideoCapture1.Video_Effect_Ex(16, 0, 0, this.cbInvert.Checked, VideoCapture6AX.SymeTixEffectType.eftInvert, 0, "");
			}

			// The picture logo is added with a fixed first argument of 18. With "show always"
			// checked, start and stop are passed as 0 and 0. Otherwise they are parsed from the
			// time boxes.
			if (this.cbGraphicLogo.Checked)
			{
				if (this.cbGraphicLogoShowAlways.Checked)
				{
					// The color key is converted from the panel's BackColor by Get24bColorAsUInt.
					// The transparency comes from the track bar position.
					VideoCapture1.Video_Effects_Picture_Logo_Ex(this.edGraphicLogoFilename.Text, 18, 0, 0, this.cbGraphicLogo.Checked, Convert.ToInt32(this.edGraphicLogoLeft.Text), Convert.ToInt32(this.edGraphicLogoTop.Text), 0u, this.tbGraphicLogoTransp.Value, Get24bColorAsUInt(this.pnGraphicLogoColorKey.BackColor), this.cbGraphicLogoUseColorKey.Checked);
				}
				else
				{
					VideoCapture1.Video_Effects_Picture_Logo_Ex(this.edGraphicLogoFilename.Text, 18, Convert.ToInt32(this.edGraphicLogoStartTime.Text), Convert.ToInt32(this.edGraphicLogoStopTime.Text), this.cbGraphicLogo.Checked, Convert.ToInt32(this.edGraphicLogoLeft.Text), Convert.ToInt32(this.edGraphicLogoTop.Text), 0u, this.tbGraphicLogoTransp.Value, Get24bColorAsUInt(this.pnGraphicLogoColorKey.BackColor), this.cbGraphicLogoUseColorKey.Checked);
				}
			}

			if (this.cbTextLogo.Checked)
			{
				// Delegates to btTextLogoUpdateParams_Click with this handler's sender and
				// arguments, so the text logo is set up by that handler's code.
				this.btTextLogoUpdateParams_Click(sender, e);
			}

			// The chroma key settings are written on every run, even when chroma key is disabled.
			VideoCapture1.ChromaKey_Enabled = this.cbChromaKeyEnabled.Checked;
			VideoCapture1.ChromaKey_ContrastHigh = this.tbChromaKeyContrastHigh.Value;
			VideoCapture1.ChromaKey_ContrastLow = this.tbChromaKeyContrastLow.Value;
			VideoCapture1.ChromaKey_ImageFilename = this.edChromaKeyImage.Text;

			// Green or blue when checked. Any other state gives white.
			if (this.rbChromaKeyGreen.Checked)
			{
				VideoCapture1.ChromaKey_Color = VideoCapture6AX.SymeTixChromaColor.ckGreen;
			}
			else if (this.rbChromaKeyBlue.Checked)
			{
				VideoCapture1.ChromaKey_Color = VideoCapture6AX.SymeTixChromaColor.ckBlue;
			}
			else
			{
				VideoCapture1.ChromaKey_Color = VideoCapture6AX.SymeTixChromaColor.ckWhite;
			}

			// The streaming fields are only written when streaming is enabled.
			VideoCapture1.Network_Streaming_Enabled = this.cbNetworkStreaming.Checked;
			if (VideoCapture1.Network_Streaming_Enabled)
			{
				// When streaming reuses the main WMV settings, FillWMVSettings runs again here,
				// whatever output format was chosen above. The profile file name is still assigned
				// afterward.
				VideoCapture1.Network_Streaming_UseMain_WMV_Settings = this.rbNetworkStreamingUseMainWMVSettings.Checked;
				if (VideoCapture1.Network_Streaming_UseMain_WMV_Settings)
				{
					this.FillWMVSettings();
				}

				VideoCapture1.Network_Streaming_WMV_Profile_Filename = this.edNetworkStreamingWMVProfile.Text;
				// The maximum number of clients and the port must parse as integers.
				VideoCapture1.Network_Streaming_Maximum_Clients = Convert.ToInt32(this.edMaximumClients.Text);
				VideoCapture1.Network_Streaming_Network_Port = Convert.ToInt32(this.edNetworkPort.Text);
				VideoCapture1.Network_Streaming_Audio_Enabled = this.cbNetworkStreamingAudioEnabled.Checked;
			}

			VideoCapture1.Audio_CaptureFormat_UseBest = this.cbUseBestAudioInputFormat.Checked;
			VideoCapture1.Video_CaptureFormat_UseBest = this.cbUseBestVideoInputFormat.Checked;

			// VMR9, EVR or VR when checked. Any other state falls back to VMR7.
			if (this.rbVMR9.Checked)
			{
				VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrVMR9;
			}
			else if (this.rbEVR.Checked)
			{
				VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrEVR;
			}
			else if (this.rbVR.Checked)
			{
				VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrVR;
			}
			else
			{
				VideoCapture1.Video_Renderer = VideoCapture6AX.SymeTixVideoRenderer.vrVMR7;
			}

			VideoCapture1.Screen_Stretch = this.cbStretch.Checked;
			VideoCapture1.Video_Renderer_Deinterlace_UseDefault = this.cbDeinterlaceUseDefault.Checked;

			// The deinterlace mode is passed by combo text and only when an item is selected.
			if (this.cbDeinterlaceModes.SelectedIndex != -1)
			{
				VideoCapture1.Video_Renderer_Deinterlace_Mode = this.cbDeinterlaceModes.Text;
			}

			// The flag starts false, and resize or crop switches it on. When either option is
			// unchecked, its values are reset to 0 so earlier runs leave nothing behind.
			VideoCapture1.Video_ResizeOrCrop_Enabled = false;
			if (this.cbResize.Checked)
			{
				VideoCapture1.Video_ResizeOrCrop_Enabled = true;
				VideoCapture1.Video_Resize_NewWidth = Convert.ToInt32(this.edResizeWidth.Text);
				VideoCapture1.Video_Resize_NewHeight = Convert.ToInt32(this.edResizeHeight.Text);
				VideoCapture1.Video_Resize_LetterBox = this.cbResizeLetterbox.Checked;

				// Resize mode index 0 to 3 picks one of four modes. An unmatched index keeps the
				// earlier mode.
				switch (this.cbResizeMode.SelectedIndex)
				{
					case 0:
						VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.resFisheye;
						break;
					case 1:
						VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.resHelper;
						break;
					case 2:
						VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.resISRd1_2;
						break;
					case 3:
						VideoCapture1.Video_Resize_Mode = VideoCapture6AX.SymeTixResizeMode.resISRd1_4;
						break;
				}
			}
			else
			{
				VideoCapture1.Video_Resize_NewWidth = 0;
				VideoCapture1.Video_Resize_NewHeight = 0;
				VideoCapture1.Video_Resize_LetterBox = false;
			}

			if (this.cbCrop.Checked)
			{
				VideoCapture1.Video_ResizeOrCrop_Enabled = true;
				VideoCapture1.Video_Crop_Left = Convert.ToInt32(this.edCropLeft.Text);
				VideoCapture1.Video_Crop_Top = Convert.ToInt32(this.edCropTop.Text);
				VideoCapture1.Video_Crop_Right = Convert.ToInt32(this.edCropRight.Text);
				VideoCapture1.Video_Crop_Bottom = Convert.ToInt32(this.edCropBottom.Text);
			}
			else
			{
				VideoCapture1.Video_Crop_Left = 0;
				VideoCapture1.Video_Crop_Top = 0;
				VideoCapture1.Video_Crop_Right = 0;
				VideoCapture1.Video_Crop_Bottom = 0;
			}

			// Both no selection (-1) and the first item (0) pass an empty string. Only items from
			// index 1 onward are passed by name. The audio decoder below follows the same rule.
			if (this.cbMPEGVideoDecoder.SelectedIndex < 1)
			{
				VideoCapture1.MPEG_Video_Decoder = "";
			}
			else
			{
				VideoCapture1.MPEG_Video_Decoder = this.cbMPEGVideoDecoder.Text;
			}

			if (this.cbMPEGAudioDecoder.SelectedIndex < 1)
			{
				VideoCapture1.MPEG_Audio_Decoder = "";
			}
			else
			{
				VideoCapture1.MPEG_Audio_Decoder = this.cbMPEGAudioDecoder.Text;
			}

			// Full, half or quarter when checked. Any other state gives resDCQuarter.
			if (this.rbDVResFull.Checked)
			{
				VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.resFull;
			}
			else if (this.rbDVResHalf.Checked)
			{
				VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.resHalf;
			}
			else if (this.rbDVResQuarter.Checked)
			{
				VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.resQuarter;
			}
			else
			{
				VideoCapture1.DV_Decoder_Video_Resolution = VideoCapture6AX.TxVFDVVideoResolution.resDCQuarter;
			}

			// When motion detection is enabled, its settings come from
			// btMotDetUpdateSettings_Click, which is called with this handler's arguments.
			VideoCapture1.MotionDetection_Enabled = this.cbMotDetEnabled.Checked;
			if (VideoCapture1.MotionDetection_Enabled)
			{
				this.btMotDetUpdateSettings_Click(sender, e);
			}

			// AddAudioEffects is only called when audio effects are enabled.
			VideoCapture1.Audio_VU_Meters_Enabled = this.cbVUMeters.Checked;
			VideoCapture1.Audio_Effects_Enabled = this.cbAudioEffectsEnabled.Checked;
			if (VideoCapture1.Audio_Effects_Enabled)
			{
				this.AddAudioEffects();
			}

			// The combo index is cast straight to the PIP enum. An enum cast does no range check,
			// so index -1 is passed through as -1.
			VideoCapture1.PIP_Mode = (VideoCapture6AX.TxVFPIPMode)this.cbPIPMode.SelectedIndex;
			// Start runs only after every property above has been assigned.
			VideoCapture1.Start();
			// The streaming URL is read after Start, so the text box shows the value the control
			// reports once started.
			this.edNetworkURL.Text = VideoCapture1.Network_Streaming_URL;
		}
		#endregion

	}
}
