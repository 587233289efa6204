/*
 * Exposes part of the hosted ActiveX control's methods through the Windows Forms AxHost wrapper.
 * Each public virtual method first checks the ocx field and throws
 * AxHost.InvalidActiveXStateException, naming itself with ActiveXInvokeKind.MethodInvoke, when it
 * is null. Otherwise it forwards its arguments unchanged to the method of the same name on ocx and
 * returns that method's result as is. The wrapper keeps no state of its own: ocx is the only value
 * the methods share, and each call reads it afresh. Call order, checks on indexes, sizes and enum
 * values, and any list filling are left to the ocx.
 */
using System.Diagnostics.CodeAnalysis;
using System.Security;
using System.Windows.Forms;

namespace AxVideoCapture6AX
{
    public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// The four int arguments go to the ocx in left, top, width, height order, and the ocx's
        /// bool is returned unchanged. Nothing here checks that width or height are positive, so a
        /// rectangle such as (0, 0, 0, 0) reaches the ocx as given.
        /// </summary>
        public virtual bool PIP_Sources_Add_IPCamera(int outLeft, int outTop, int outWidth, int outHeight)
        {
            // Every method in this class uses this null test. Without it, a missing ActiveX object
            // would show up as a NullReferenceException rather than the AxHost state exception
            // that callers can catch by type.
            if ((this.ocx == null))
            {
                // The first argument is the literal method name and the second marks the failure
                // as a method call, so the exception's message points at this member. Renaming the
                // method without changing the string would leave the message naming the old
                // member.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Add_IPCamera", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // retVal only carries the ocx's answer back. The wrapper does not inspect it, so a
            // false from the ocx reaches the caller without any exception.
            bool retVal = this.ocx.PIP_Sources_Add_IPCamera(outLeft, outTop, outWidth, outHeight);
            return retVal;
        }

        /// <summary>
        /// This has the same rectangle contract as PIP_Sources_Add_IPCamera. All four values share
        /// the int type, so swapping two of them would compile and silently change the placement.
        /// </summary>
        public virtual bool PIP_Sources_Add_ScreenSource(int outLeft, int outTop, int outWidth, int outHeight)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Add_ScreenSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.PIP_Sources_Add_ScreenSource(outLeft, outTop, outWidth, outHeight);
            return retVal;
        }

