/*
 * Wraps the VideoCapture6AX ActiveX control for Windows Forms: every public method forwards its
 * arguments unchanged to the control's ISymeTixVideoCapture6 interface and returns the control's
 * result unchanged. Each one first checks the ocx field and throws if it is still null.
 * AttachInterfaces fills ocx from GetOcx, and CreateSink connects an event multicaster to the
 * control's event interface so that COM events can reach the On... events. The internal
 * RaiseOnOn... methods pass each event's sender and arguments to whatever handlers are subscribed.
 * Failures in attaching, sinking and detaching are all swallowed, so problems show up later as
 * exceptions on method calls or as events that never arrive.
 */
using System;
using AxHost = System.Windows.Forms.AxHost;
using VideoCapture6AX;

namespace AxVideoCapture6AX
{
    public partial class AxSymeTixVideoCapture6 : AxHost 
    {
        
        /// <summary>
        /// The wrapper converts and clamps nothing, so the range and meaning of the balance and
        /// volume integers are whatever the control defines. A value read here can be handed back
        /// to the matching setter without change.
        /// </summary>
        public virtual int Audio_OutputDevice_GetBalance()
        {
            // Every method in this file uses this same guard. If AttachInterfaces has not run, or
            // its cast failed, ocx is null, and the call fails with InvalidActiveXStateException.
            // The exception carries the method's own name and MethodInvoke, so the caller can see
            // which call was made too early.
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Audio_OutputDevice_GetBalance", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Audio_OutputDevice_GetBalance();
        }
        public virtual int Audio_OutputDevice_GetVolume()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Audio_OutputDevice_GetVolume", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Audio_OutputDevice_GetVolume();
        }
        /// <summary>
        /// No range check is made on balance here. An out-of-range value is handled, or rejected,
        /// only by the control.
        /// </summary>
        public virtual void Audio_OutputDevice_SetBalance(int balance)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Audio_OutputDevice_SetBalance", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.Audio_OutputDevice_SetBalance(balance);
        }
        public virtual void Audio_OutputDevice_SetVolume(int volume)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Audio_OutputDevice_SetVolume", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.Audio_OutputDevice_SetVolume(volume);
        }
        /// <summary>
        /// Clears whatever background image the control holds. The wrapper keeps no copy of the
        /// image, so there is nothing to reset on this side.
        /// </summary>
        public virtual void Background_Image_Clear()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Background_Image_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.Background_Image_Clear();
        }
        /// <summary>
        /// The wrapper does not check filename, so an empty or missing path is left to the control.
        /// The bool it returns is the control's own success flag.
        /// </summary>
        public virtual bool Background_Image_SetFromFile(string filename)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Background_Image_SetFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Background_Image_SetFromFile(filename);
        }
        /// <summary>
        /// The blacklist is kept inside the control. The wrapper does no duplicate or null check on
        /// filter, and Clear removes entries only through the control.
        /// </summary>
        public virtual void DirectShow_Filters_Blacklist_Add(string filter)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_Blacklist_Add", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.DirectShow_Filters_Blacklist_Add(filter);
        }
        public virtual void DirectShow_Filters_Blacklist_Clear()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_Blacklist_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.DirectShow_Filters_Blacklist_Clear();
        }
        /// <summary>
        /// GetCount and GetItem simply forward. The wrapper never compares index with the count, so
        /// a negative or too-large index is handled by the control.
        /// </summary>
        public virtual int DirectShow_Filters_GetCount()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filters_GetCount();
        }
        public virtual string DirectShow_Filters_GetItem(int index)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filters_GetItem(index);
        }
        /// <summary>
        /// The wrapper imposes no order between Fill and the ProblemFilters GetCount and GetItem
        /// calls below. Each call forwards on its own, and any list state lives in the control.
        /// </summary>
        public virtual void DirectShow_Filters_ProblemFilters_Fill()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_Fill", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.DirectShow_Filters_ProblemFilters_Fill();
        }
        public virtual int DirectShow_Filters_ProblemFilters_GetCount()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filters_ProblemFilters_GetCount();
        }
        /// <summary>
        /// As with DirectShow_Filters_GetItem, index is passed through without a bounds check
        /// against DirectShow_Filters_ProblemFilters_GetCount.
        /// </summary>
        public virtual string DirectShow_Filters_ProblemFilters_GetItem(int index)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filters_ProblemFilters_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filters_ProblemFilters_GetItem(index);
        }
        /// <summary>
        /// pageType is passed unchanged, so a value outside the SymeTixPropertyPage members reaches
        /// the control as an int.
        /// </summary>
        public virtual bool DirectShow_Filter_Has_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Has_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filter_Has_Dialog(name, pageType);
        }
        /// <summary>
        /// Merit values pass straight through in both directions. The setter's bool is the
        /// control's result and is not checked or cached here.
        /// </summary>
        public virtual int DirectShow_Filter_Merit_Get(string name)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Merit_Get", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filter_Merit_Get(name);
        }
        public virtual bool DirectShow_Filter_Merit_Set(string name, int merit)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Merit_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DirectShow_Filter_Merit_Set(name, merit);
        }
        /// <summary>
        /// pageType is passed through unchanged, as in DirectShow_Filter_Has_Dialog. The wrapper
        /// does not call Has_Dialog first, so showing a page the filter lacks is left to the
        /// control.
        /// </summary>
        public virtual void DirectShow_Filter_Show_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DirectShow_Filter_Show_Dialog", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.DirectShow_Filter_Show_Dialog(name, pageType);
        }
        /// <summary>
        /// Duration_Frames, Duration_Time and Duration_TimeS are three separate calls to the
        /// control. The wrapper does no conversion between them, so their units are whatever the
        /// control returns.
        /// </summary>
        public virtual int Duration_Frames()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Duration_Frames", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Duration_Frames();
        }
        public virtual int Duration_Time()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Duration_Time", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Duration_Time();
        }
        public virtual int Duration_TimeS()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Duration_TimeS", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Duration_TimeS();
        }
        /// <summary>
        /// DV_Available is not consulted by DV_SendCommand. Callers must check it themselves if
        /// sending without a device matters.
        /// </summary>
        public virtual bool DV_Available()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DV_Available", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DV_Available();
        }
        /// <summary>
        /// cmdID is forwarded as given, so an integer cast to TxVFDVCommand that matches no named
        /// member still reaches the control.
        /// </summary>
        public virtual bool DV_SendCommand(VideoCapture6AX.TxVFDVCommand cmdID)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("DV_SendCommand", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.DV_SendCommand(cmdID);
        }
        /// <summary>
        /// These capability queries each make a fresh call to the control. The answers are not
        /// cached, so repeated calls go back to the control every time.
        /// </summary>
        public virtual bool Filter_Exists_Matroska_Muxer()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Filter_Exists_Matroska_Muxer", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Filter_Exists_Matroska_Muxer();
        }
        public virtual bool Filter_Supported_EVR()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Filter_Supported_EVR", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Filter_Supported_EVR();
        }
        public virtual bool Filter_Supported_VMR9()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Filter_Supported_VMR9", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Filter_Supported_VMR9();
        }
        public virtual uint Frame_GetCurrentH()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Frame_GetCurrentH", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Frame_GetCurrentH();
        }
        public virtual int Frame_GetCurrentI()
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Frame_GetCurrentI", AxHost.ActiveXInvokeKind.MethodInvoke);
            return ocx.Frame_GetCurrentI();
        }
        /// <summary>
        /// format and quality reach the control without range checks. The method returns nothing,
        /// so any failure the control reports back can only arrive as an exception or through
        /// OnError.
        /// </summary>
        public virtual void Frame_Save(string filename, VideoCapture6AX.SymeTixImageFormat format, int quality)
        {
            if (ocx == null) throw new AxHost.InvalidActiveXStateException("Frame_Save", AxHost.ActiveXInvokeKind.MethodInvoke);
            ocx.Frame_Save(filename, format, quality);
        }
        /// <summary>
        /// Connects the control's ISymeTixVideoCapture6Events connection point to a multicaster built
        /// for this wrapper, so COM events can surface as the On... events. Any exception is
        /// discarded. The method calls still work after that, but no event is delivered and nothing
        /// reports why.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                // The multicaster is created before the connection is attempted. If the cookie
                // constructor then fails, eventMulticaster stays assigned but is not connected to
                // the control.
                eventMulticaster = new AxSymeTixVideoCapture6EventMulticaster(this);
                 // Uses ocx as the event source. If AttachInterfaces left ocx null, or the control
                 // lacks this connection point, the failure lands in the catch below and no events
                 // will be delivered.
                 cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(VideoCapture6AX.ISymeTixVideoCapture6Events));
            }
            catch (Exception)
            {
            }
        }

        protected override void DetachSink()
        {
            try
            {
                // If CreateSink never assigned cookie, this call throws and the catch hides it.
                // Detaching then changes nothing, and no error reaches the caller.
                cookie.Disconnect();
            }
            catch (Exception)
            {
            }
        }

        protected override void AttachInterfaces()
        {
            try
            {
                // If the object from GetOcx does not implement ISymeTixVideoCapture6, the cast
                // throws and the catch leaves ocx as it was. With ocx still null, every method
                // above then throws InvalidActiveXStateException.
                ocx = (VideoCapture6AX.ISymeTixVideoCapture6)GetOcx();
            }
            catch (Exception)
            {
            }
        }
        
        /// <summary>
        /// Every RaiseOnOn... method follows this pattern. With no subscribers the event is dropped
        /// silently, and otherwise the handlers run synchronously on the thread that called the
        /// Raise method, with sender and e passed untouched.
        /// </summary>
        internal void RaiseOnOnChangedFrame(object sender, ISymeTixVideoCapture6Events_OnChangedFrameEvent e)
        {
            if (OnChangedFrame != null) OnChangedFrame(sender, e);
        }
        internal void RaiseOnOnChangedFrameI(object sender, ISymeTixVideoCapture6Events_OnChangedFrameIEvent e)
        {
            if (OnChangedFrameI != null) OnChangedFrameI(sender, e);
        }
        internal void RaiseOnOnDVDeviceEvent(object sender, ISymeTixVideoCapture6Events_OnDVDeviceEventEvent e)
        {
            if (OnDVDeviceEvent != null) OnDVDeviceEvent(sender, e);
        }
        /// <summary>
        /// There is no fallback when nothing subscribes to OnError. An error the control reports
        /// through this event is then lost, which matters for void methods such as Frame_Save that
        /// return no status.
        /// </summary>
        internal void RaiseOnOnError(object sender, ISymeTixVideoCapture6Events_OnErrorEvent e)
        {
            if (OnError != null) OnError(sender, e);
        }
        internal void RaiseOnOnVideoFrameH(object sender, ISymeTixVideoCapture6Events_OnVideoFrameHEvent e)
        {
            if (OnVideoFrameH != null) OnVideoFrameH(sender, e);
        }
        internal void RaiseOnOnVideoFrameI(object sender, ISymeTixVideoCapture6Events_OnVideoFrameIEvent e)
        {
            if (OnVideoFrameI != null) OnVideoFrameI(sender, e);
        }
        /// <summary>
        /// Key and mouse events from the control are forwarded under the wrapper's own On... names.
        /// Each button has its own Down, Up and DoubleClick raiser and no argument is translated,
        /// so a handler gets the control's event object.
        /// </summary>
        internal void RaiseOnOnKeyDown(object sender, ISymeTixVideoCapture6Events_OnKeyDownEvent e)
        {
            if (OnKeyDown != null) OnKeyDown(sender, e);
        }
        internal void RaiseOnOnKeyUp(object sender, ISymeTixVideoCapture6Events_OnKeyUpEvent e)
        {
            if (OnKeyUp != null) OnKeyUp(sender, e);
        }
        internal void RaiseOnOnMotion(object sender, ISymeTixVideoCapture6Events_OnMotionEvent e)
        {
            if (OnMotion != null) OnMotion(sender, e);
        }
        internal void RaiseOnOnMouseLeftDoubleClick(object sender, ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent e)
        {
            if (OnMouseLeftDoubleClick != null) OnMouseLeftDoubleClick(sender, e);
        }
        internal void RaiseOnOnMouseLeftDown(object sender, ISymeTixVideoCapture6Events_OnMouseLeftDownEvent e)
        {
            if (OnMouseLeftDown != null) OnMouseLeftDown(sender, e);
        }
        internal void RaiseOnOnMouseLeftUp(object sender, ISymeTixVideoCapture6Events_OnMouseLeftUpEvent e)
        {
            if (OnMouseLeftUp != null) OnMouseLeftUp(sender, e);
        }
        internal void RaiseOnOnMouseMiddleDoubleClick(object sender, ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent e)
        {
            if (OnMouseMiddleDoubleClick != null) OnMouseMiddleDoubleClick(sender, e);
        }
        internal void RaiseOnOnMouseMiddleDown(object sender, ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent e)
        {
            if (OnMouseMiddleDown != null) OnMouseMiddleDown(sender, e);
        }
        internal void RaiseOnOnMouseMiddleUp(object sender, ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent e)
        {
            if (OnMouseMiddleUp != null) OnMouseMiddleUp(sender, e);
        }
        internal void RaiseOnOnMouseRightDoubleClick(object sender, ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent e)
        {
            if (OnMouseRightDoubleClick != null) OnMouseRightDoubleClick(sender, e);
        }
        internal void RaiseOnOnMouseRightDown(object sender, ISymeTixVideoCapture6Events_OnMouseRightDownEvent e)
        {
            if (OnMouseRightDown != null) OnMouseRightDown(sender, e);
        }
        internal void RaiseOnOnMouseRightUp(object sender, ISymeTixVideoCapture6Events_OnMouseRightUpEvent e)
        {
            if (OnMouseRightUp != null) OnMouseRightUp(sender, e);
        }
        /// <summary>
        /// The wheel direction is carried by which raiser is called, WheelDown or WheelUp, and not
        /// by a field added here.
        /// </summary>
        internal void RaiseOnOnMouseWheelDown(object sender, ISymeTixVideoCapture6Events_OnMouseWheelDownEvent e)
        {
            if (OnMouseWheelDown != null) OnMouseWheelDown(sender, e);
        }
        internal void RaiseOnOnMouseWheelUp(object sender, ISymeTixVideoCapture6Events_OnMouseWheelUpEvent e)
        {
            if (OnMouseWheelUp != null) OnMouseWheelUp(sender, e);
        }
        internal void RaiseOnOnMouseX1DoubleClick(object sender, ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent e)
        {
            if (OnMouseX1DoubleClick != null) OnMouseX1DoubleClick(sender, e);
        }
        internal void RaiseOnOnMouseX1Down(object sender, ISymeTixVideoCapture6Events_OnMouseX1DownEvent e)
        {
            if (OnMouseX1Down != null) OnMouseX1Down(sender, e);
        }
        internal void RaiseOnOnMouseX1Up(object sender, ISymeTixVideoCapture6Events_OnMouseX1UpEvent e)
        {
            if (OnMouseX1Up != null) OnMouseX1Up(sender, e);
        }
        internal void RaiseOnOnMouseX2DoubleClick(object sender, ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent e)
        {
            if (OnMouseX2DoubleClick != null) OnMouseX2DoubleClick(sender, e);
        }
        internal void RaiseOnOnMouseX2Down(object sender, ISymeTixVideoCapture6Events_OnMouseX2DownEvent e)
        {
            if (OnMouseX2Down != null) OnMouseX2Down(sender, e);
        }
        internal void RaiseOnOnMouseX2Up(object sender, ISymeTixVideoCapture6Events_OnMouseX2UpEvent e)
        {
            if (OnMouseX2Up != null) OnMouseX2Up(sender, e);
        }
        /// <summary>
        /// OnStart and OnStop carry plain EventArgs rather than a control-specific event class, so
        /// handlers get no extra data from these two events.
        /// </summary>
        internal void RaiseOnOnStart(object sender, EventArgs e)
        {
            if (OnStart != null) OnStart(sender, e);
        }
        internal void RaiseOnOnStop(object sender, EventArgs e)
        {
            if (OnStop != null) OnStop(sender, e);
        }
        /// <summary>
        /// The tuner event's arguments come from the control as they are. The wrapper does not
        /// track tuning progress.
        /// </summary>
        internal void RaiseOnOnTVTunerTuneChannels(object sender, ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent e)
        {
            if (OnTVTunerTuneChannels != null) OnTVTunerTuneChannels(sender, e);
        }
        internal void RaiseOnOnAudioVUMeterImageS1H(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent e)
        {
            if (OnAudioVUMeterImageS1H != null) OnAudioVUMeterImageS1H(sender, e);
        }
        internal void RaiseOnOnAudioVUMeterImageS1I(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent e)
        {
            if (OnAudioVUMeterImageS1I != null) OnAudioVUMeterImageS1I(sender, e);
        }
        internal void RaiseOnOnAudioVUMeterImageS2H(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent e)
        {
            if (OnAudioVUMeterImageS2H != null) OnAudioVUMeterImageS2H(sender, e);
        }
        internal void RaiseOnOnAudioVUMeterImageS2I(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent e)
        {
            if (OnAudioVUMeterImageS2I != null) OnAudioVUMeterImageS2I(sender, e);
        }
        /// <summary>
        /// The raw meter values have an event of their own, separate from the four image events, so
        /// subscribing to the values alone gets no images.
        /// </summary>
        internal void RaiseOnOnAudioVUMeterValues(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent e)
        {
            if (OnAudioVUMeterValues != null) OnAudioVUMeterValues(sender, e);
        }
    }

}
