/*
 * Event handlers for a capture demo form that pass the user's choices to the VideoCapture1
 * component: audio volume, balance and codec dialogs, DirectShow filters, OSD layers, text and
 * graphic logos, motion detection, background and multi-screen display, WMV custom modes, colour
 * adjustments and zoom. Most handlers read control values at the moment of the event and forward
 * them at once, so the component holds the live state and the form controls hold the user's
 * pending input. Several features need a set-then-commit order: each value is assigned first, and
 * then an Update or Apply call is made. Lists on the form, lbFilters and lbOSDLayers, are kept in
 * step with the component's own collections, so an entry's position in the list box is also the
 * index used to address it.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace VideoCapture_VBNet_Demo
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Forwards the slider position unchanged on each scroll, so the slider's Minimum and
        /// Maximum set the range the component receives.
        /// </summary>
        private void tbAudioVolume_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Audio_OutputDevice_SetVolume(tbAudioVolume.Value);
        }

        private void tbAudioBalance_Scroll(object sender, System.EventArgs e)
        {
            // The balance is set straight from the slider value; the following getter call's
            // return value is not used.
            VideoCapture1.Audio_OutputDevice_SetBalance(tbAudioBalance.Value);
            VideoCapture1.Audio_OutputDevice_GetBalance();
        }

        private void btAudioSettings2_Click(object sender, System.EventArgs e)
        {
            // Tries the codec's main property page first and only falls back to the decoder page
            // when no main page exists; if neither exists the click does nothing.
            string filter = cbAudioCodecs2.Text;
            bool found = VideoCapture1.Audio_Codec_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
            if (found)
                VideoCapture1.Audio_Codec_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
            else
            {
                found = VideoCapture1.Audio_Codec_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                if (found)
                    VideoCapture1.Audio_Codec_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
            }
        }

        /// <summary>
        /// The chosen folder is only copied into the text box; nothing is sent to the component
        /// here, so the path takes effect wherever edScreenshotsFolder.Text is later read.
        /// </summary>
        private void btSelectScreenshotsFolder_Click(object sender, System.EventArgs e)
        {
            if (folderBrowserDialog1.ShowDialog() == DialogResult.OK)
                edScreenshotsFolder.Text = folderBrowserDialog1.SelectedPath;
        }

        /// <summary>
        /// Only the profile file path is stored in the text box; the profile itself is not loaded
        /// here.
        /// </summary>
        private void btSelectWMVProfileNetwork_Click(object sender, System.EventArgs e)
        {
            if (openFileDialog1.ShowDialog() == DialogResult.OK)
                edNetworkStreamingWMVProfile.Text = openFileDialog1.FileName;
        }

        private void btPause_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Pause();
        }

        private void btResume_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Resume();
        }

        /// <summary>
        /// The encoder name must be assigned before ShowDialog, because the dialog call takes no
        /// argument and works on whichever encoder the property names; with nothing selected both
        /// steps are skipped.
        /// </summary>
        private void btMPEGEncoderShowDialog_Click(object sender, System.EventArgs e)
        {
            if (cbMPEGEncoder.SelectedIndex != -1)
            {
                VideoCapture1.Video_CaptureDevice_InternalMPEGEncoder_Name = cbMPEGEncoder.Text;
                VideoCapture1.Video_CaptureDevice_InternalMPEGEncoder_ShowDialog();
            }
        }

        /// <summary>
        /// Compressed and uncompressed output exclude each other: the codec list and its settings
        /// button are usable only when uncompressed video is off, and decode-to-RGB only when it is
        /// on.
        /// </summary>
        private void cbUncVideo_CheckedChanged(object sender, System.EventArgs e)
        {
            cbVideoCodecs.Enabled = !cbUncVideo.Checked;
            btVideoSettings.Enabled = !cbUncVideo.Checked;
            cbDecodeToRGB.Enabled = cbUncVideo.Checked;
        }

        /// <summary>
        /// Enables the settings button when the filter has either a main or a decoder page; the
        /// non-short-circuit | runs both queries even when the first already returns true.
        /// </summary>
        private void cbFilters_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            if (cbFilters.SelectedIndex != -1)
            {
                string filter = cbFilters.Text;
                btFilterSettings.Enabled = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain) | VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
            }
        }

        /// <summary>
        /// Adds the filter to the component and to lbFilters together, so the list box mirrors the
        /// component's filter chain; adding the same filter twice gives two list entries.
        /// </summary>
        private void btFilterAdd_Click(object sender, System.EventArgs e)
        {
            if (cbFilters.SelectedIndex != -1)
            {
                VideoCapture1.Video_Filters_Add(cbFilters.Text);
                lbFilters.Items.Add(cbFilters.Text);
            }
        }

        /// <summary>
        /// Works on the combo box text with no selection check, so whatever text is showing is
        /// passed as the filter name; the main page is preferred over the decoder page.
        /// </summary>
        private void btFilterSettings_Click(object sender, System.EventArgs e)
        {
            string filter = cbFilters.Text;
            bool found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
            if (found)
                VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
            else
            {
                found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                if (found)
                    VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
            }
        }

        /// <summary>
        /// Same dialog check as for the combo box, but for the filter chosen in the list of added
        /// filters and driving btFilterSettings2.
        /// </summary>
        private void lbFilters_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            if (lbFilters.SelectedIndex != -1)
            {
                string filter = lbFilters.Text;
                btFilterSettings2.Enabled = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain) | VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
            }
        }

        /// <summary>
        /// Opens the settings page of a filter already added to the chain, preferring its main page
        /// and falling back to the decoder page.
        /// </summary>
        private void btFilterSettings2_Click(object sender, System.EventArgs e)
        {
            if (lbFilters.SelectedIndex != -1)
            {
                string filter = lbFilters.Text;
                bool found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
                if (found)
                    VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
                else
                {
                    found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                    if (found)
                        VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                }
            }
        }

        /// <summary>
        /// Removes by name from both the component and the list box; Items.Remove drops the first
        /// list entry equal to that text.
        /// </summary>
        private void btFilterDelete_Click(object sender, System.EventArgs e)
        {
            if (lbFilters.SelectedIndex != -1)
            {
                VideoCapture1.Video_Filters_Delete(lbFilters.Text);
                lbFilters.Items.Remove(lbFilters.Text);
            }
        }

        /// <summary>
        /// Clears the list box and the component's filters together so the two stay in step.
        /// </summary>
        private void btFilterDeleteAll_Click(object sender, System.EventArgs e)
        {
            lbFilters.Items.Clear();
            VideoCapture1.Video_Filters_Clear();
        }

        /// <summary>
        /// Reuses the logo checkbox handler so a transparency change takes the same path as
        /// toggling the graphic logo.
        /// </summary>
        private void tbGraphicLogoTransp_Scroll(object sender, System.EventArgs e)
        {
            cbGraphicLogo_CheckedChanged(sender, e);
        }

        /// <summary>
        /// Also routed through the logo checkbox handler, so a colour-key toggle takes that same
        /// path.
        /// </summary>
        private void cbGraphicLogoUseColorKey_CheckedChanged(object sender, System.EventArgs e)
        {
            cbGraphicLogo_CheckedChanged(sender, e);
        }

        /// <summary>
        /// The shared colorDialog1 is seeded with the panel's current colour so Cancel leaves the
        /// key unchanged; the panel colour is the stored value, and nothing is sent to the
        /// component here.
        /// </summary>
        private void pnGraphicLogoColorKey_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnGraphicLogoColorKey.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnGraphicLogoColorKey.BackColor = colorDialog1.Color;
        }

        /// <summary>
        /// Only calls OSD_Init; the layer handlers below make their own OSD calls and do not call
        /// it themselves.
        /// </summary>
        private void btOSDInit_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.OSD_Init();
        }

        private void btOSDDeinit_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.OSD_Destroy();
        }

        /// <summary>
        /// Clears the component's layers and the list box together so new layers start again at
        /// index 0.
        /// </summary>
        private void btOSDClearLayers_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.OSD_Layers_Clear();
            lbOSDLayers.Items.Clear();
        }

        /// <summary>
        /// The new layer's index is the list count before the add, so the list position always
        /// equals the layer index. Example: with two layers listed, index 2 is created and labelled
        /// "layer 3". Convert.ToInt32 throws FormatException on empty or non-numeric coordinates,
        /// and the list entry is then not added.
        /// </summary>
        private void btOSDLayerAdd_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.OSD_Layers_Create(lbOSDLayers.Items.Count, Convert.ToInt32(edOSDLayerLeft.Text), Convert.ToInt32(edOSDLayerTop.Text), Convert.ToInt32(edOSDLayerWidth.Text), Convert.ToInt32(edOSDLayerHeight.Text));
            lbOSDLayers.Items.Add("layer " + Convert.ToString(lbOSDLayers.Items.Count + 1));
        }

        /// <summary>
        /// The list box's selected index is used directly as the layer index, which holds because
        /// layers are created in list order.
        /// </summary>
        private void btOSDApplyLayer_Click(object sender, System.EventArgs e)
        {
            if (lbOSDLayers.SelectedIndex != -1)
                VideoCapture1.OSD_Layers_Apply(lbOSDLayers.SelectedIndex);
        }

        /// <summary>
        /// Only the file path is stored; the image is read later, when btOSDImageDraw is clicked.
        /// </summary>
        private void btOSDSelectImage_Click(object sender, System.EventArgs e)
        {
            if (openFileDialog2.ShowDialog() == DialogResult.OK)
                edOSDImageFilename.Text = openFileDialog2.FileName;
        }

        /// <summary>
        /// With the transparent-colour box checked, the key colour from pnOSDColorKey is passed
        /// through Get24bColorAsUInt and the transparent draw call is used; otherwise the image is
        /// drawn without a key.
        /// </summary>
        private void btOSDImageDraw_Click(object sender, System.EventArgs e)
        {
            if (lbOSDLayers.SelectedIndex != -1)
            {
                if (cbOSDImageTranspColor.Checked)
                    VideoCapture1.OSD_Layers_Draw_ImageFromFile_Trans(lbOSDLayers.SelectedIndex, edOSDImageFilename.Text, Convert.ToInt32(edOSDImageLeft.Text), Convert.ToInt32(edOSDImageTop.Text), Get24bColorAsUInt(pnOSDColorKey.BackColor));
                else
                {
                    VideoCapture1.OSD_Layers_Draw_ImageFromFile(lbOSDLayers.SelectedIndex, edOSDImageFilename.Text, Convert.ToInt32(edOSDImageLeft.Text), Convert.ToInt32(edOSDImageTop.Text));
                }
            }
        }

        /// <summary>
        /// The chosen font and colour are stored on edOSDText itself, which btOSDTextDraw later
        /// reads back, so the text box also shows the font and colour that will be drawn.
        /// </summary>
        private void btOSDSelectFont_Click(object sender, System.EventArgs e)
        {
            if (fontDialog1.ShowDialog() == DialogResult.OK)
            {
                edOSDText.Font = fontDialog1.Font;
                edOSDText.ForeColor = fontDialog1.Color;
            }
        }

        /// <summary>
        /// Font size is rounded to a whole number with Math.Round, which by default rounds halves
        /// to even: 10.5 gives 10, 11.5 gives 12.
        /// </summary>
        private void btOSDTextDraw_Click(object sender, System.EventArgs e)
        {
            if (lbOSDLayers.SelectedIndex != -1)
            {
                Font selFont = edOSDText.Font;
                Color selColor = edOSDText.ForeColor;
                VideoCapture1.OSD_Layers_Draw_Text(lbOSDLayers.SelectedIndex, Convert.ToInt32(edOSDTextLeft.Text), Convert.ToInt32(edOSDTextTop.Text), edOSDText.Text, selFont.Name, (int)Math.Round(selFont.Size), selFont.Bold, selFont.Italic, selFont.Underline, selFont.Strikeout, Get24bColorAsUInt(selColor), 255);
            }
        }

        /// <summary>
        /// The transparency is set and then Apply is called, so the new level reaches the selected
        /// layer without a separate Apply click.
        /// </summary>
        private void btOSDSetTransp_Click(object sender, System.EventArgs e)
        {
            if (lbOSDLayers.SelectedIndex != -1)
            {
                VideoCapture1.OSD_Layers_SetTransparency(lbOSDLayers.SelectedIndex, tbOSDTranspLevel.Value);
                VideoCapture1.OSD_Layers_Apply(lbOSDLayers.SelectedIndex);
            }
        }

        /// <summary>
        /// Index 0 is treated the same as no selection and keeps the settings button off; for any
        /// later entry the button is enabled when either property page exists.
        /// </summary>
        private void cbMPEGVideoDecoder_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            if (cbMPEGVideoDecoder.SelectedIndex < 1)
                btMPEGVidDecSetting.Enabled = false;
            else
            {
                string filter = cbMPEGVideoDecoder.Text;
                btMPEGVidDecSetting.Enabled = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain) | VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
            }
        }

        /// <summary>
        /// Same rule as the video decoder: entries from index 1 on may enable the settings button,
        /// index 0 never does.
        /// </summary>
        private void cbMPEGAudioDecoder_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            if (cbMPEGAudioDecoder.SelectedIndex < 1)
                btMPEGAudDecSettings.Enabled = false;
            else
            {
                string filter = cbMPEGAudioDecoder.Text;
                btMPEGAudDecSettings.Enabled = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain) | VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
            }
        }

        /// <summary>
        /// The &gt; 0 check matches the &lt; 1 rule used when enabling the button, so the handler
        /// still skips index 0 if it is called directly.
        /// </summary>
        private void btMPEGVidDecSetting_Click(object sender, System.EventArgs e)
        {
            if (cbMPEGVideoDecoder.SelectedIndex > 0)
            {
                string filter = cbMPEGVideoDecoder.Text;
                bool found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
                if (found)
                    VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
                else
                {
                    found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                    if (found)
                        VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                }
            }
        }

        /// <summary>
        /// Opens the audio decoder's main page, or its decoder page if there is no main page.
        /// </summary>
        private void btMPEGAudDecSettings_Click(object sender, System.EventArgs e)
        {
            if (cbMPEGAudioDecoder.SelectedIndex > 0)
            {
                string filter = cbMPEGAudioDecoder.Text;
                bool found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
                if (found)
                    VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppMain);
                else
                {
                    found = VideoCapture1.DirectShow_Filter_Has_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                    if (found)
                        VideoCapture1.DirectShow_Filter_Show_Dialog(filter, VideoCapture6AX.SymeTixPropertyPage.vfppDecoder);
                }
            }
        }

        /// <summary>
        /// Sends the capture origin and the mouse-cursor flag in one call; non-numeric coordinates
        /// throw before anything is sent.
        /// </summary>
        private void btScreenCaptureUpdate_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Capture_UpdateParameters(Convert.ToInt32(edScreenLeft.Text), Convert.ToInt32(edScreenTop.Text), cbScreenCapture_GrabMouseCursor.Checked);
        }

        /// <summary>
        /// Every call in this handler passes the same first argument, 17, so together they
        /// configure one text logo entry, and the final Update call applies them. The font comes
        /// from the shared fontDialog1, so it is the last font chosen there, including one chosen
        /// for OSD text. Convert.ToUInt32 throws OverflowException on negative coordinates before
        /// the cast to int.
        /// </summary>
        private void btTextLogoUpdateParams_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Video_Effects_Text_Logo_Plus(17, 0, 0, false, edTextLogo.Text, (int)Convert.ToUInt32(edTextLogoLeft.Text), (int)Convert.ToUInt32(edTextLogoTop.Text), fontDialog1.Font.Name, (int)Math.Round(fontDialog1.Font.Size), fontDialog1.Font.Bold, fontDialog1.Font.Italic, fontDialog1.Font.Underline, fontDialog1.Font.Strikeout, (int)Get24bColorAsUInt(fontDialog1.Color));
            // The combo boxes' SelectedIndex values are cast straight to the enums, so the item
            // order in each combo must match the enum's underlying values; an index of -1 would be
            // passed as -1.
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Text(17, cbTextLogoTranspBG.Checked, (int)Get24bColorAsUInt(pnTextLogoBGColor.BackColor), cbTextLogoVertical.Checked, cbTextLogoRightToLeft.Checked, (VideoCapture6AX.SymeTixTextAlign)cbTextLogoAlign.SelectedIndex, (VideoCapture6AX.SymeTixTextAntialiasingMode)cbTextLogoAntialiasing.SelectedIndex, (VideoCapture6AX.SymeTixTextDrawMode)cbTextLogoDrawMode.SelectedIndex);
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Rect(17, cbTextLogoUseRect.Checked, Convert.ToInt32(edTextLogoWidth.Text), Convert.ToInt32(edTextLogoHeight.Text));
            // When none of the 0, 90 or 180 degree buttons is checked, the rotation falls through
            // to 270 degrees.
            VideoCapture6AX.SymeTixTextRotationMode rotMode;
            if (rbTextLogoDegree0.Checked)
                rotMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree0;
            else if (rbTextLogoDegree90.Checked)
                rotMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree90;
            else if (rbTextLogoDegree180.Checked)
                rotMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree180;
            else
                rotMode = VideoCapture6AX.SymeTixTextRotationMode.vftrDegree270;
            // Falls back to flipping both ways when none of the other three flip buttons is
            // checked.
            VideoCapture6AX.SymeTixTextFlipMode flipMode;
            if (rbTextLogoFlipNone.Checked)
                flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfNone;
            else if (rbTextLogoFlipX.Checked)
                flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfVertical;
            else if (rbTextLogoFlipY.Checked)
                flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfHorizontal;
            else
                flipMode = VideoCapture6AX.SymeTixTextFlipMode.vftfHorizontalAndVertical;

            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Rotate(17, rotMode, flipMode);
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Gradient(17, cbTextLogoGradientEnabled.Checked, (VideoCapture6AX.SymeTixTextGradientMode)cbTextLogoGradMode.SelectedIndex, (int)Get24bColorAsUInt(pnTextLogoGradColor1.BackColor), (int)Get24bColorAsUInt(pnTextLogoGradColor2.BackColor));
            // Inner and outer sizes are parsed from text, so an empty or non-numeric box throws
            // FormatException, and this and the remaining parameter calls are then skipped.
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Effect(17, (VideoCapture6AX.SymeTixTextEffectMode)cbTextLogoEffectrMode.SelectedIndex, (int)Get24bColorAsUInt(pnTextLogoInnerColor.BackColor), (int)Get24bColorAsUInt(pnTextLogoOuterColor.BackColor), Convert.ToInt32(edTextLogoInnerSize.Text), Convert.ToInt32(edTextLogoOuterSize.Text));
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Shape(17, cbTextLogoShapeEnabled.Checked, (VideoCapture6AX.SymeTixTextShapeType)cbTextLogoShapeType.SelectedIndex, Convert.ToInt32(edTextLogoShapeLeft.Text), Convert.ToInt32(edTextLogoShapeTop.Text), Convert.ToInt32(edTextLogoShapeWidth.Text), Convert.ToInt32(edTextLogoShapeHeight.Text), (int)Get24bColorAsUInt(pnTextLogoShapeColor.BackColor));
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Transparency(17, tbTextLogoTransp.Value);
            // Update is called last, once every parameter is set; the checkbox decides whether the
            // logo is enabled.
            VideoCapture1.Video_Effects_Text_Logo_Plus_Parameters_Update(17, cbTextLogo.Checked);
        }


        /// <summary>
        /// Colour panels in this file seed colorDialog1 with their current colour before opening
        /// it, so Cancel keeps the old value; pnColorBG and pnOSDColorKey do not.
        /// </summary>
        private void pnTextLogoBGColor_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnTextLogoBGColor.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnTextLogoBGColor.BackColor = colorDialog1.Color;
        }

        private void pnTextLogoGradColor1_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnTextLogoGradColor1.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnTextLogoGradColor1.BackColor = colorDialog1.Color;
        }

        private void pnTextLogoGradColor2_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnTextLogoGradColor2.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnTextLogoGradColor2.BackColor = colorDialog1.Color;
        }

        private void pnTextLogoInnerColor_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnTextLogoInnerColor.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnTextLogoInnerColor.BackColor = colorDialog1.Color;
        }

        private void pnTextLogoOuterColor_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnTextLogoOuterColor.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnTextLogoOuterColor.BackColor = colorDialog1.Color;
        }

        private void pnTextLogoShapeColor_Click(object sender, System.EventArgs e)
        {
            colorDialog1.Color = pnTextLogoShapeColor.BackColor;
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnTextLogoShapeColor.BackColor = colorDialog1.Color;
        }

        /// <summary>
        /// The flip flag is set and then Screen_Update is called, so the change is applied at once.
        /// </summary>
        private void cbScreenFlipVertical_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Flip_Vertical = cbScreenFlipVertical.Checked;
            VideoCapture1.Screen_Update();
        }

        /// <summary>
        /// The horizontal flip also calls Screen_Update after setting the flag.
        /// </summary>
        private void cbScreenFlipHorizontal_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Flip_Horizontal = cbScreenFlipHorizontal.Checked;
            VideoCapture1.Screen_Update();
        }

        /// <summary>
        /// Every motion-detection property is assigned from the form and then
        /// MotionDetection_Update commits them as a set, so a change to any single control takes
        /// effect only on this click. The highlight colour is passed as the combo's raw index.
        /// Non-numeric interval or matrix sizes throw FormatException part way, leaving the earlier
        /// properties set but not updated.
        /// </summary>
        private void btMotDetUpdateSettings_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.MotionDetection_Enabled = cbMotDetEnabled.Checked;
            VideoCapture1.MotionDetection_Compare_Red = cbCompareRed.Checked;
            VideoCapture1.MotionDetection_Compare_Green = cbCompareGreen.Checked;
            VideoCapture1.MotionDetection_Compare_Blue = cbCompareBlue.Checked;
            VideoCapture1.MotionDetection_Compare_Greyscale = cbCompareGreyscale.Checked;
            VideoCapture1.MotionDetection_Highlight_Color = cbMotDetHLColor.SelectedIndex;
            VideoCapture1.MotionDetection_Highlight_Enabled = cbMotDetHLEnabled.Checked;
            VideoCapture1.MotionDetection_Highlight_Threshold = tbMotDetHLThreshold.Value;
            VideoCapture1.MotionDetection_FrameInterval = Convert.ToInt32(edMotDetFrameInterval.Text);
            VideoCapture1.MotionDetection_Matrix_Height = Convert.ToInt32(edMotDetMatrixHeight.Text);
            VideoCapture1.MotionDetection_Matrix_Width = Convert.ToInt32(edMotDetMatrixWidth.Text);
            VideoCapture1.MotionDetection_DropFrames_Enabled = cbMotDetDropFramesEnabled.Checked;
            VideoCapture1.MotionDetection_DropFrames_Threshold = tbMotDetDropFramesThreshold.Value;
            VideoCapture1.MotionDetection_Update();
        }

        /// <summary>
        /// Queries the device once per click and reports the result in a message box.
        /// </summary>
        private void btSignal_Click(object sender, System.EventArgs e)
        {
            if (VideoCapture1.Video_CaptureDevice_SignalPresent())
                MessageBox.Show("Signal present");
            else
            {
                MessageBox.Show("Signal not present");
            }
        }

        /// <summary>
        /// Each checkbox of a screen group sends all three current states for that screen, so any
        /// one change re-sends stretch and both flips. Screens 1, 2 and 3 map to indexes 0, 1 and
        /// 2.
        /// </summary>
        private void cbStretch1_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(0, cbStretch1.Checked, cbFlipHorizontal1.Checked, cbFlipVertical1.Checked);
        }

        private void cbFlipVertical1_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(0, cbStretch1.Checked, cbFlipHorizontal1.Checked, cbFlipVertical1.Checked);
        }

        private void cbFlipHorizontal1_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(0, cbStretch1.Checked, cbFlipHorizontal1.Checked, cbFlipVertical1.Checked);
        }

        /// <summary>
        /// Second display group, addressed by index 1.
        /// </summary>
        private void cbStretch2_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(1, cbStretch2.Checked, cbFlipHorizontal2.Checked, cbFlipVertical2.Checked);
        }

        private void cbFlipVertical2_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(1, cbStretch2.Checked, cbFlipHorizontal2.Checked, cbFlipVertical2.Checked);
        }

        private void cbFlipHorizontal2_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(1, cbStretch2.Checked, cbFlipHorizontal2.Checked, cbFlipVertical2.Checked);
        }

        /// <summary>
        /// Third display group, addressed by index 2.
        /// </summary>
        private void cbStretch3_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(2, cbStretch3.Checked, cbFlipHorizontal3.Checked, cbFlipVertical3.Checked);
        }

        private void cbFlipVertical3_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(2, cbStretch3.Checked, cbFlipHorizontal3.Checked, cbFlipVertical3.Checked);
        }

        private void cbFlipHorizontal3_CheckedChanged(object sender, System.EventArgs e)
        {
            VideoCapture1.MultiScreen_SetParameters(2, cbStretch3.Checked, cbFlipHorizontal3.Checked, cbFlipVertical3.Checked);
        }

        /// <summary>
        /// Unlike most panels here, the dialog is not seeded with the panel colour, so it opens
        /// with whatever colorDialog1 last held. On OK the colour goes to both the panel and the
        /// component.
        /// </summary>
        private void pnColorBG_Click(object sender, System.EventArgs e)
        {
            if (colorDialog1.ShowDialog() == DialogResult.OK)
            {
                pnColorBG.BackColor = colorDialog1.Color;
                VideoCapture1.Background_Color = colorDialog1.Color;
            }
        }

        /// <summary>
        /// The draw mode is assigned before the image is loaded from the file; when neither centre
        /// nor stretch is checked, tiling is used.
        /// </summary>
        private void btBGImageSet_Click(object sender, System.EventArgs e)
        {
            if (rbBGImageCenter.Checked)
                VideoCapture1.Background_Image_DrawMode = VideoCapture6AX.TxVFBGImageDrawMode.vfbgidmCenter;
            else if (rbBGImageStretch.Checked)
                VideoCapture1.Background_Image_DrawMode = VideoCapture6AX.TxVFBGImageDrawMode.vfbgidmStretch;
            else
            {
                VideoCapture1.Background_Image_DrawMode = VideoCapture6AX.TxVFBGImageDrawMode.vfbgidmTile;
            }
            VideoCapture1.Background_Image_SetFromFile(edBGImageFilename.Text);
        }

        private void btBGImageClear_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Background_Image_Clear();
        }

        /// <summary>
        /// Each mode enables only the inputs it uses: the two VBR modes use the bitrate only,
        /// constant bitrate adds the peak bitrate, and quality-based VBR uses quality alone. Any
        /// other index, such as -1, leaves the mode and the inputs as they were.
        /// </summary>
        private void cbWMVVideoMode_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            switch (cbWMVVideoMode.SelectedIndex)
            {
                case 0:
                    {
                        VideoCapture1.WMV_Custom_Video_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneVBRFile;
                        edWMVVideoBitrate.Enabled = true;
                        edWMVVideoPeakBitrate.Enabled = false;
                        edWMVVideoQuality.Enabled = false;
                        break;
                    }

                case 1:
                    {
                        VideoCapture1.WMV_Custom_Video_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneVBRFileAndScript;
                        edWMVVideoBitrate.Enabled = true;
                        edWMVVideoPeakBitrate.Enabled = false;
                        edWMVVideoQuality.Enabled = false;
                        break;
                    }

                case 2:
                    {
                        VideoCapture1.WMV_Custom_Video_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneConstantBitrateFile;
                        edWMVVideoBitrate.Enabled = true;
                        edWMVVideoPeakBitrate.Enabled = true;
                        edWMVVideoQuality.Enabled = false;
                        break;
                    }

                case 3:
                    {
                        VideoCapture1.WMV_Custom_Video_Mode = VideoCapture6AX.TxVFWMVStreamMode.vfwsmOneQualityBasedVBRFile;
                        edWMVVideoBitrate.Enabled = false;
                        edWMVVideoPeakBitrate.Enabled = false;
                        edWMVVideoQuality.Enabled = true;
                        break;
                    }
            }

            // The codec list is rebuilt after every mode change, even when the mode is unchanged,
            // by clearing it and adding items 0 through count minus 1; a count of 0 leaves it
            // empty.
            cbWMVVideoCodec.Items.Clear();
            int iCount = VideoCapture1.WMV_Custom_Video_Codecs_GetCount();
            for (int i = 0, loopTo = iCount - 1; i <= loopTo; i++)
                cbWMVVideoCodec.Items.Add(VideoCapture1.WMV_Custom_Video_Codecs_GetItem(i));
        }

        /// <summary>
        /// The format list is cleared first, so with no codec selected it stays empty; otherwise it
        /// is filled with the formats the component reports for the codec's name.
        /// </summary>
        private void cbWMVAudioCodec_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            cbWMVAudioFormat.Items.Clear();
            if (cbWMVAudioCodec.SelectedIndex != -1)
            {
                int iCount = VideoCapture1.WMV_Custom_Audio_Formats_GetCount(cbWMVAudioCodec.Text);
                for (int i = 0, loopTo = iCount - 1; i <= loopTo; i++)
                    cbWMVAudioFormat.Items.Add(VideoCapture1.WMV_Custom_Audio_Formats_GetItem(cbWMVAudioCodec.Text, i));
            }
        }

        /// <summary>
        /// Each colour slider sends its own effect with its own first argument, 11 through 14,
        /// along with the same 0, 0, true and empty string, and the effect type from the call. Note
        /// that tbDarkness is sent as a brightness effect.
        /// </summary>
        private void tbLightness_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Video_Effect_Ex(11, 0, 0, true, VideoCapture6AX.SymeTixEffectType.vfetMapLuminanceRange, tbLightness.Value, "");
        }

        private void tbSaturation_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Video_Effect_Ex(12, 0, 0, true, VideoCapture6AX.SymeTixEffectType.vfetSaturate, tbSaturation.Value, "");
        }

        private void tbContrast_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Video_Effect_Ex(13, 0, 0, true, VideoCapture6AX.SymeTixEffectType.vfetContrast, tbContrast.Value, "");
        }

        private void tbDarkness_Scroll(object sender, System.EventArgs e)
        {
            VideoCapture1.Video_Effect_Ex(14, 0, 0, true, VideoCapture6AX.SymeTixEffectType.vfetBrightness, tbDarkness.Value, "");
        }

        /// <summary>
        /// Only the panel colour changes; it is read as the key by btOSDImageDraw when the
        /// transparent option is checked.
        /// </summary>
        private void pnOSDColorKey_Click(object sender, System.EventArgs e)
        {
            if (colorDialog1.ShowDialog() == DialogResult.OK)
                pnOSDColorKey.BackColor = colorDialog1.Color;
        }

        /// <summary>
        /// Reads ten bands, 0 to 9, into the sliders with the same first argument, 1, in each call;
        /// a returned value outside a slider's Minimum to Maximum makes the Value setter throw
        /// ArgumentOutOfRangeException.
        /// </summary>
        private void btAudEqRefresh_Click(object sender, System.EventArgs e)
        {
            tbAudEq0.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 0);
            tbAudEq1.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 1);
            tbAudEq2.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 2);
            tbAudEq3.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 3);
            tbAudEq4.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 4);
            tbAudEq5.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 5);
            tbAudEq6.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 6);
            tbAudEq7.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 7);
            tbAudEq8.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 8);
            tbAudEq9.Value = VideoCapture1.Audio_Effects_Equalizer_Band_Get(1, 9);
        }

        /// <summary>
        /// Zoom and shift change by steps of 10 from their current values; this code applies no
        /// bounds.
        /// </summary>
        private void btZoomIn_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Zoom_Ratio = VideoCapture1.Screen_Zoom_Ratio + 10;
        }

        private void btZoomOut_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Zoom_Ratio = VideoCapture1.Screen_Zoom_Ratio - 10;
        }

        /// <summary>
        /// The down button lowers ShiftY by 10.
        /// </summary>
        private void btZoomShiftDown_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Zoom_ShiftY = VideoCapture1.Screen_Zoom_ShiftY - 10;
        }

        private void btZoomShiftLeft_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Zoom_ShiftX = VideoCapture1.Screen_Zoom_ShiftX - 10;
        }

        private void btZoomShiftRight_Click(object sender, System.EventArgs e)
        {
            VideoCapture1.Screen_Zoom_ShiftX = VideoCapture1.Screen_Zoom_ShiftX + 10;
        }
    }
}