        /// <summary>
        /// Returns nothing and takes nothing, so the only state it can change is what the ocx
        /// holds; this class keeps no copy of any blacklist.
        /// </summary>
        public virtual void DirectShow_Filters_Blacklist_Clear()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_Blacklist_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filters_Blacklist_Clear();
        }

        /// <summary>
        /// The GetCount and GetItem methods in this class cache nothing and query the ocx on every
        /// call. A loop over items therefore relies on the ocx's list staying the same between
        /// calls.
        /// </summary>
        public virtual int DirectShow_Filters_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.DirectShow_Filters_GetCount();
            return retVal;
        }

        /// <summary>
        /// index is passed without a range check, so the ocx decides what happens for an
        /// out-of-range index. A null string from the ocx is returned as null.
        /// </summary>
        public virtual string DirectShow_Filters_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.DirectShow_Filters_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Has no return value, so whatever it produces stays inside the ocx and must be read back
        /// through other ocx calls.
        /// </summary>
        public virtual void DirectShow_Filters_ProblemFilters_Fill()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filters_ProblemFilters_Fill();
        }

        /// <summary>
        /// The count is returned exactly as the ocx reports it; zero or any other value is not
        /// treated specially here.
        /// </summary>
        public virtual int DirectShow_Filters_ProblemFilters_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.DirectShow_Filters_ProblemFilters_GetCount();
            return retVal;
        }

        public virtual string DirectShow_Filters_ProblemFilters_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // As with DirectShow_Filters_GetItem, index goes straight through with no bounds
            // check.
            string retVal = this.ocx.DirectShow_Filters_ProblemFilters_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Neither argument is validated. A C# enum can hold any value of its underlying type, so a
        /// pageType cast from an undefined int also reaches the ocx unchanged.
        /// </summary>
        public virtual bool DirectShow_Filter_Has_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filter_Has_Dialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.DirectShow_Filter_Has_Dialog(name, pageType);
            return retVal;
        }

        /// <summary>
        /// No value is reserved here to mean an unknown name; whatever int the ocx returns for name
        /// is passed back.
        /// </summary>
        public virtual int DirectShow_Filter_Merit_Get(string name)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filter_Merit_Get", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.DirectShow_Filter_Merit_Get(name);
            return retVal;
        }

        /// <summary>
        /// merit is a signed int, so a caller holding an unsigned merit must cast it. For example,
        /// 2147483648u cast unchecked becomes -2147483648 before it reaches the ocx. The bool
        /// result is the ocx's own.
        /// </summary>
        public virtual bool DirectShow_Filter_Merit_Set(string name, int merit)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filter_Merit_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.DirectShow_Filter_Merit_Set(name, merit);
            return retVal;
        }

        /// <summary>
        /// Takes the same name and pageType as DirectShow_Filter_Has_Dialog but reports nothing
        /// back. In this class, Has_Dialog is the only way to learn beforehand whether a dialog
        /// exists.
        /// </summary>
        public virtual void DirectShow_Filter_Show_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filter_Show_Dialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filter_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// Duration_Frames, Duration_Time and Duration_TimeS each make their own ocx call, and
        /// nothing combines them into one snapshot.
        /// </summary>
        public virtual int Duration_Frames()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Duration_Frames", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Duration_Frames();
            return retVal;
        }

        public virtual int Duration_Time()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Duration_Time", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The int is returned without any unit conversion, so its unit is whatever the ocx
            // uses.
            int retVal = this.ocx.Duration_Time();
            return retVal;
        }

        public virtual int Duration_TimeS()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Duration_TimeS", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This is a separate ocx entry point from Duration_Time, and no arithmetic here
            // relates the two results.
            int retVal = this.ocx.Duration_TimeS();
            return retVal;
        }

        public virtual bool DV_Available()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DV_Available", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // DV_SendCommand does not consult this result. A caller that wants to avoid commands
            // when this is false has to check it first.
            bool retVal = this.ocx.DV_Available();
            return retVal;
        }

        /// <summary>
        /// cmdID is forwarded as is, including undefined enum values. Apart from the null-ocx case,
        /// this method's own code raises no error, so the bool is the ocx's only way to report
        /// failure here.
        /// </summary>
        public virtual bool DV_SendCommand(VideoCapture6AX.TxVFDVCommand cmdID)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DV_SendCommand", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.DV_SendCommand(cmdID);
            return retVal;
        }

        /// <summary>
        /// The three Filter_ checks each return the ocx's bool directly and cache nothing, so
        /// asking again repeats the ocx call.
        /// </summary>
        public virtual bool Filter_Exists_Matroska_Muxer()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Exists_Matroska_Muxer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Filter_Exists_Matroska_Muxer();
            return retVal;
        }

        public virtual bool Filter_Supported_EVR()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Supported_EVR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Filter_Supported_EVR();
            return retVal;
        }

        public virtual bool Filter_Supported_VMR9()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Filter_Supported_VMR9", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Filter_Supported_VMR9();
            return retVal;
        }

        /// <summary>
        /// Frame_GetCurrentH returns uint and Frame_GetCurrentI returns int, so mixing them needs a
        /// conversion. For example, a uint of 3000000000 cast unchecked to int becomes -1294967296.
        /// </summary>
        public virtual uint Frame_GetCurrentH()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Frame_GetCurrentH", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            uint retVal = this.ocx.Frame_GetCurrentH();
            return retVal;
        }

        public virtual int Frame_GetCurrentI()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Frame_GetCurrentI", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Frame_GetCurrentI();
            return retVal;
        }

        /// <summary>
        /// filename, format and quality are forwarded unchecked. Any limit on quality is the ocx's,
        /// and a null filename is passed as null.
        /// </summary>
        public virtual void Frame_Save(string filename, VideoCapture6AX.SymeTixImageFormat format, int quality)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Frame_Save", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Frame_Save(filename, format, quality);
        }

        /// <summary>
        /// All six parameters are ref, so values the ocx assigns end up in the caller's variables.
        /// C# requires them to be definitely assigned before the call, and those starting values
        /// are what the ocx receives.
        /// </summary>
        public virtual void Get_FramesCountAndTime(ref int frames, ref int d, ref int h, ref int m, ref int s, ref int ms)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Get_FramesCountAndTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The ref arguments keep the declared order. They are all int, so a swapped pair would
            // compile and exchange the two values.
            this.ocx.Get_FramesCountAndTime(ref frames, ref d, ref h, ref m, ref s, ref ms);
        }

        /// <summary>
        /// With no arguments, this call can act only on state the ocx already holds, so anything it
        /// depends on must be set through other calls beforehand.
        /// </summary>
        public virtual void MotionDetection_Update()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MotionDetection_Update", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MotionDetection_Update();
        }

        /// <summary>
        /// X and Y come from two separate ocx calls. A pair read one after the other can belong to
        /// different moments if the position changes in between.
        /// </summary>
        public virtual int Mouse_GetCursorPositionX()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Mouse_GetCursorPositionX", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Mouse_GetCursorPositionX();
            return retVal;
        }

        public virtual int Mouse_GetCursorPositionY()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Mouse_GetCursorPositionY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Mouse_GetCursorPositionY();
            return retVal;
        }

        /// <summary>
        /// screenHandle is a uint, so a handle held as an IntPtr must be converted by the caller
        /// first. width and height are forwarded without checks.
        /// </summary>
        public virtual void MultiScreen_AddScreen(uint screenHandle, int width, int height)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultiScreen_AddScreen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_AddScreen(screenHandle, width, height);
        }

        /// <summary>
        /// This class keeps no list of added screens or their ids, so clearing affects only what
        /// the ocx holds.
        /// </summary>
        public virtual void MultiScreen_Clear()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultiScreen_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_Clear();
        }

        /// <summary>
        /// Nothing here links iD to the screenHandle given to MultiScreen_AddScreen; the ocx
        /// defines how added screens map to ids.
        /// </summary>
        public virtual void MultiScreen_SetParameters(int iD, bool stretch, bool flipHorizontal, bool flipVertical)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultiScreen_SetParameters", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_SetParameters(iD, stretch, flipHorizontal, flipVertical);
        }

        /// <summary>
        /// Uses the same iD as MultiScreen_SetParameters. The new size is not stored in this class,
        /// so only the ocx keeps it.
        /// </summary>
        public virtual void MultiScreen_UpdateSize(int iD, int width, int height)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultiScreen_UpdateSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_UpdateSize(iD, width, height);
        }

        /// <summary>
        /// iP and mask are strings passed without parsing, so any address or mask format check
        /// happens in the ocx. The blocked flag is the one argument shared by all three
        /// Network_Streaming_Access methods.
        /// </summary>
        public virtual bool Network_Streaming_Access_AddItem(string iP, string mask, bool blocked)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Network_Streaming_Access_AddItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Network_Streaming_Access_AddItem(iP, mask, blocked);
            return retVal;
        }

        /// <summary>
        /// index and blocked are forwarded together. An index taken from a count read with one
        /// blocked value carries no meaning here for the other value.
        /// </summary>
        public virtual bool Network_Streaming_Access_DeleteItem(int index, bool blocked)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Network_Streaming_Access_DeleteItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Network_Streaming_Access_DeleteItem(index, blocked);
            return retVal;
        }

        public virtual int Network_Streaming_Access_GetCount(bool blocked)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Network_Streaming_Access_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The count is read from the ocx for the given blocked flag and not cached.
            int retVal = this.ocx.Network_Streaming_Access_GetCount(blocked);
            return retVal;
        }

        /// <summary>
        /// Returns the ocx's double unchanged. iD is the same kind of effect identifier that the
        /// other Audio_Effects methods take as their first argument.
        /// </summary>
        public virtual double Audio_Effects_DynamicAmplify_GetCurrentAmp(int iD)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DynamicAmplify_GetCurrentAmp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            double retVal = this.ocx.Audio_Effects_DynamicAmplify_GetCurrentAmp(iD);
            return retVal;
        }

        /// <summary>
        /// The six arguments are forwarded in order. delayAmp and delay are adjacent ints, so
        /// swapping them compiles and the ocx receives the wrong values.
        /// </summary>
        public virtual void Audio_Effects_EchoDelay(int iD, int delayAmp, int delay, bool highpass, bool killMain, int numDelays)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_EchoDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_EchoDelay(iD, delayAmp, delay, highpass, killMain, numDelays);
        }

        /// <summary>
        /// None of the effect configuration methods in this class calls this one, so enabling or
        /// disabling an iD is always a separate call.
        /// </summary>
        public virtual void Audio_Effects_Enable(int iD, bool enable)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Enable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Enable(iD, enable);
        }

        /// <summary>
        /// fFTSize is an enum passed as is, including values outside its defined members, together
        /// with the separate flag.
        /// </summary>
        public virtual void Audio_Effects_Equalizer(int iD, VideoCapture6AX.TxVFFFTSize fFTSize, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer(iD, fFTSize, separate);
        }

        /// <summary>
        /// The band value is read from the ocx for one iD and index, and index is not range-checked
        /// here.
        /// </summary>
        public virtual int Audio_Effects_Equalizer_Band_Get(int iD, int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Band_Get", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Audio_Effects_Equalizer_Band_Get(iD, index);
            return retVal;
        }

        public virtual void Audio_Effects_Equalizer_Band_Set(int iD, int index, int value)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Band_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The value is sent to the ocx and not kept here, so reading it back needs
            // Audio_Effects_Equalizer_Band_Get.
            this.ocx.Audio_Effects_Equalizer_Band_Set(iD, index, value);
        }

        public virtual int Audio_Effects_Equalizer_Presets_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Presets_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The preset list is read with no iD, while Audio_Effects_Equalizer_Preset_Set takes
            // one; the same names are offered for every iD.
            int retVal = this.ocx.Audio_Effects_Equalizer_Presets_GetCount();
            return retVal;
        }

        public virtual string Audio_Effects_Equalizer_Presets_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Presets_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // In this class, the only link between preset names and
            // Audio_Effects_Equalizer_Preset_Set is the string this method returns.
            string retVal = this.ocx.Audio_Effects_Equalizer_Presets_GetItem(index);
            return retVal;
        }

        public virtual void Audio_Effects_Equalizer_Preset_Set(int iD, string name)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Preset_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // name is matched by the ocx, not here, so a name that is not in the preset list still
            // reaches the ocx.
            this.ocx.Audio_Effects_Equalizer_Preset_Set(iD, name);
        }

        public virtual void Audio_Effects_Flanger(int iD, double delay, double frequency, bool phaseInvert, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Flanger", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // delay and frequency are doubles forwarded at full precision with no unit conversion.
            this.ocx.Audio_Effects_Flanger(iD, delay, frequency, phaseInvert, separate);
        }

        public virtual void Audio_Effects_HighPass(int iD, int cutoff, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_HighPass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // HighPass, LowPass and Notch all take (iD, cutoff, separate) and differ only in which
            // ocx method they call.
            this.ocx.Audio_Effects_HighPass(iD, cutoff, separate);
        }

        public virtual void Audio_Effects_LowPass(int iD, int cutoff, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_LowPass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_LowPass(iD, cutoff, separate);
        }

        public virtual void Audio_Effects_Notch(int iD, int cutoff, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Notch", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Notch(iD, cutoff, separate);
        }

        /// <summary>
        /// frequency, gain and q are all doubles, so the compiler cannot catch them being passed in
        /// the wrong order.
        /// </summary>
        public virtual void Audio_Effects_ParametricEQ(int iD, double frequency, double gain, double q, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_ParametricEQ", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_ParametricEQ(iD, frequency, gain, q, separate);
        }

        /// <summary>
        /// invert and separate are both bools, so swapping them compiles and changes the meaning.
        /// </summary>
        public virtual void Audio_Effects_PhaseInvert(int iD, bool invert, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_PhaseInvert", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PhaseInvert(iD, invert, separate);
        }

        /// <summary>
        /// Eight arguments of mixed int, double and bool types are forwarded one to one. depth,
        /// dryWetRatio and feedback are adjacent ints, so their order has to be kept by the caller.
        /// </summary>
        public virtual void Audio_Effects_Phaser(int iD, int depth, int dryWetRatio, int feedback, double frequency, bool separate, int stages, double startPhase)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Phaser", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Phaser(iD, depth, dryWetRatio, feedback, frequency, separate, stages, startPhase);
        }

        /// <summary>
        /// Takes an fFTSize enum like Audio_Effects_Equalizer, plus int pitch and quality, all
        /// passed without checks.
        /// </summary>
        public virtual void Audio_Effects_PitchScale(int iD, VideoCapture6AX.TxVFFFTSize fFTSize, int pitch, int quality, bool separate)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_PitchScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PitchScale(iD, fFTSize, pitch, quality, separate);
        }

        /// <summary>
        /// Takes only iD and pitch and does not go through Audio_Effects_PitchScale; each calls its
        /// own ocx method.
        /// </summary>
        public virtual void Audio_Effects_PitchShift(int iD, int pitch)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_PitchShift", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PitchShift(iD, pitch);
        }

        /// <summary>
        /// channel is a byte, so the type itself limits it to 0 through 255 before the ocx sees it.
        /// </summary>
        public virtual void Audio_Effects_SetCurrentChannel(int iD, byte channel)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_SetCurrentChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_SetCurrentChannel(iD, channel);
        }

        public virtual void Audio_Effects_Sound3D(int iD, int volume)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Sound3D", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // volume is forwarded without clamping.
            this.ocx.Audio_Effects_Sound3D(iD, volume);
        }

        public virtual void Audio_Effects_Tempo(int iD, int tempo)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Tempo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Tempo(iD, tempo);
        }

        /// <summary>
        /// TrebleEnhancer and TrueBass both take (iD, frequency, separate, volume), with volume
        /// after the bool.
        /// </summary>
        public virtual void Audio_Effects_TrebleEnhancer(int iD, int frequency, bool separate, int volume)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_TrebleEnhancer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_TrebleEnhancer(iD, frequency, separate, volume);
        }

        public virtual void Audio_Effects_TrueBass(int iD, int frequency, bool separate, int volume)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_TrueBass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_TrueBass(iD, frequency, separate, volume);
        }

        public virtual int Audio_OutputDevices_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevices_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Like the other GetCount methods, this reads a fresh value from the ocx each time.
            int retVal = this.ocx.Audio_OutputDevices_GetCount();
            return retVal;
        }

        public virtual string Audio_OutputDevices_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevices_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is passed unchecked, so an invalid index is handled by the ocx.
            string retVal = this.ocx.Audio_OutputDevices_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// The balance and volume getters take no device argument, so the ocx alone decides which
        /// output device they refer to.
        /// </summary>
        public virtual int Audio_OutputDevice_GetBalance()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevice_GetBalance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Audio_OutputDevice_GetBalance();
            return retVal;
        }

        public virtual int Audio_OutputDevice_GetVolume()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevice_GetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Audio_OutputDevice_GetVolume();
            return retVal;
        }

        public virtual void Audio_OutputDevice_SetBalance(int balance)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevice_SetBalance", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The int is sent unchanged, and no read-back through Audio_OutputDevice_GetBalance is
            // done to confirm it.
            this.ocx.Audio_OutputDevice_SetBalance(balance);
        }

        public virtual void Audio_OutputDevice_SetVolume(int volume)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevice_SetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // volume is not clamped here and is not read back through
            // Audio_OutputDevice_GetVolume.
            this.ocx.Audio_OutputDevice_SetVolume(volume);
        }

        public virtual void Background_Image_Clear()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Background_Image_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Background_Image_Clear();
        }

        /// <summary>
        /// A missing or unreadable file is not checked here. It can only show up as the ocx's false
        /// result or as an error raised by the ocx.
        /// </summary>
        public virtual bool Background_Image_SetFromFile(string filename)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Background_Image_SetFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Background_Image_SetFromFile(filename);
            return retVal;
        }

        /// <summary>
        /// Duplicate names are not filtered by this wrapper; each call passes its filter string
        /// straight to the ocx.
        /// </summary>
        public virtual void DirectShow_Filters_Blacklist_Add(string filter)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DirectShow_Filters_Blacklist_Add", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DirectShow_Filters_Blacklist_Add(filter);
        }

        public virtual int Audio_CaptureDevices_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevices_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Audio_CaptureDevices_GetCount();
            return retVal;
        }

        public virtual string Audio_CaptureDevices_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevices_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is passed unchecked, and a null result from the ocx is returned as null.
            string retVal = this.ocx.Audio_CaptureDevices_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Formats_Fill and Lines_Fill return nothing, and this class's Formats and Lines count and
        /// item methods never call them. Any filling therefore has to be triggered by the caller.
        /// </summary>
        public virtual void Audio_CaptureDevice_Formats_Fill()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Formats_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_CaptureDevice_Formats_Fill();
        }

        public virtual int Audio_CaptureDevice_Formats_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Formats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Audio_CaptureDevice_Formats_GetCount();
            return retVal;
        }

        public virtual string Audio_CaptureDevice_Formats_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Formats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index goes straight to the ocx with no bounds check.
            string retVal = this.ocx.Audio_CaptureDevice_Formats_GetItem(index);
            return retVal;
        }

        public virtual void Audio_CaptureDevice_Lines_Fill()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Lines_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_CaptureDevice_Lines_Fill();
        }

        public virtual int Audio_CaptureDevice_Lines_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Lines_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Audio_CaptureDevice_Lines_GetCount();
            return retVal;
        }

        public virtual string Audio_CaptureDevice_Lines_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Lines_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index goes straight to the ocx, and the result is returned without any check.
            string retVal = this.ocx.Audio_CaptureDevice_Lines_GetItem(index);
            return retVal;
        }

        public virtual bool Audio_CaptureDevice_SettingsDialog_Exists()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_SettingsDialog_Exists", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Audio_CaptureDevice_SettingsDialog_Exists();
            return retVal;
        }

        /// <summary>
        /// Exists and Show are separate ocx calls, and Show does not check Exists first.
        /// </summary>
        public virtual void Audio_CaptureDevice_SettingsDialog_Show()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_SettingsDialog_Show", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_CaptureDevice_SettingsDialog_Show();
        }

        /// <summary>
        /// volume and autoGain are sent together in one call, and the bool result comes from the
        /// ocx.
        /// </summary>
        public virtual bool Audio_CaptureDevice_SetVolume(int volume, bool autoGain)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_SetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Audio_CaptureDevice_SetVolume(volume, autoGain);
            return retVal;
        }

        public virtual int Audio_Codecs_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The codec count comes straight from the ocx and is not cached, so each call repeats
            // the query.
            int retVal = this.ocx.Audio_Codecs_GetCount();
            return retVal;
        }
    }
}
