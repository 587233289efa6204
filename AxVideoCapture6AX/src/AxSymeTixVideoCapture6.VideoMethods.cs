/*
 * Exposes members of the wrapped ActiveX control through the AxSymeTixVideoCapture6 host class.
 * They cover right-to-left queries, capture device settings and adjustments, codec lists, video
 * effects and text logos, filter lists, renderer deinterlace modes and WMV custom audio codecs.
 * Each method has the same shape. It checks the ocx field and, when that field is null, throws
 * AxHost.InvalidActiveXStateException naming itself with the MethodInvoke kind. Otherwise it
 * forwards its arguments in the same order to the same-named member of ocx and returns that result
 * unchanged. No state is read here beyond ocx, and no method calls another, so the only ordering
 * required is that ocx be non-null before any call.
 */
namespace AxVideoCapture6AX
{
    using System;
    using System.Drawing.Design;
    using System.Windows.Forms;
    using System.ComponentModel.Design;

    public partial class AxSymeTixVideoCapture6 : AxHost
    {
        /// <summary>
        /// Returns the answer from ocx as is, with no conversion in the wrapper. Being virtual, a
        /// derived class can override it, and an override that does not call base skips the null
        /// guard below.
        /// </summary>
        public virtual bool UseRightToLeftReading()
        {
            // A null ocx means there is no object to forward to. Throwing here instead of
            // dereferencing turns what would be a NullReferenceException into an
            // AxHost.InvalidActiveXStateException that names the member.
            if ((this.ocx == null))
            {
                // The string matches the method name, so the exception tells which member was
                // invoked while ocx was null. Every method below passes its own name the same way,
                // so copying a method means updating this literal too.
                throw new AxHost.InvalidActiveXStateException("UseRightToLeftReading", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.UseRightToLeftReading();
        }

        /// <summary>
        /// Same guard-and-forward shape as UseRightToLeftReading, differing only in which ocx
        /// member is called.
        /// </summary>
        public virtual bool UseRightToLeftScrollBar()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("UseRightToLeftScrollBar", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.UseRightToLeftScrollBar();
        }

        /// <summary>
        /// Forwards isSubComponent without checking or storing it; any effect of the flag lives in
        /// ocx, and this file offers no way to read it back.
        /// </summary>
        public virtual void SetSubComponent(bool isSubComponent)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetSubComponent", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetSubComponent(isSubComponent);
        }

        /// <summary>
        /// The value reaches ocx unchanged; nothing in this file ties it to the host's own Visible
        /// property or design-mode state.
        /// </summary>
        public virtual void SetDesignVisible(bool value)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetDesignVisible", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetDesignVisible(value);
        }

        /// <summary>
        /// Returns the int from ocx without interpreting it, so callers that combine it with other
        /// flags get exactly the control's value.
        /// </summary>
        public virtual int DrawTextBiDiModeFlagsReadingOnly()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DrawTextBiDiModeFlagsReadingOnly", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.DrawTextBiDiModeFlagsReadingOnly();
        }

        /// <summary>
        /// Takes and returns nothing, so the only outcome this wrapper itself can produce is the
        /// exception when ocx is null.
        /// </summary>
        public virtual void InitiateAction()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("InitiateAction", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.InitiateAction();
        }

        /// <summary>
        /// Returns the boolean from ocx directly. It is not derived here from UseRightToLeftReading
        /// or UseRightToLeftScrollBar, so the three are queried independently.
        /// </summary>
        public virtual bool IsRightToLeft()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("IsRightToLeft", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.IsRightToLeft();
        }

