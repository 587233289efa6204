namespace AxVideoCapture6AX
{
   using System;
      using System.Runtime.InteropServices;
      using System.Windows.Forms;
      using System.Windows.Forms.VisualStyles;
      using VideoCapture6AX;

   
   /// <summary>
   /// Methods of the hosted VFVideoCapture6 control
   /// </summary>
   public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost
   {
     /// <summary>
     /// Gets a audio codec from index.
     /// </summary>
     public virtual string Audio_Codecs_GetItem (
      Int32 index)
     {
        // ocx is assigned only in AttachInterfaces, so a call made before that, or after the cast
        // there failed, throws here instead of dereferencing null. The index is not range-checked
        // here, so the control decides what an out-of-range index does.
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Codecs_GetItem", ActiveXInvokeKind.MethodInvoke);
        return ocx.Audio_Codecs_GetItem(index);
     }


     /// <summary>
     /// Queries, if codec has a dialog box.
     /// </summary>
     public virtual bool Audio_Codec_Has_Dialog (
      string name, 
      VideoCapture6AX.SymeTixPropertyPage pageType)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Codec_Has_Dialog", ActiveXInvokeKind.MethodInvoke);
        // The name and pageType here should be the same pair later passed to
        // Audio_Codec_Show_Dialog.
        return ocx.Audio_Codec_Has_Dialog(name, pageType);
     }


     /// <summary>
     /// Shows a dialog box for codec property page.
     /// </summary>
     public virtual void Audio_Codec_Show_Dialog (
      string name, 
      VideoCapture6AX.SymeTixPropertyPage pageType)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Codec_Show_Dialog", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Codec_Show_Dialog(name, pageType);
     }


     /// <summary>
     /// Adds an audio effect.
     /// </summary>
     public virtual void Audio_Effects_Add (
      VideoCapture6AX.SymeTixAudioEffectType type_, 
      System.Boolean enabled)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_Add", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_Add(type_, enabled);
     }


     /// <summary>
     /// Audio_Effects_Amplify
     /// </summary>
     public virtual void Audio_Effects_Amplify (
      Int32 iD, 
      Int32 volume, 
      System.Boolean separate)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_Amplify", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_Amplify(iD, volume, separate);
     }


     /// <summary>
     /// Audio_Effects_BandPass
     /// </summary>
     public virtual void Audio_Effects_BandPass (
      Int32 iD, 
      double cutoffHigh, 
      double cutoffLow, 
      System.Boolean separate)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_BandPass", ActiveXInvokeKind.MethodInvoke);
        // cutoffHigh is passed before cutoffLow. Swapping them at a call site compiles without
        // complaint but sets the opposite bounds.
        ocx.Audio_Effects_BandPass(iD, cutoffHigh, cutoffLow, separate);
     }


     /// <summary>
     /// Audio_Effects_ChannelOrder
     /// </summary>
     public virtual void Audio_Effects_ChannelOrder (
      Int32 iD, 
      System.Byte order)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_ChannelOrder", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_ChannelOrder(iD, order);
     }


     /// <summary>
     /// Audio_Effects_Clear
     /// </summary>
     public virtual void Audio_Effects_Clear ()
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_Clear", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_Clear();
     }


     /// <summary>
     /// Audio_Effects_Compressor
     /// </summary>
     public virtual void Audio_Effects_Compressor (
      Int32 iD, 
      double attackTime, 
      double decayTime, 
      double gainDB, 
      double ratio, 
      double threshold)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_Compressor", ActiveXInvokeKind.MethodInvoke);
        // Five doubles in a row are forwarded by position. Their order must match the parameter
        // list, because a swap still compiles.
        ocx.Audio_Effects_Compressor(iD, attackTime, decayTime, gainDB, ratio, threshold);
     }


     /// <summary>
     /// Audio_Effects_Count
     /// </summary>
     public virtual Int32 Audio_Effects_Count ()
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_Count", ActiveXInvokeKind.MethodInvoke);
        // With no control attached this throws instead of returning 0, so it cannot be used to
        // test whether the control is ready.
        return ocx.Audio_Effects_Count();
     }


     /// <summary>
     /// Audio_Effects_DS_Chorus
     /// </summary>
     public virtual void Audio_Effects_DS_Chorus (
      Int32 iD, 
      double delay, 
      double depth, 
      double feedback, 
      double frequency, 
      Int32 phase, 
      System.Boolean waveform_Triangle, 
      double wetDryMix)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Chorus", ActiveXInvokeKind.MethodInvoke);
        // delay, depth, feedback and frequency are all doubles forwarded by position, so their
        // order must be kept.
        ocx.Audio_Effects_DS_Chorus(iD, delay, depth, feedback, frequency, phase, waveform_Triangle, wetDryMix);
     }


     /// <summary>
     /// Audio_Effects_DS_Compressor
     /// </summary>
     public virtual void Audio_Effects_DS_Compressor (
      Int32 iD, 
      double attack, 
      double gain, 
      double preDelay, 
      double ratio, 
      double release, 
      double threshold)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Compressor", ActiveXInvokeKind.MethodInvoke);
        // The six doubles follow the parameter order exactly. The compiler would accept them in
        // any order.
        ocx.Audio_Effects_DS_Compressor(iD, attack, gain, preDelay, ratio, release, threshold);
     }


     /// <summary>
     /// Audio_Effects_DS_Distortion
     /// </summary>
     public virtual void Audio_Effects_DS_Distortion (
      Int32 iD, 
      double edge, 
      double gain, 
      double postEQBandwidth, 
      double postEQCenterFrequency, 
      double preLowpassCutoff)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Distortion", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_DS_Distortion(iD, edge, gain, postEQBandwidth, postEQCenterFrequency, preLowpassCutoff);
     }


     /// <summary>
     /// Audio_Effects_DS_Echo
     /// </summary>
     public virtual void Audio_Effects_DS_Echo (
      Int32 iD, 
      double feedback, 
      double leftDelay, 
      double rightDelay, 
      double panDelay, 
      System.Boolean panDelay_UseMax, 
      double wetDryMix)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Echo", ActiveXInvokeKind.MethodInvoke);
        // leftDelay and rightDelay are adjacent doubles, and swapping them would still compile.
        ocx.Audio_Effects_DS_Echo(iD, feedback, leftDelay, rightDelay, panDelay, panDelay_UseMax, wetDryMix);
     }


     /// <summary>
     /// Audio_Effects_DS_Flanger
     /// </summary>
     public virtual void Audio_Effects_DS_Flanger (
      Int32 iD, 
      double delay, 
      double depth, 
      double feedback, 
      double frequency, 
      Int32 phase, 
      System.Boolean waveFormTriangle, 
      double wetDryMix)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Flanger", ActiveXInvokeKind.MethodInvoke);
        // This takes the same argument shape as the chorus call above and must keep the same
        // positional order.
        ocx.Audio_Effects_DS_Flanger(iD, delay, depth, feedback, frequency, phase, waveFormTriangle, wetDryMix);
     }


     /// <summary>
     /// Audio_Effects_DS_Gargle
     /// </summary>
     public virtual void Audio_Effects_DS_Gargle (
      Int32 iD, 
      Int32 rateHz, 
      System.Boolean waveFormTriangle)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Gargle", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_DS_Gargle(iD, rateHz, waveFormTriangle);
     }


     /// <summary>
     /// Audio_Effects_DS_ParamEQ
     /// </summary>
     public virtual void Audio_Effects_DS_ParamEQ (
      Int32 iD, 
      double bandwidth, 
      double center, 
      double gain)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_ParamEQ", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_DS_ParamEQ(iD, bandwidth, center, gain);
     }


     /// <summary>
     /// Audio_Effects_DS_Reverb
     /// </summary>
     public virtual void Audio_Effects_DS_Reverb (
      Int32 iD, 
      double decayHFRatio, 
      double decayTime, 
      double density, 
      double diffusion, 
      double hFReference, 
      string preset, 
      Int32 quality, 
      Int32 reflections, 
      double reflectionsDelay, 
      Int32 reverb, 
      double reverbDelay, 
      Int32 room, 
      Int32 roomHF, 
      double roomRolloffFactor)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_Reverb", ActiveXInvokeKind.MethodInvoke);
        // All fifteen values are forwarded by position, with runs of doubles and ints of the same
        // type side by side. A reordering here would still compile, so the call must follow the
        // parameter list exactly.
        ocx.Audio_Effects_DS_Reverb(iD, decayHFRatio, decayTime, density, diffusion, hFReference, preset, quality, reflections, reflectionsDelay, reverb, reverbDelay, room, roomHF, roomRolloffFactor);
     }


     /// <summary>
     /// Audio_Effects_DS_WavesReverb
     /// </summary>
     public virtual void Audio_Effects_DS_WavesReverb (
      Int32 iD, 
      double highFreqRTRatio, 
      double inGain, 
      double reverbMix, 
      double reverbTime)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DS_WavesReverb", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_DS_WavesReverb(iD, highFreqRTRatio, inGain, reverbMix, reverbTime);
     }


     /// <summary>
     /// Audio_Effects_DynamicAmplify
     /// </summary>
     public virtual void Audio_Effects_DynamicAmplify (
      Int32 iD, 
      Int32 attackTime, 
      Int32 maxAmplification, 
      Int32 releaseTime)
     {
        if (ocx == null)
           throw new InvalidActiveXStateException("Audio_Effects_DynamicAmplify", ActiveXInvokeKind.MethodInvoke);
        ocx.Audio_Effects_DynamicAmplify(iD, attackTime, maxAmplification, releaseTime);
     }


     /// <summary>
     /// Connects the event sink to the control.
     /// </summary>
     protected override void CreateSink ()
     {
        try
        {
           // The multicaster must exist before the cookie is made, because ConnectionPointCookie
           // hands this object to the control as the event sink.
           eventMulticaster = new AxSymeTixVideoCapture6EventMulticaster(this);
           // Connects the multicaster to the control's ISymeTixVideoCapture6Events connection point.
           // The cookie is what DetachSink later uses to undo this. If either step throws, the
           // exception is discarded and the wrapper keeps working but raises none of its events.
           cookie = new ConnectionPointCookie(ocx, eventMulticaster, typeof(VideoCapture6AX.ISymeTixVideoCapture6Events));
        }
        catch (Exception)
        {
        }
     }


     /// <summary>
     /// Disconnects the event sink.
     /// </summary>
     protected override void DetachSink ()
     {
        try
        {
           // Disconnect ends the connection made in CreateSink. Every exception is caught here,
           // including the one from a cookie that was never assigned, so detaching does not throw.
           cookie.Disconnect();
        }
        catch (Exception)
        {
        }
     }


     /// <summary>
     /// Fetches the control's interface.
     /// </summary>
     protected override void AttachInterfaces ()
     {
        try
        {
           // If the object from GetOcx does not implement ISymeTixVideoCapture6, the cast throws and
           // the exception is dropped. ocx then stays null, and every wrapper method throws
           // InvalidActiveXStateException.
           ocx = (VideoCapture6AX.ISymeTixVideoCapture6)GetOcx();
        }
        catch (Exception)
        {
        }
     }


     /// <summary>
     /// Each RaiseOn method drops the notification when nothing is subscribed. The one argument
     /// object is passed to every subscribed handler in turn, and its fields are public, so a
     /// handler that changes them alters what later handlers see.
     /// </summary>
     internal void RaiseOnOnAudioVUMeterImageS2I (object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent e)
     {
        if (OnAudioVUMeterImageS2I != null)
           OnAudioVUMeterImageS2I(sender, e);
     }

     internal void RaiseOnOnAudioVUMeterValues (object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent e)
     {
        if (OnAudioVUMeterValues != null)
           OnAudioVUMeterValues(sender, e);
     }

     internal void RaiseOnOnChangedFrame (object sender, ISymeTixVideoCapture6Events_OnChangedFrameEvent e)
     {
        if (OnChangedFrame != null)
           OnChangedFrame(sender, e);
     }

     internal void RaiseOnOnChangedFrameI (object sender, ISymeTixVideoCapture6Events_OnChangedFrameIEvent e)
     {
        if (OnChangedFrameI != null)
           OnChangedFrameI(sender, e);
     }

     internal void RaiseOnOnDVDeviceEvent (object sender, ISymeTixVideoCapture6Events_OnDVDeviceEventEvent e)
     {
        if (OnDVDeviceEvent != null)
           OnDVDeviceEvent(sender, e);
     }

     internal void RaiseOnOnError (object sender, ISymeTixVideoCapture6Events_OnErrorEvent e)
     {
        if (OnError != null)
           OnError(sender, e);
     }

     internal void RaiseOnOnVideoFrameH (object sender, ISymeTixVideoCapture6Events_OnVideoFrameHEvent e)
     {
        if (OnVideoFrameH != null)
           OnVideoFrameH(sender, e);
     }

     internal void RaiseOnOnVideoFrameI (object sender, ISymeTixVideoCapture6Events_OnVideoFrameIEvent e)
     {
        if (OnVideoFrameI != null)
           OnVideoFrameI(sender, e);
     }

     /// <summary>
     /// The event is named OnKeyDownEvent because a member named OnKeyDown would hide the OnKeyDown
     /// method inherited from Control.
     /// </summary>
     internal void RaiseOnOnKeyDown (object sender, ISymeTixVideoCapture6Events_OnKeyDownEvent e)
     {
        if (OnKeyDownEvent != null)
           OnKeyDownEvent(sender, e);
     }

     /// <summary>
     /// OnKeyUpEvent is named this way for the same reason, because OnKeyUp is an inherited Control
     /// method.
     /// </summary>
     internal void RaiseOnOnKeyUp (object sender, ISymeTixVideoCapture6Events_OnKeyUpEvent e)
     {
        if (OnKeyUpEvent != null)
           OnKeyUpEvent(sender, e);
     }

     internal void RaiseOnOnMotion (object sender, ISymeTixVideoCapture6Events_OnMotionEvent e)
     {
        if (OnMotion != null)
           OnMotion(sender, e);
     }

     internal void RaiseOnOnMouseLeftDoubleClick (object sender, ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent e)
     {
        if (OnMouseLeftDoubleClick != null)
           OnMouseLeftDoubleClick(sender, e);
     }

     internal void RaiseOnOnMouseLeftDown (object sender, ISymeTixVideoCapture6Events_OnMouseLeftDownEvent e)
     {
        if (OnMouseLeftDown != null)
           OnMouseLeftDown(sender, e);
     }

     internal void RaiseOnOnMouseLeftUp (object sender, ISymeTixVideoCapture6Events_OnMouseLeftUpEvent e)
     {
        if (OnMouseLeftUp != null)
           OnMouseLeftUp(sender, e);
     }

     internal void RaiseOnOnMouseMiddleDoubleClick (object sender, ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent e)
     {
        if (OnMouseMiddleDoubleClick != null)
           OnMouseMiddleDoubleClick(sender, e);
     }

     internal void RaiseOnOnMouseMiddleDown (object sender, ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent e)
     {
        if (OnMouseMiddleDown != null)
           OnMouseMiddleDown(sender, e);
     }

     internal void RaiseOnOnMouseMiddleUp (object sender, ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent e)
     {
        if (OnMouseMiddleUp != null)
           OnMouseMiddleUp(sender, e);
     }

     internal void RaiseOnOnMouseRightDoubleClick (object sender, ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent e)
     {
        if (OnMouseRightDoubleClick != null)
           OnMouseRightDoubleClick(sender, e);
     }

     internal void RaiseOnOnMouseRightDown (object sender, ISymeTixVideoCapture6Events_OnMouseRightDownEvent e)
     {
        if (OnMouseRightDown != null)
           OnMouseRightDown(sender, e);
     }

     internal void RaiseOnOnMouseRightUp (object sender, ISymeTixVideoCapture6Events_OnMouseRightUpEvent e)
     {
        if (OnMouseRightUp != null)
           OnMouseRightUp(sender, e);
     }

     internal void RaiseOnOnMouseWheelDown (object sender, ISymeTixVideoCapture6Events_OnMouseWheelDownEvent e)
     {
        if (OnMouseWheelDown != null)
           OnMouseWheelDown(sender, e);
     }

     internal void RaiseOnOnMouseWheelUp (object sender, ISymeTixVideoCapture6Events_OnMouseWheelUpEvent e)
     {
        if (OnMouseWheelUp != null)
           OnMouseWheelUp(sender, e);
     }

     internal void RaiseOnOnMouseX1DoubleClick (object sender, ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent e)
     {
        if (OnMouseX1DoubleClick != null)
           OnMouseX1DoubleClick(sender, e);
     }

     internal void RaiseOnOnMouseX1Down (object sender, ISymeTixVideoCapture6Events_OnMouseX1DownEvent e)
     {
        if (OnMouseX1Down != null)
           OnMouseX1Down(sender, e);
     }

     internal void RaiseOnOnMouseX1Up (object sender, ISymeTixVideoCapture6Events_OnMouseX1UpEvent e)
     {
        if (OnMouseX1Up != null)
           OnMouseX1Up(sender, e);
     }

     internal void RaiseOnOnMouseX2DoubleClick (object sender, ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent e)
     {
        if (OnMouseX2DoubleClick != null)
           OnMouseX2DoubleClick(sender, e);
     }

     internal void RaiseOnOnMouseX2Down (object sender, ISymeTixVideoCapture6Events_OnMouseX2DownEvent e)
     {
        if (OnMouseX2Down != null)
           OnMouseX2Down(sender, e);
     }

     internal void RaiseOnOnMouseX2Up (object sender, ISymeTixVideoCapture6Events_OnMouseX2UpEvent e)
     {
        if (OnMouseX2Up != null)
           OnMouseX2Up(sender, e);
     }

     internal void RaiseOnOnStart (object sender, System.EventArgs e)
     {
        if (OnStart != null)
           OnStart(sender, e);
     }

     internal void RaiseOnOnStop (object sender, System.EventArgs e)
     {
        if (OnStop != null)
           OnStop(sender, e);
     }

     internal void RaiseOnOnTVTunerTuneChannels (object sender, ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent e)
     {
        if (OnTVTunerTuneChannels != null)
           OnTVTunerTuneChannels(sender, e);
     }

     internal void RaiseOnOnAudioVUMeterImageS1H (object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent e)
     {
        if (OnAudioVUMeterImageS1H != null)
           OnAudioVUMeterImageS1H(sender, e);
     }

     internal void RaiseOnOnAudioVUMeterImageS1I (object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent e)
     {
        if (OnAudioVUMeterImageS1I != null)
           OnAudioVUMeterImageS1I(sender, e);
     }

     internal void RaiseOnOnAudioVUMeterImageS2H (object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent e)
     {
        if (OnAudioVUMeterImageS2H != null)
           OnAudioVUMeterImageS2H(sender, e);
     }

   }


      /// <summary>
      /// Event Multicasting class
      /// </summary>
      [ClassInterface(ClassInterfaceType.None)]
      [ComVisible(true)]
      public class AxSymeTixVideoCapture6EventMulticaster: global::VideoCapture6AX.ISymeTixVideoCapture6Events
      {

        /// <summary>
        /// The class is visible to COM but has no class interface, so the control reaches it only
        /// through ISymeTixVideoCapture6Events. Its methods are implemented explicitly below and
        /// cannot be called through the class itself.
        /// </summary>
        AxSymeTixVideoCapture6 parent;
		   
        /// <summary>
        /// constructor for callback class
        /// </summary>

        public AxSymeTixVideoCapture6EventMulticaster (
          AxSymeTixVideoCapture6 parent)
        {

            // parent must not be null, because every callback dereferences it to raise the
            // wrapper's event. It is also passed as sender, so handlers see the AxHost wrapper
            // rather than the COM object.
            this.parent = parent;
        }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnAudioVUMeterImageS2I(
          int frame)
         {
            // A new argument object is built for every callback, so a handler may keep a reference
            // to it without the next notification overwriting it.
            var argsIn = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS2I(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnAudioVUMeterValues(
          string values)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent(values);
            parent.RaiseOnOnAudioVUMeterValues(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnChangedFrame(
          uint hDiff, 
          uint hFrame, 
          int diffTop, 
          int diffLeft, 
          int diffHeight, 
          int diffWidth, 
          int frameHeight, 
          int frameWidth, 
          double diffPercent, 
          double changedPerc)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnChangedFrameEvent(hDiff, hFrame, diffTop, diffLeft, diffHeight, diffWidth, frameHeight, frameWidth, diffPercent, changedPerc);
            parent.RaiseOnOnChangedFrame(parent, argsIn);
         }


        /// <summary>
        /// The parameters must keep the order the event interface declares. Here hFrame precedes
        /// hDiff, the reverse of OnChangedFrame.
        /// </summary>
        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnChangedFrameI(
          int hFrame, 
          int hDiff, 
          int diffTop, 
          int diffLeft, 
          int diffHeight, 
          int diffWidth, 
          int frameHeight, 
          int frameWidth, 
          double diffPercent, 
          double changedPerc)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnChangedFrameIEvent(hFrame, hDiff, diffTop, diffLeft, diffHeight, diffWidth, frameHeight, frameWidth, diffPercent, changedPerc);
            parent.RaiseOnOnChangedFrameI(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnDVDeviceEvent(
          int eventCode)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnDVDeviceEventEvent(eventCode);
            parent.RaiseOnOnDVDeviceEvent(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnError(
          string errorText)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnErrorEvent(errorText);
            parent.RaiseOnOnError(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnVideoFrameH(
          uint frame, 
          int startTime, 
          int stopTime)
         {
            // The H variant delivers frame as uint, and OnVideoFrameI delivers it as int. They are
            // separate events, so a handler attached to one does not receive the other.
            var argsIn = new ISymeTixVideoCapture6Events_OnVideoFrameHEvent(frame, startTime, stopTime);
            parent.RaiseOnOnVideoFrameH(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnVideoFrameI(
          int frame, 
          int startTime, 
          int stopTime)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnVideoFrameIEvent(frame, startTime, stopTime);
            parent.RaiseOnOnVideoFrameI(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnKeyDown(
          short key, 
          int pressedCount)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnKeyDownEvent(key, pressedCount);
            parent.RaiseOnOnKeyDown(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnKeyUp(
          short key, 
          int pressedCount)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnKeyUpEvent(key, pressedCount);
            parent.RaiseOnOnKeyUp(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMotion(
          int level, 
          string matrix)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMotionEvent(level, matrix);
            parent.RaiseOnOnMotion(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseLeftDoubleClick(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseLeftDoubleClick(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseLeftDown(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseLeftDownEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseLeftDown(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseLeftUp(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseLeftUpEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseLeftUp(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseMiddleDoubleClick(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseMiddleDoubleClick(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseMiddleDown(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseMiddleDown(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseMiddleUp(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseMiddleUp(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseRightDoubleClick(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseRightDoubleClick(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseRightDown(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseRightDownEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseRightDown(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseRightUp(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseRightUpEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseRightUp(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseWheelDown(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt, 
          System.Boolean mouseLeft, 
          System.Boolean mouseRight, 
          System.Boolean mouseMiddle, 
          System.Boolean mouseX1, 
          System.Boolean mouseX2, 
          int value)
         {
            // Wheel events also report which mouse buttons were held and a value, beyond position
            // and modifier keys. The eleven arguments must be passed in the constructor's order,
            // since several adjacent ones are bool.
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseWheelDownEvent(x, y, ctrl, shift, alt, mouseLeft, mouseRight, mouseMiddle, mouseX1, mouseX2, value);
            parent.RaiseOnOnMouseWheelDown(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseWheelUp(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt, 
          System.Boolean mouseLeft, 
          System.Boolean mouseRight, 
          System.Boolean mouseMiddle, 
          System.Boolean mouseX1, 
          System.Boolean mouseX2, 
          int value)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseWheelUpEvent(x, y, ctrl, shift, alt, mouseLeft, mouseRight, mouseMiddle, mouseX1, mouseX2, value);
            parent.RaiseOnOnMouseWheelUp(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseX1DoubleClick(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseX1DoubleClick(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseX1Down(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseX1DownEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseX1Down(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseX1Up(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseX1UpEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseX1Up(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseX2DoubleClick(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseX2DoubleClick(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseX2Down(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseX2DownEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseX2Down(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnMouseX2Up(
          int x, 
          int y, 
          System.Boolean ctrl, 
          System.Boolean shift, 
          System.Boolean alt)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnMouseX2UpEvent(x, y, ctrl, shift, alt);
            parent.RaiseOnOnMouseX2Up(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnStart()
         {
            // EventArgs.Empty is a shared instance, so nothing is allocated per notification.
            // Start and stop carry no data beyond the sender.
            var argsOut = EventArgs.Empty;       
            parent.RaiseOnOnStart(parent, argsOut);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnStop()
         {
            var argsOut = EventArgs.Empty;       
            parent.RaiseOnOnStop(parent, argsOut);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnTVTunerTuneChannels(
          System.Boolean signalPresent, 
          int channel, 
          int frequency, 
          int progress)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent(signalPresent, channel, frequency, progress);
            parent.RaiseOnOnTVTunerTuneChannels(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnAudioVUMeterImageS1H(
          uint frame)
         {
            // S1H and S2H deliver frame as uint, while S1I and S2I deliver it as int. Each of the
            // four reaches a different event on the wrapper.
            var argsIn = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS1H(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnAudioVUMeterImageS1I(
          int frame)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS1I(parent, argsIn);
         }


        void global::VideoCapture6AX.ISymeTixVideoCapture6Events.OnAudioVUMeterImageS2H(
          uint frame)
         {
            var argsIn = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS2H(parent, argsIn);
         }

      }

      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnAudioVUMeterImageS2I
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent
      {
         /// <summary>frame for Event OnAudioVUMeterImageS2I</summary>
         public int frame;
         /// <summary>Constructor
         /// for Event OnAudioVUMeterImageS2I</summary>
         public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent(
                  int frame)
         {
            this.frame = frame;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnAudioVUMeterValues
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent
      {
         /// <summary>values for Event OnAudioVUMeterValues</summary>
         public string values;
         /// <summary>Constructor
         /// for Event OnAudioVUMeterValues</summary>
         public ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent(
                  string values)
         {
            // values is passed on as the raw string, and any parsing is left to the handler.
            this.values = values;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnChangedFrame
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnChangedFrameEvent
      {
         /// <summary>hDiff for Event OnChangedFrame</summary>
         public uint hDiff;
         /// <summary>hFrame for Event OnChangedFrame</summary>
         public uint hFrame;
         /// <summary>diffTop for Event OnChangedFrame</summary>
         public int diffTop;
         /// <summary>diffLeft for Event OnChangedFrame</summary>
         public int diffLeft;
         /// <summary>diffHeight for Event OnChangedFrame</summary>
         public int diffHeight;
         /// <summary>diffWidth for Event OnChangedFrame</summary>
         public int diffWidth;
         /// <summary>frameHeight for Event OnChangedFrame</summary>
         public int frameHeight;
         /// <summary>frameWidth for Event OnChangedFrame</summary>
         public int frameWidth;
         /// <summary>diffPercent for Event OnChangedFrame</summary>
         public double diffPercent;
         /// <summary>changedPerc for Event OnChangedFrame</summary>
         public double changedPerc;
         /// <summary>Constructor
         /// for Event OnChangedFrame</summary>
         public ISymeTixVideoCapture6Events_OnChangedFrameEvent(
                  uint hDiff, 
                  uint hFrame, 
                  int diffTop, 
                  int diffLeft, 
                  int diffHeight, 
                  int diffWidth, 
                  int frameHeight, 
                  int frameWidth, 
                  double diffPercent, 
                  double changedPerc)
         {
            // Values are stored exactly as received, with nothing clamped. Sizes or percentages
            // outside their expected range therefore reach handlers unchanged.
            this.hDiff = hDiff;
            this.hFrame = hFrame;
            this.diffTop = diffTop;
            this.diffLeft = diffLeft;
            this.diffHeight = diffHeight;
            this.diffWidth = diffWidth;
            this.frameHeight = frameHeight;
            this.frameWidth = frameWidth;
            this.diffPercent = diffPercent;
            this.changedPerc = changedPerc;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnChangedFrameI
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnChangedFrameIEvent
      {
         /// <summary>hFrame for Event OnChangedFrameI</summary>
         public int hFrame;
         /// <summary>hDiff for Event OnChangedFrameI</summary>
         public int hDiff;
         /// <summary>diffTop for Event OnChangedFrameI</summary>
         public int diffTop;
         /// <summary>diffLeft for Event OnChangedFrameI</summary>
         public int diffLeft;
         /// <summary>diffHeight for Event OnChangedFrameI</summary>
         public int diffHeight;
         /// <summary>diffWidth for Event OnChangedFrameI</summary>
         public int diffWidth;
         /// <summary>frameHeight for Event OnChangedFrameI</summary>
         public int frameHeight;
         /// <summary>frameWidth for Event OnChangedFrameI</summary>
         public int frameWidth;
         /// <summary>diffPercent for Event OnChangedFrameI</summary>
         public double diffPercent;
         /// <summary>changedPerc for Event OnChangedFrameI</summary>
         public double changedPerc;
         /// <summary>Constructor
         /// for Event OnChangedFrameI</summary>
         public ISymeTixVideoCapture6Events_OnChangedFrameIEvent(
                  int hFrame, 
                  int hDiff, 
                  int diffTop, 
                  int diffLeft, 
                  int diffHeight, 
                  int diffWidth, 
                  int frameHeight, 
                  int frameWidth, 
                  double diffPercent, 
                  double changedPerc)
         {
            this.hFrame = hFrame;
            this.hDiff = hDiff;
            this.diffTop = diffTop;
            this.diffLeft = diffLeft;
            this.diffHeight = diffHeight;
            this.diffWidth = diffWidth;
            this.frameHeight = frameHeight;
            this.frameWidth = frameWidth;
            this.diffPercent = diffPercent;
            this.changedPerc = changedPerc;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnDVDeviceEvent
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnDVDeviceEventEvent
      {
         /// <summary>eventCode for Event OnDVDeviceEvent</summary>
         public int eventCode;
         /// <summary>Constructor
         /// for Event OnDVDeviceEvent</summary>
         public ISymeTixVideoCapture6Events_OnDVDeviceEventEvent(
                  int eventCode)
         {
            this.eventCode = eventCode;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnError
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnErrorEvent
      {
         /// <summary>errorText for Event OnError</summary>
         public string errorText;
         /// <summary>Constructor
         /// for Event OnError</summary>
         public ISymeTixVideoCapture6Events_OnErrorEvent(
                  string errorText)
         {
            this.errorText = errorText;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnVideoFrameH
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnVideoFrameHEvent
      {
         /// <summary>frame for Event OnVideoFrameH</summary>
         public uint frame;
         /// <summary>startTime for Event OnVideoFrameH</summary>
         public int startTime;
         /// <summary>stopTime for Event OnVideoFrameH</summary>
         public int stopTime;
         /// <summary>Constructor
         /// for Event OnVideoFrameH</summary>
         public ISymeTixVideoCapture6Events_OnVideoFrameHEvent(
                  uint frame, 
                  int startTime, 
                  int stopTime)
         {
            this.frame = frame;
            this.startTime = startTime;
            this.stopTime = stopTime;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnVideoFrameI
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnVideoFrameIEvent
      {
         /// <summary>frame for Event OnVideoFrameI</summary>
         public int frame;
         /// <summary>startTime for Event OnVideoFrameI</summary>
         public int startTime;
         /// <summary>stopTime for Event OnVideoFrameI</summary>
         public int stopTime;
         /// <summary>Constructor
         /// for Event OnVideoFrameI</summary>
         public ISymeTixVideoCapture6Events_OnVideoFrameIEvent(
                  int frame, 
                  int startTime, 
                  int stopTime)
         {
            this.frame = frame;
            this.startTime = startTime;
            this.stopTime = stopTime;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnKeyDown
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnKeyDownEvent
      {
         /// <summary>key for Event OnKeyDown</summary>
         public short key;
         /// <summary>pressedCount for Event OnKeyDown</summary>
         public int pressedCount;
         /// <summary>Constructor
         /// for Event OnKeyDown</summary>
         public ISymeTixVideoCapture6Events_OnKeyDownEvent(
                  short key, 
                  int pressedCount)
         {
            // key stays the short the control delivered and is not converted to a Keys value.
            this.key = key;
            this.pressedCount = pressedCount;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnKeyUp
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnKeyUpEvent
      {
         /// <summary>key for Event OnKeyUp</summary>
         public short key;
         /// <summary>pressedCount for Event OnKeyUp</summary>
         public int pressedCount;
         /// <summary>Constructor
         /// for Event OnKeyUp</summary>
         public ISymeTixVideoCapture6Events_OnKeyUpEvent(
                  short key, 
                  int pressedCount)
         {
            this.key = key;
            this.pressedCount = pressedCount;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMotion
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMotionEvent
      {
         /// <summary>level for Event OnMotion</summary>
         public int level;
         /// <summary>matrix for Event OnMotion</summary>
         public string matrix;
         /// <summary>Constructor
         /// for Event OnMotion</summary>
         public ISymeTixVideoCapture6Events_OnMotionEvent(
                  int level, 
                  string matrix)
         {
            this.level = level;
            // matrix is kept as the raw string from the control, alongside level, without parsing.
            this.matrix = matrix;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseLeftDoubleClick
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent
      {
         /// <summary>x for Event OnMouseLeftDoubleClick</summary>
         public int x;
         /// <summary>y for Event OnMouseLeftDoubleClick</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseLeftDoubleClick</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseLeftDoubleClick</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseLeftDoubleClick</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseLeftDoubleClick</summary>
         public ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseLeftDown
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseLeftDownEvent
      {
         /// <summary>x for Event OnMouseLeftDown</summary>
         public int x;
         /// <summary>y for Event OnMouseLeftDown</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseLeftDown</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseLeftDown</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseLeftDown</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseLeftDown</summary>
         public ISymeTixVideoCapture6Events_OnMouseLeftDownEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseLeftUp
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseLeftUpEvent
      {
         /// <summary>x for Event OnMouseLeftUp</summary>
         public int x;
         /// <summary>y for Event OnMouseLeftUp</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseLeftUp</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseLeftUp</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseLeftUp</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseLeftUp</summary>
         public ISymeTixVideoCapture6Events_OnMouseLeftUpEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseMiddleDoubleClick
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent
      {
         /// <summary>x for Event OnMouseMiddleDoubleClick</summary>
         public int x;
         /// <summary>y for Event OnMouseMiddleDoubleClick</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseMiddleDoubleClick</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseMiddleDoubleClick</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseMiddleDoubleClick</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseMiddleDoubleClick</summary>
         public ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseMiddleDown
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent
      {
         /// <summary>x for Event OnMouseMiddleDown</summary>
         public int x;
         /// <summary>y for Event OnMouseMiddleDown</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseMiddleDown</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseMiddleDown</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseMiddleDown</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseMiddleDown</summary>
         public ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseMiddleUp
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent
      {
         /// <summary>x for Event OnMouseMiddleUp</summary>
         public int x;
         /// <summary>y for Event OnMouseMiddleUp</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseMiddleUp</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseMiddleUp</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseMiddleUp</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseMiddleUp</summary>
         public ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseRightDoubleClick
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent
      {
         /// <summary>x for Event OnMouseRightDoubleClick</summary>
         public int x;
         /// <summary>y for Event OnMouseRightDoubleClick</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseRightDoubleClick</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseRightDoubleClick</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseRightDoubleClick</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseRightDoubleClick</summary>
         public ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseRightDown
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseRightDownEvent
      {
         /// <summary>x for Event OnMouseRightDown</summary>
         public int x;
         /// <summary>y for Event OnMouseRightDown</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseRightDown</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseRightDown</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseRightDown</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseRightDown</summary>
         public ISymeTixVideoCapture6Events_OnMouseRightDownEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseRightUp
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseRightUpEvent
      {
         /// <summary>x for Event OnMouseRightUp</summary>
         public int x;
         /// <summary>y for Event OnMouseRightUp</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseRightUp</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseRightUp</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseRightUp</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseRightUp</summary>
         public ISymeTixVideoCapture6Events_OnMouseRightUpEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for
      /// Event OnMouseWheelDown
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseWheelDownEvent
      {
         /// <summary>x for Event OnMouseWheelDown</summary>
         public int x;
         /// <summary>y for Event OnMouseWheelDown</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseWheelDown</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseWheelDown</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseWheelDown</summary>
         public bool alt;
         /// <summary>mouseLeft for Event OnMouseWheelDown</summary>
         public bool mouseLeft;
         /// <summary>mouseRight for Event OnMouseWheelDown</summary>
         public bool mouseRight;
         /// <summary>mouseMiddle for Event OnMouseWheelDown</summary>
         public bool mouseMiddle;
         /// <summary>mouseX1 for Event OnMouseWheelDown</summary>
         public bool mouseX1;
         /// <summary>mouseX2 for Event OnMouseWheelDown</summary>
         public bool mouseX2;
         /// <summary>value for Event OnMouseWheelDown</summary>
         public int value;
         /// <summary>Constructor
         /// for Event OnMouseWheelDown</summary>
         public ISymeTixVideoCapture6Events_OnMouseWheelDownEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt, 
                  bool mouseLeft, 
                  bool mouseRight, 
                  bool mouseMiddle, 
                  bool mouseX1, 
                  bool mouseX2, 
                  int value)
         {
            // Every flag and the value are copied as received, with no check that the flags are
            // consistent with each other.
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
            this.mouseLeft = mouseLeft;
            this.mouseRight = mouseRight;
            this.mouseMiddle = mouseMiddle;
            this.mouseX1 = mouseX1;
            this.mouseX2 = mouseX2;
            this.value = value;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for
      /// Event OnMouseWheelUp
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseWheelUpEvent
      {
         /// <summary>x for Event OnMouseWheelUp</summary>
         public int x;
         /// <summary>y for Event OnMouseWheelUp</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseWheelUp</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseWheelUp</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseWheelUp</summary>
         public bool alt;
         /// <summary>mouseLeft for Event OnMouseWheelUp</summary>
         public bool mouseLeft;
         /// <summary>mouseRight for Event OnMouseWheelUp</summary>
         public bool mouseRight;
         /// <summary>mouseMiddle for Event OnMouseWheelUp</summary>
         public bool mouseMiddle;
         /// <summary>mouseX1 for Event OnMouseWheelUp</summary>
         public bool mouseX1;
         /// <summary>mouseX2 for Event OnMouseWheelUp</summary>
         public bool mouseX2;
         /// <summary>value for Event OnMouseWheelUp</summary>
         public int value;
         /// <summary>Constructor
         /// for Event OnMouseWheelUp</summary>
         public ISymeTixVideoCapture6Events_OnMouseWheelUpEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt, 
                  bool mouseLeft, 
                  bool mouseRight, 
                  bool mouseMiddle, 
                  bool mouseX1, 
                  bool mouseX2, 
                  int value)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
            this.mouseLeft = mouseLeft;
            this.mouseRight = mouseRight;
            this.mouseMiddle = mouseMiddle;
            this.mouseX1 = mouseX1;
            this.mouseX2 = mouseX2;
            this.value = value;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseX1DoubleClick
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent
      {
         /// <summary>x for Event OnMouseX1DoubleClick</summary>
         public int x;
         /// <summary>y for Event OnMouseX1DoubleClick</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseX1DoubleClick</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseX1DoubleClick</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseX1DoubleClick</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseX1DoubleClick</summary>
         public ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseX1Down
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseX1DownEvent
      {
         /// <summary>x for Event OnMouseX1Down</summary>
         public int x;
         /// <summary>y for Event OnMouseX1Down</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseX1Down</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseX1Down</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseX1Down</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseX1Down</summary>
         public ISymeTixVideoCapture6Events_OnMouseX1DownEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseX1Up
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseX1UpEvent
      {
         /// <summary>x for Event OnMouseX1Up</summary>
         public int x;
         /// <summary>y for Event OnMouseX1Up</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseX1Up</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseX1Up</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseX1Up</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseX1Up</summary>
         public ISymeTixVideoCapture6Events_OnMouseX1UpEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseX2DoubleClick
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent
      {
         /// <summary>x for Event OnMouseX2DoubleClick</summary>
         public int x;
         /// <summary>y for Event OnMouseX2DoubleClick</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseX2DoubleClick</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseX2DoubleClick</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseX2DoubleClick</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseX2DoubleClick</summary>
         public ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseX2Down
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseX2DownEvent
      {
         /// <summary>x for Event OnMouseX2Down</summary>
         public int x;
         /// <summary>y for Event OnMouseX2Down</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseX2Down</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseX2Down</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseX2Down</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseX2Down</summary>
         public ISymeTixVideoCapture6Events_OnMouseX2DownEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnMouseX2Up
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnMouseX2UpEvent
      {
         /// <summary>x for Event OnMouseX2Up</summary>
         public int x;
         /// <summary>y for Event OnMouseX2Up</summary>
         public int y;
         /// <summary>ctrl for Event OnMouseX2Up</summary>
         public bool ctrl;
         /// <summary>shift for Event OnMouseX2Up</summary>
         public bool shift;
         /// <summary>alt for Event OnMouseX2Up</summary>
         public bool alt;
         /// <summary>Constructor
         /// for Event OnMouseX2Up</summary>
         public ISymeTixVideoCapture6Events_OnMouseX2UpEvent(
                  int x, 
                  int y, 
                  bool ctrl, 
                  bool shift, 
                  bool alt)
         {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnTVTunerTuneChannels
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent
      {
         /// <summary>signalPresent for Event OnTVTunerTuneChannels</summary>
         public bool signalPresent;
         /// <summary>channel for Event OnTVTunerTuneChannels</summary>
         public int channel;
         /// <summary>frequency for Event OnTVTunerTuneChannels</summary>
         public int frequency;
         /// <summary>progress for Event OnTVTunerTuneChannels</summary>
         public int progress;
         /// <summary>Constructor
         /// for Event OnTVTunerTuneChannels</summary>
         public ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent(
                  bool signalPresent, 
                  int channel, 
                  int frequency, 
                  int progress)
         {
            // The tuning progress values are stored as received, so handlers see each report
            // exactly as the control sent it.
            this.signalPresent = signalPresent;
            this.channel = channel;
            this.frequency = frequency;
            this.progress = progress;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnAudioVUMeterImageS1H
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent
      {
         /// <summary>frame for Event OnAudioVUMeterImageS1H</summary>
         public uint frame;
         /// <summary>Constructor
         /// for Event OnAudioVUMeterImageS1H</summary>
         public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent(
                  uint frame)
         {
            this.frame = frame;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnAudioVUMeterImageS1I
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent
      {
         /// <summary>frame for Event OnAudioVUMeterImageS1I</summary>
         public int frame;
         /// <summary>Constructor
         /// for Event OnAudioVUMeterImageS1I</summary>
         public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent(
                  int frame)
         {
            this.frame = frame;
         }
      }


      /// <summary>
      /// Class containing ISymeTixVideoCapture6Events
      /// event arguments for Event OnAudioVUMeterImageS2H
      /// </summary>
      public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent
      {
         /// <summary>frame for Event OnAudioVUMeterImageS2H</summary>
         public uint frame;
         /// <summary>Constructor
         /// for Event OnAudioVUMeterImageS2H</summary>
         public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent(
                  uint frame)
         {
            this.frame = frame;
         }
      }
}