        /// <summary>
        /// Nothing is cached in the wrapper, so each call asks ocx again for the count.
        /// </summary>
        public virtual int Video_CaptureDevice_FrameRates_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_FrameRates_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_FrameRates_GetCount();
        }

        /// <summary>
        /// index is forwarded unchanged with no range check here. For example, an index of -1, or
        /// one equal to the count just returned, still reaches ocx as is, and the outcome depends
        /// on ocx alone.
        /// </summary>
        public virtual string Video_CaptureDevice_FrameRates_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_FrameRates_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_FrameRates_GetItem(index);
        }

        /// <summary>
        /// As with the frame rate lookup, the index passes straight through, and the returned
        /// string is whatever ocx gives back.
        /// </summary>
        public virtual string Video_CaptureDevice_GetDeviceID(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_GetDeviceID", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_GetDeviceID(index);
        }

        /// <summary>
        /// Both parameters are ref, so C# requires the caller to assign dropped and notDropped
        /// before the call. If the null guard throws, they keep the caller's values.
        /// </summary>
        public virtual void Video_CaptureDevice_Get_DroppedFramesCountFromDevice(ref int dropped, ref int notDropped)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_Get_DroppedFramesCountFromDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Passing the caller's variables by ref lets ocx write into them directly, so no
            // copy-back step is needed after the call.
            this.ocx.Video_CaptureDevice_Get_DroppedFramesCountFromDevice(ref dropped, ref notDropped);
        }

        /// <summary>
        /// Boolean straight from ocx; no device state is cached or consulted by the wrapper.
        /// </summary>
        public virtual bool Video_CaptureDevice_HasInternalAudioOutput()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_HasInternalAudioOutput", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_HasInternalAudioOutput();
        }

        /// <summary>
        /// Returns nothing, so any outcome inside ocx is not reported back to the caller; only the
        /// null-ocx exception surfaces here.
        /// </summary>
        public virtual void Video_CaptureDevice_InternalMPEGEncoder_ShowDialog()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_InternalMPEGEncoder_ShowDialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_InternalMPEGEncoder_ShowDialog();
        }

        /// <summary>
        /// The boolean comes from ocx. Video_CaptureDevice_SettingsDialog_Show does not consult
        /// this method, so checking it first is left to the caller.
        /// </summary>
        public virtual bool Video_CaptureDevice_SettingsDialog_Exists()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_SettingsDialog_Exists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_SettingsDialog_Exists();
        }

        public virtual void Video_CaptureDevice_SettingsDialog_Show()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_SettingsDialog_Show", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_SettingsDialog_Show();
        }

        /// <summary>
        /// Each call queries ocx afresh, so polling it repeatedly reads a new answer each time
        /// rather than a stored one.
        /// </summary>
        public virtual bool Video_CaptureDevice_SignalPresent()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_SignalPresent", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_SignalPresent();
        }

        public virtual string Video_CaptureDevice_TV_Tuner_Name()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_TV_Tuner_Name", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_TV_Tuner_Name();
        }

        public virtual bool Video_CaptureDevice_VideoAdjust_GetRanges(VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int min, out int max, out int steppingDelta, out int @default, out bool auto)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_VideoAdjust_GetRanges", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The out arguments are passed through, so ocx assigns the caller's variables directly
            // with no intermediate copies.
            return this.ocx.Video_CaptureDevice_VideoAdjust_GetRanges(adjustType, out min, out max, out steppingDelta, out @default, out auto);
        }

        /// <summary>
        /// Identical to Video_CaptureDevice_VideoAdjust_GetRanges except that deviceName is added
        /// in front and forwarded as the first argument to ocx.
        /// </summary>
        public virtual bool PIP_Video_CaptureDevice_VideoAdjust_GetRanges(string deviceName, VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int min, out int max, out int steppingDelta, out int @default, out bool auto)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Video_CaptureDevice_VideoAdjust_GetRanges", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PIP_Video_CaptureDevice_VideoAdjust_GetRanges(deviceName, adjustType, out min, out max, out steppingDelta, out @default, out auto);
        }

        /// <summary>
        /// Fills param2 and auto from ocx through out parameters; the boolean result is the return
        /// value of ocx, not derived from either output.
        /// </summary>
        public virtual bool Video_CaptureDevice_VideoAdjust_GetValue(VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int param2, out bool auto)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_VideoAdjust_GetValue", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_VideoAdjust_GetValue(adjustType, out param2, out auto);
        }

        /// <summary>
        /// Counterpart of the wrapper above with deviceName in front; the remaining arguments shift
        /// one position, and the forwarding is otherwise identical.
        /// </summary>
        public virtual bool PIP_Video_CaptureDevice_VideoAdjust_GetValue(string deviceName, VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int param3, out bool auto)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Video_CaptureDevice_VideoAdjust_GetValue", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PIP_Video_CaptureDevice_VideoAdjust_GetValue(deviceName, adjustType, out param3, out auto);
        }

        /// <summary>
        /// No check against the min and max reported by the GetRanges wrapper happens here. A
        /// param2 outside that range is passed to ocx unchanged, and the boolean returned is the
        /// ocx result.
        /// </summary>
        public virtual bool Video_CaptureDevice_VideoAdjust_SetValue(VideoCapture6AX.SymeTixVideoCapAdjust adjustType, int param2, bool auto)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevice_VideoAdjust_SetValue", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_VideoAdjust_SetValue(adjustType, param2, auto);
        }

        /// <summary>
        /// Same as the SetValue wrapper above, with deviceName forwarded first; validation of
        /// deviceName, adjustType and param3 is left entirely to ocx.
        /// </summary>
        public virtual bool PIP_Video_CaptureDevice_VideoAdjust_SetValue(string deviceName, VideoCapture6AX.SymeTixVideoCapAdjust adjustType, int param3, bool auto)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Video_CaptureDevice_VideoAdjust_SetValue", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.PIP_Video_CaptureDevice_VideoAdjust_SetValue(deviceName, adjustType, param3, auto);
        }

        /// <summary>
        /// Codec count from ocx, read fresh on each call.
        /// </summary>
        public virtual int Video_Codecs_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codecs_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Codecs_GetCount();
        }

        /// <summary>
        /// index goes to ocx unchecked. If Video_Codecs_GetCount returned 3, passing 3 here still
        /// reaches ocx.
        /// </summary>
        public virtual string Video_Codecs_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codecs_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Codecs_GetItem(index);
        }

        /// <summary>
        /// name and pageType are forwarded without comparing name against Video_Codecs_GetItem
        /// results; any matching is done by ocx.
        /// </summary>
        public virtual bool Video_Codec_Has_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codec_Has_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Codec_Has_Dialog(name, pageType);
        }

        /// <summary>
        /// Nothing in the wrapper links this to Video_Codec_Has_Dialog, so calling it without
        /// checking that method first is not prevented here.
        /// </summary>
        public virtual void Video_Codec_Show_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Codec_Show_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Codec_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// The wrapper keeps no local list of effect IDs, so clearing needs no bookkeeping on this
        /// side.
        /// </summary>
        public virtual void Video_Effects_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Clear();
        }

        /// <summary>
        /// Many effect methods share a leading iD, startTime, stopTime and enabled group and
        /// forward it unchanged. This file never checks that startTime is below stopTime or that iD
        /// is unused, so any such rule lives in ocx.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_Blend(int iD, int startTime, int stopTime, bool enabled, int threshold1, int threshold2, double constants1, double constants2)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_Blend", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_Blend(iD, startTime, stopTime, enabled, threshold1, threshold2, constants1, constants2);
        }

        /// <summary>
        /// Forwards the shared group plus threshold in the order received.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_CAVT(int iD, int startTime, int stopTime, bool enabled, int threshold)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_CAVT", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_CAVT(iD, startTime, stopTime, enabled, threshold);
        }

        /// <summary>
        /// Only the shared iD, time span and enabled arguments are forwarded; this method takes no
        /// tuning values.
        /// </summary>
        public virtual void Video_Effects_Denoise_Mosquito(int iD, int startTime, int stopTime, bool enabled)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Denoise_Mosquito", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_Mosquito(iD, startTime, stopTime, enabled);
        }

        /// <summary>
        /// weight follows the shared group and is passed unchanged.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_Triangle(int iD, int startTime, int stopTime, bool enabled, int weight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_Triangle", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_Triangle(iD, startTime, stopTime, enabled, weight);
        }

        /// <summary>
        /// threshold and blurMode are plain ints, so no set of allowed blurMode values is enforced
        /// by the type system here.
        /// </summary>
        public virtual void Video_Effects_Denoise_Adaptive(int iD, int startTime, int stopTime, bool enabled, int threshold, int blurMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Denoise_Adaptive", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_Adaptive(iD, startTime, stopTime, enabled, threshold, blurMode);
        }

        /// <summary>
        /// Takes the time span and enabled flag but no tuning values.
        /// Video_Effects_Denoise_CAST_Params also takes an iD first, but the wrapper itself does
        /// not connect the two calls.
        /// </summary>
        public virtual void Video_Effects_Denoise_CAST(int iD, int startTime, int stopTime, bool enabled)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Denoise_CAST", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_CAST(iD, startTime, stopTime, enabled);
        }

        /// <summary>
        /// Forwards eleven ints positionally, with no time span or enabled flag. Because all are
        /// int, swapping two of them, such as blockWidth and blockHeight, compiles cleanly and
        /// reaches ocx in the wrong slots.
        /// </summary>
        public virtual void Video_Effects_Denoise_CAST_Params(int iD, int temporalDifferenceThreshold, int numberOfMotionPixelsThreshold, int strongEdgeThreshold, int blockWidth, int blockHeight, int edgePixelWeight, int nonEdgePixelWeight, int gaussianThresholdY, int gaussianThresholdUV, int historyWeight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Denoise_CAST_Params", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_CAST_Params(iD, temporalDifferenceThreshold, numberOfMotionPixelsThreshold, strongEdgeThreshold, blockWidth, blockHeight, edgePixelWeight, nonEdgePixelWeight, gaussianThresholdY, gaussianThresholdUV, historyWeight);
        }

        /// <summary>
        /// filename comes before iD here, unlike the text logo methods where iD leads. x and y are
        /// forwarded as given, with no bounds check.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo(string filename, int iD, int startTime, int stopTime, bool enabled, int x, int y)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo(filename, iD, startTime, stopTime, enabled, x, y);
        }

        /// <summary>
        /// Adds hBmp, transpLevel, colorKey and useColorKey to the picture logo arguments. hBmp is
        /// typed uint in this method.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo_Ex(string filename, int iD, int startTime, int stopTime, bool enabled, int x, int y, uint hBmp, int transpLevel, uint colorKey, bool useColorKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo_Ex", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo_Ex(filename, iD, startTime, stopTime, enabled, x, y, hBmp, transpLevel, colorKey, useColorKey);
        }

        /// <summary>
        /// Same argument order as Video_Effects_Picture_Logo_Ex. The only difference is that hBmp
        /// is an int rather than a uint, so a signed value can be passed without a cast.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo_ExI(string filename, int iD, int startTime, int stopTime, bool enabled, int x, int y, int hBmp, int transpLevel, uint colorKey, bool useColorKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo_ExI", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo_ExI(filename, iD, startTime, stopTime, enabled, x, y, hBmp, transpLevel, colorKey, useColorKey);
        }

        /// <summary>
        /// Passes the bare iD, with no regard to which effect method created it; the wrapper tracks
        /// no IDs.
        /// </summary>
        public virtual void Video_Effects_Remove(int iD)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Remove", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Remove(iD);
        }

        /// <summary>
        /// Seventeen arguments are forwarded in order. Colors are uint here, whereas
        /// Video_Effects_Text_Logo_Plus takes fontColor as int. So a value such as 0xFF000000,
        /// which is 4278190080 and above int.MaxValue, fits this method directly but needs an
        /// unchecked cast for the Plus one.
        /// </summary>
        public virtual void Video_Effects_Text_Logo(int iD, int startTime, int stopTime, bool enabled, string text, int x, int y, bool transparentBG, string fontName, int fontHeight, int fontWidth, bool fontBold, bool fontItalic, bool fontUnderline, bool fontStrikeOut, uint fontColor, uint bGColor)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo(iD, startTime, stopTime, enabled, text, x, y, transparentBG, fontName, fontHeight, fontWidth, fontBold, fontItalic, fontUnderline, fontStrikeOut, fontColor, bGColor);
        }

        /// <summary>
        /// Takes a single fontSize instead of separate height and width, and no background
        /// arguments. bGTransparent and bGColor appear instead in
        /// Video_Effects_Text_Logo_Plus_Parameters_Text, which takes an iD the same way.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus(int iD, int startTime, int stopTime, bool enabled, string text, int x, int y, string fontName, int fontSize, bool fontBold, bool fontItalic, bool fontUnderline, bool fontStrikeOut, int fontColor)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus(iD, startTime, stopTime, enabled, text, x, y, fontName, fontSize, fontBold, fontItalic, fontUnderline, fontStrikeOut, fontColor);
        }

        /// <summary>
        /// Each Parameters method below takes an iD and forwards one group of settings. The wrapper
        /// does not check that any logo with that iD exists.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Effect(int iD, VideoCapture6AX.SymeTixTextEffectMode mode, int innerColor, int outerColor, int innerSize, int outerSize)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Effect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Effect(iD, mode, innerColor, outerColor, innerSize, outerSize);
        }

        /// <summary>
        /// color1 and color2 are forwarded even when gradientEnabled is false; the wrapper does not
        /// skip or reset them.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Gradient(int iD, bool gradientEnabled, VideoCapture6AX.SymeTixTextGradientMode mode, int color1, int color2)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Gradient", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Gradient(iD, gradientEnabled, mode, color1, color2);
        }

        /// <summary>
        /// rectWidth and rectHeight reach ocx as given, including zero or negative values.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Rect(int iD, bool rectEnabled, int rectWidth, int rectHeight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Rect", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Rect(iD, rectEnabled, rectWidth, rectHeight);
        }

        /// <summary>
        /// Both modes are enum values forwarded without validation; an integer cast to the enum
        /// type that matches no named member still compiles and reaches ocx.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Rotate(int iD, VideoCapture6AX.SymeTixTextRotationMode rotationMode, VideoCapture6AX.SymeTixTextFlipMode flipMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Rotate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Rotate(iD, rotationMode, flipMode);
        }

        /// <summary>
        /// These x and y are separate from those given to Video_Effects_Text_Logo_Plus; the wrapper
        /// forwards them without combining them with any logo position.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Shape(int iD, bool shape_Enabled, VideoCapture6AX.SymeTixTextShapeType type_, int x, int y, int width, int height, int color)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Shape", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Shape(iD, shape_Enabled, type_, x, y, width, height, color);
        }

        /// <summary>
        /// bGColor is an int here but a uint in Video_Effects_Text_Logo, so the same color value
        /// may need a cast depending on which method receives it.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Text(int iD, bool bGTransparent, int bGColor, bool vertical, bool rightToLeft, VideoCapture6AX.SymeTixTextAlign align, VideoCapture6AX.SymeTixTextAntialiasingMode antialiasing, VideoCapture6AX.SymeTixTextDrawMode drawMode)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Text", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Text(iD, bGTransparent, bGColor, vertical, rightToLeft, align, antialiasing, drawMode);
        }

        /// <summary>
        /// No clamping happens in this wrapper; for example, 300 or -5 reaches ocx as is.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Transparency(int iD, int transparency)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Transparency", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Transparency(iD, transparency);
        }

        /// <summary>
        /// mask is forwarded without parsing, so any check of its format can only happen in ocx.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_DateTimeMode(int iD, bool enabled_, string mask)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_DateTimeMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_DateTimeMode(iD, enabled_, mask);
        }

        /// <summary>
        /// enabled is forwarded with iD, and the wrapper keeps no record of it.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Update(int iD, bool enabled)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Update", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Update(iD, enabled);
        }

        /// <summary>
        /// amount is a double and additionalParams a single string; neither is validated or parsed
        /// here, and effect is an enum value passed straight through.
        /// </summary>
        public virtual void Video_Effect_Ex(int iD, int startTime, int stopTime, bool enabled, VideoCapture6AX.SymeTixEffectType effect, double amount, string additionalParams)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Effect_Ex", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effect_Ex(iD, startTime, stopTime, enabled, effect, amount, additionalParams);
        }

        /// <summary>
        /// Returns the boolean from ocx. The wrapper keeps no list of names, so adding the same
        /// name twice is not prevented here.
        /// </summary>
        public virtual bool Video_Filters_Add(string name)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Filters_Add", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Filters_Add(name);
        }

        public virtual void Video_Filters_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Filters_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Filters_Clear();
        }

        /// <summary>
        /// The wrapper forwards name without looking it up, so any match against added filters
        /// happens inside ocx, which supplies the boolean result.
        /// </summary>
        public virtual bool Video_Filters_Delete(string name)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Filters_Delete", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Filters_Delete(name);
        }

        /// <summary>
        /// The wrapper does not require this to run before
        /// Video_Renderer_Deinterlace_Modes_GetCount or GetItem; any ordering among them rests with
        /// ocx.
        /// </summary>
        public virtual void Video_Renderer_Deinterlace_Modes_Fill()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_Fill", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Renderer_Deinterlace_Modes_Fill();
        }

        public virtual int Video_Renderer_Deinterlace_Modes_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Renderer_Deinterlace_Modes_GetCount();
        }

        /// <summary>
        /// index is forwarded without a range check against the count from the method above.
        /// </summary>
        public virtual string Video_Renderer_Deinterlace_Modes_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_Renderer_Deinterlace_Modes_GetItem(index);
        }

        /// <summary>
        /// Count of WMV custom audio codecs from ocx, read fresh on each call.
        /// </summary>
        public virtual int WMV_Custom_Audio_Codecs_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codecs_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Codecs_GetCount();
        }

        public virtual string WMV_Custom_Audio_Codecs_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codecs_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Codecs_GetItem(index);
        }

        /// <summary>
        /// codecName is forwarded unchanged; the wrapper does not check that it appears among the
        /// names returned by WMV_Custom_Audio_Codecs_GetItem.
        /// </summary>
        public virtual int WMV_Custom_Audio_Formats_GetCount(string codecName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Formats_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Formats_GetCount(codecName);
        }

        /// <summary>
        /// Both the codec name and the index go to ocx unchecked, so no index range per codecName
        /// is enforced here.
        /// </summary>
        public virtual string WMV_Custom_Audio_Formats_GetItem(string codecName, int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Formats_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.WMV_Custom_Audio_Formats_GetItem(codecName, index);
        }

        /// <summary>
        /// filename goes to ocx as given. No path check or file access happens in this wrapper, so
        /// any failure to write the file can only be reported by ocx.
        /// </summary>
        public virtual void WMV_Custom_Profile_Save_To_File(string filename)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Save_To_File", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.WMV_Custom_Profile_Save_To_File(filename);
        }
    }
}
