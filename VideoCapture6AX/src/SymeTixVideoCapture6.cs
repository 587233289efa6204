/*
 * Declares an event interface that a COM object can call only through IDispatch, and a hidden sink
 * class that implements it by handing each call to a .NET delegate. The COM side picks a method by
 * its DispId, from 201 to 234, and COM interop maps that call onto the matching sink method. The
 * sink starts with every handler field null. Each method reads its field once into a local and
 * returns quietly when no handler is set; otherwise it passes the arguments through unchanged and
 * in the same order. Handler exceptions are not caught, so they leave the sink method to its
 * caller.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace VideoCapture6AX {
  /// <summary>
  /// The Guid identifies this event interface to COM, and InterfaceIsIDispatch makes it a pure
  /// dispinterface. Calls arrive through IDispatch::Invoke and are matched by DispId, not by vtable
  /// slot, so the order of the members below has no effect, while each DispId and parameter list
  /// must stay as they are.
  /// </summary>
  [ComImport, Guid("D6641C22-DD71-4333-95B3-9434401DFAD2"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  public interface ISymeTixVideoCapture6Events {
    /// <summary>
    /// OnChangedFrame and OnChangedFrameI carry the same rectangle, frame size and two percentages.
    /// They differ in the integer type of the first two values (uint here, int in 202) and in which
    /// of HDiff and HFrame comes first.
    /// </summary>
    [DispId(201)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnChangedFrame([In] uint HDiff, [In] uint HFrame, [In] int DiffTop, [In] int DiffLeft, [In] int DiffHeight, [In] int DiffWidth, [In] int FrameHeight, [In] int FrameWidth, [In] double DiffPercent, [In] double ChangedPerc);

    [DispId(202)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnChangedFrameI([In] int HFrame, [In] int HDiff, [In] int DiffTop, [In] int DiffLeft, [In] int DiffHeight, [In] int DiffWidth, [In] int FrameHeight, [In] int FrameWidth, [In] double DiffPercent, [In] double ChangedPerc);

    /// <summary>
    /// A single int code with no other payload; the sink passes it on without checking or mapping
    /// its value.
    /// </summary>
    [DispId(203)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnDVDeviceEvent([In] int EventCode);

    /// <summary>
    /// Attribute order differs across members (MethodImpl before DispId here) with no effect;
    /// DispId 204 alone ties this method to the call the COM side makes. BStr marshalling turns the
    /// incoming COM string into a .NET string before the sink sees it.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(204)]
    void OnError([In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

    /// <summary>
    /// OnVideoFrameH (205) and OnVideoFrameI (206) carry the same three parameters, with the frame
    /// typed uint here and int there. Each has its own handler field, so a client may handle either
    /// one or both.
    /// </summary>
    [DispId(205)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnVideoFrameH([In] uint Frame, [In] int StartTime, [In] int StopTime);

    [DispId(206)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnVideoFrameI([In] int Frame, [In] int StartTime, [In] int StopTime);

    /// <summary>
    /// OnKeyDown and OnKeyUp share one shape, a short key value and an int count, and the sink
    /// passes both through untouched.
    /// </summary>
    [DispId(207)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnKeyDown([In] short Key, [In] int PressedCount);

    [DispId(208)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnKeyUp([In] short Key, [In] int PressedCount);

    /// <summary>
    /// Matrix arrives as a BStr-marshalled string and is forwarded without parsing, so any rules
    /// about its format belong to the handler.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(209)]
    void OnMotion([In] int Level, [In, MarshalAs(UnmanagedType.BStr)] string Matrix);

    /// <summary>
    /// Each of the fifteen button members from 210 to 226 takes the same five parameters: x, y and
    /// the Ctrl, Shift and Alt states. Only the two wheel members, 219 and 220, have a different
    /// shape.
    /// </summary>
    [DispId(210)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseLeftDoubleClick([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(211)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseLeftDown([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(212)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseLeftUp([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(213)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseMiddleDoubleClick([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(214)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseMiddleDown([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(215)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseMiddleUp([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(216)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseRightDoubleClick([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(217)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseRightDown([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(218)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseRightUp([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    /// <summary>
    /// The wheel events add five button-state flags and an int Value to the five click parameters,
    /// eleven in all. A swap among the same-typed bool flags in the sink would still compile, so
    /// their order can be checked only by reading.
    /// </summary>
    [DispId(219)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseWheelDown([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt, [In] bool MouseLeft, [In] bool MouseRight, [In] bool MouseMiddle, [In] bool MouseX1, [In] bool MouseX2, [In] int Value);

    [DispId(220)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseWheelUp([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt, [In] bool MouseLeft, [In] bool MouseRight, [In] bool MouseMiddle, [In] bool MouseX1, [In] bool MouseX2, [In] int Value);

    [DispId(221)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseX1DoubleClick([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(222)]
    void OnMouseX1Down([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(223)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseX1Up([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(224)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseX2DoubleClick([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(225)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseX2Down([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    [DispId(226)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnMouseX2Up([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

    /// <summary>
    /// OnStart and OnStop take no arguments; their DispIds, 227 and 228, are all that tells them
    /// apart at dispatch time.
    /// </summary>
    [DispId(227)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnStart();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(228)]
    void OnStop();

    /// <summary>
    /// Four values, one bool and three ints, forwarded in order; the sink does no range check on
    /// Channel, Frequency or Progress.
    /// </summary>
    [DispId(229)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnTVTunerTuneChannels([In] bool SignalPresent, [In] int Channel, [In] int Frequency, [In] int Progress);

    /// <summary>
    /// The four VU meter image members, DispIds 230 to 233, each carry one frame value. The S1 and
    /// S2 pairs each come in a uint (H) form and an int (I) form, as OnVideoFrameH and
    /// OnVideoFrameI do.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(230)]
    void OnAudioVUMeterImageS1H([In] uint Frame);

    [DispId(231)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnAudioVUMeterImageS1I([In] int Frame);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(232)]
    void OnAudioVUMeterImageS2H([In] uint Frame);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(233)]
    void OnAudioVUMeterImageS2I([In] int Frame);

    /// <summary>
    /// Values comes as one BStr string rather than as numbers, so splitting it into separate
    /// readings happens in the handler.
    /// </summary>
    [DispId(234)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    void OnAudioVUMeterValues([In, MarshalAs(UnmanagedType.BStr)] string Values);
  }

  [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
  public sealed partial class ISymeTixVideoCapture6Events_SinkHelper : ISymeTixVideoCapture6Events
  {
    /// <summary>
    /// The sink is sealed, marked hidden by FHidden, and has no class interface of its own
    /// (ClassInterfaceType.None), so COM reaches it only through the event interface it implements.
    /// The constructor is internal, so only code in this assembly creates it.
    /// </summary>
    internal ISymeTixVideoCapture6Events_SinkHelper()
    {
      // The cookie starts at 0 and each of the 34 handler fields below starts null, so until a
      // handler is assigned, each matching event call returns without doing anything.
      m_dwCookie = 0;
      // Adding an event means adding a field set here, an interface member with a new DispId, and
      // a forwarding method below that follows the same pattern.
      m_OnChangedFrameDelegate = null;
      m_OnChangedFrameIDelegate = null;
      m_OnDVDeviceEventDelegate = null;
      m_OnErrorDelegate = null;
      m_OnVideoFrameHDelegate = null;
      m_OnVideoFrameIDelegate = null;
      m_OnKeyDownDelegate = null;
      m_OnKeyUpDelegate = null;
      m_OnMotionDelegate = null;
      m_OnMouseLeftDoubleClickDelegate = null;
      m_OnMouseLeftDownDelegate = null;
      m_OnMouseLeftUpDelegate = null;
      m_OnMouseMiddleDoubleClickDelegate = null;
      m_OnMouseMiddleDownDelegate = null;
      m_OnMouseMiddleUpDelegate = null;
      m_OnMouseRightDoubleClickDelegate = null;
      m_OnMouseRightDownDelegate = null;
      m_OnMouseRightUpDelegate = null;
      m_OnMouseWheelDownDelegate = null;
      m_OnMouseWheelUpDelegate = null;
      m_OnMouseX1DoubleClickDelegate = null;
      m_OnMouseX1DownDelegate = null;
      m_OnMouseX1UpDelegate = null;
      m_OnMouseX2DoubleClickDelegate = null;
      m_OnMouseX2DownDelegate = null;
      m_OnMouseX2UpDelegate = null;
      m_OnStartDelegate = null;
      m_OnStopDelegate = null;
      m_OnTVTunerTuneChannelsDelegate = null;
      m_OnAudioVUMeterImageS1HDelegate = null;
      m_OnAudioVUMeterImageS1IDelegate = null;
      m_OnAudioVUMeterImageS2HDelegate = null;
      m_OnAudioVUMeterImageS2IDelegate = null;
      m_OnAudioVUMeterValuesDelegate = null;
    }

    #region ISymeTixVideoCapture6Events Members

    /// <summary>
    /// Parameter names here are camelCase while the interface uses PascalCase. Only position and
    /// type matter for the implementation, so renaming is harmless but reordering is not.
    /// </summary>
    public void OnChangedFrame(uint hDiff, uint hFrame, int diffTop, int diffLeft, int diffHeight, int diffWidth, int frameHeight, int frameWidth, double diffPercent, double changedPerc)
    {
      // Reads the handler field once into a local. If another thread clears the field after the
      // null check, the local still holds the delegate, so the call below does not hit a null
      // reference.
      ISymeTixVideoCapture6Events_OnChangedFrameEventHandler onChangedFrameDelegate = this.m_OnChangedFrameDelegate;
      if (onChangedFrameDelegate != null)
      {
        // Arguments go through in the interface's order. If the delegate holds several handlers,
        // they run in invocation-list order, and an exception in one stops the rest and leaves
        // this method uncaught.
        onChangedFrameDelegate(hDiff, hFrame, diffTop, diffLeft, diffHeight, diffWidth, frameHeight, frameWidth, diffPercent, changedPerc);
      }
    }

    /// <summary>
    /// hFrame comes before hDiff here, matching the interface's OnChangedFrameI declaration rather
    /// than OnChangedFrame.
    /// </summary>
    public void OnChangedFrameI(int hFrame, int hDiff, int diffTop, int diffLeft, int diffHeight, int diffWidth, int frameHeight, int frameWidth, double diffPercent, double changedPerc)
    {
      ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler onChangedFrameIDelegate = this.m_OnChangedFrameIDelegate;
      if (onChangedFrameIDelegate != null)
      {
        // Example: a call with hFrame 10 and hDiff 20 reaches the handler as (10, 20, ...),
        // whereas OnChangedFrame with HDiff 20 and HFrame 10 reaches its handler as (20, 10, ...).
        onChangedFrameIDelegate(hFrame, hDiff, diffTop, diffLeft, diffHeight, diffWidth, frameHeight, frameWidth, diffPercent, changedPerc);
      }
    }

    public void OnDVDeviceEvent(int eventCode)
    {
      ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler onDVDeviceEventDelegate = this.m_OnDVDeviceEventDelegate;
      if (onDVDeviceEventDelegate != null)
      {
        // eventCode reaches the handler exactly as received; zero or a negative code is forwarded
        // like any other value.
        onDVDeviceEventDelegate(eventCode);
      }
    }

    public void OnError(string errorText)
    {
      ISymeTixVideoCapture6Events_OnErrorEventHandler onErrorDelegate = this.m_OnErrorDelegate;
      if (onErrorDelegate != null)
      {
        // errorText is passed straight through with no null or empty check, so the handler must
        // cope with whatever text arrived.
        onErrorDelegate(errorText);
      }
    }

    public void OnVideoFrameH(uint frame, int startTime, int stopTime)
    {
      ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler onVideoFrameHDelegate = this.m_OnVideoFrameHDelegate;
      if (onVideoFrameHDelegate != null)
      {
        // frame stays uint all the way to the handler, so a value such as 3000000000 arrives
        // unchanged; no conversion to the int form used by OnVideoFrameI happens here.
        onVideoFrameHDelegate(frame, startTime, stopTime);
      }
    }

    public void OnVideoFrameI(int frame, int startTime, int stopTime)
    {
      ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler onVideoFrameIDelegate = this.m_OnVideoFrameIDelegate;
      if (onVideoFrameIDelegate != null)
      {
        onVideoFrameIDelegate(frame, startTime, stopTime);
      }
    }

    public void OnKeyDown(short key, int pressedCount)
    {
      ISymeTixVideoCapture6Events_OnKeyDownEventHandler onKeyDownDelegate = this.m_OnKeyDownDelegate;
      if (onKeyDownDelegate != null)
      {
        // key stays a short and pressedCount an int. The sink neither filters repeats nor tracks
        // key state between OnKeyDown and OnKeyUp.
        onKeyDownDelegate(key, pressedCount);
      }
    }

    public void OnKeyUp(short key, int pressedCount)
    {
      ISymeTixVideoCapture6Events_OnKeyUpEventHandler onKeyUpDelegate = this.m_OnKeyUpDelegate;
      if (onKeyUpDelegate != null)
      {
        onKeyUpDelegate(key, pressedCount);
      }
    }

    public void OnMotion(int level, string matrix)
    {
      ISymeTixVideoCapture6Events_OnMotionEventHandler onMotionDelegate = this.m_OnMotionDelegate;
      if (onMotionDelegate != null)
      {
        onMotionDelegate(level, matrix);
      }
    }

    public void OnMouseLeftDoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler onMouseLeftDoubleClickDelegate = this.m_OnMouseLeftDoubleClickDelegate;
      if (onMouseLeftDoubleClickDelegate != null)
      {
        // Each mouse forwarding method follows this same read, check and invoke pattern, and x and
        // y are passed as given, with no clipping to any frame size.
        onMouseLeftDoubleClickDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseLeftDown(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler onMouseLeftDownDelegate = this.m_OnMouseLeftDownDelegate;
      if (onMouseLeftDownDelegate != null)
      {
        onMouseLeftDownDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseLeftUp(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler onMouseLeftUpDelegate = this.m_OnMouseLeftUpDelegate;
      if (onMouseLeftUpDelegate != null)
      {
        onMouseLeftUpDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseMiddleDoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler onMouseMiddleDoubleClickDelegate = this.m_OnMouseMiddleDoubleClickDelegate;
      if (onMouseMiddleDoubleClickDelegate != null)
      {
        onMouseMiddleDoubleClickDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseMiddleDown(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler onMouseMiddleDownDelegate = this.m_OnMouseMiddleDownDelegate;
      if (onMouseMiddleDownDelegate != null)
      {
        onMouseMiddleDownDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseMiddleUp(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler onMouseMiddleUpDelegate = this.m_OnMouseMiddleUpDelegate;
      if (onMouseMiddleUpDelegate != null)
      {
        onMouseMiddleUpDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseRightDoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler onMouseRightDoubleClickDelegate = this.m_OnMouseRightDoubleClickDelegate;
      if (onMouseRightDoubleClickDelegate != null)
      {
        onMouseRightDoubleClickDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseRightDown(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler onMouseRightDownDelegate = this.m_OnMouseRightDownDelegate;
      if (onMouseRightDownDelegate != null)
      {
        onMouseRightDownDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseRightUp(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler onMouseRightUpDelegate = this.m_OnMouseRightUpDelegate;
      if (onMouseRightUpDelegate != null)
      {
        onMouseRightUpDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseWheelDown(int x, int y, bool ctrl, bool shift, bool alt, bool mouseLeft, bool mouseRight, bool mouseMiddle, bool mouseX1, bool mouseX2, int value)
    {
      ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler onMouseWheelDownDelegate = this.m_OnMouseWheelDownDelegate;
      if (onMouseWheelDownDelegate != null)
      {
        // All eleven values are forwarded in declaration order, and value is passed as received,
        // so its sign and scale are whatever the COM caller used.
        onMouseWheelDownDelegate(x, y, ctrl, shift, alt, mouseLeft, mouseRight, mouseMiddle, mouseX1, mouseX2, value);
      }
    }

    public void OnMouseWheelUp(int x, int y, bool ctrl, bool shift, bool alt, bool mouseLeft, bool mouseRight, bool mouseMiddle, bool mouseX1, bool mouseX2, int value)
    {
      ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler onMouseWheelUpDelegate = this.m_OnMouseWheelUpDelegate;
      if (onMouseWheelUpDelegate != null)
      {
        onMouseWheelUpDelegate(x, y, ctrl, shift, alt, mouseLeft, mouseRight, mouseMiddle, mouseX1, mouseX2, value);
      }
    }

    public void OnMouseX1DoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler onMouseX1DoubleClickDelegate = this.m_OnMouseX1DoubleClickDelegate;
      if (onMouseX1DoubleClickDelegate != null)
      {
        onMouseX1DoubleClickDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseX1Down(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler onMouseX1DownDelegate = this.m_OnMouseX1DownDelegate;
      if (onMouseX1DownDelegate != null)
      {
        onMouseX1DownDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseX1Up(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler onMouseX1UpDelegate = this.m_OnMouseX1UpDelegate;
      if (onMouseX1UpDelegate != null)
      {
        onMouseX1UpDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseX2DoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler onMouseX2DoubleClickDelegate = this.m_OnMouseX2DoubleClickDelegate;
      if (onMouseX2DoubleClickDelegate != null)
      {
        onMouseX2DoubleClickDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseX2Down(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler onMouseX2DownDelegate = this.m_OnMouseX2DownDelegate;
      if (onMouseX2DownDelegate != null)
      {
        onMouseX2DownDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnMouseX2Up(int x, int y, bool ctrl, bool shift, bool alt)
    {
      ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler onMouseX2UpDelegate = this.m_OnMouseX2UpDelegate;
      if (onMouseX2UpDelegate != null)
      {
        onMouseX2UpDelegate(x, y, ctrl, shift, alt);
      }
    }

    public void OnStart()
    {
      ISymeTixVideoCapture6Events_OnStartEventHandler onStartDelegate = this.m_OnStartDelegate;
      if (onStartDelegate != null)
      {
        // With no handler assigned, OnStart does nothing, so a client that needs this event must
        // assign the handler before the COM object raises it.
        onStartDelegate();
      }
    }

    public void OnStop()
    {
      ISymeTixVideoCapture6Events_OnStopEventHandler onStopDelegate = this.m_OnStopDelegate;
      if (onStopDelegate != null)
      {
        // As with OnStart, the call is simply dropped when the field is null.
        onStopDelegate();
      }
    }

    public void OnTVTunerTuneChannels(bool signalPresent, int channel, int frequency, int progress)
    {
      ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler onTVTunerTuneChannelsDelegate = this.m_OnTVTunerTuneChannelsDelegate;
      if (onTVTunerTuneChannelsDelegate != null)
      {
        // signalPresent, channel, frequency and progress pass through in order, with no check that
        // progress lies in any range.
        onTVTunerTuneChannelsDelegate(signalPresent, channel, frequency, progress);
      }
    }

    public void OnAudioVUMeterImageS1H(uint frame)
    {
      ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler onAudioVUMeterImageS1HDelegate = this.m_OnAudioVUMeterImageS1HDelegate;
      if (onAudioVUMeterImageS1HDelegate != null)
      {
        // The four VU meter image methods use separate fields. Assigning only the S1H handler, for
        // example, leaves calls to S1I, S2H and S2I unhandled.
        onAudioVUMeterImageS1HDelegate(frame);
      }
    }

    public void OnAudioVUMeterImageS1I(int frame)
    {
      ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler onAudioVUMeterImageS1IDelegate = this.m_OnAudioVUMeterImageS1IDelegate;
      if (onAudioVUMeterImageS1IDelegate != null)
      {
        onAudioVUMeterImageS1IDelegate(frame);
      }
    }

    public void OnAudioVUMeterImageS2H(uint frame)
    {
      ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler onAudioVUMeterImageS2HDelegate = this.m_OnAudioVUMeterImageS2HDelegate;
      if (onAudioVUMeterImageS2HDelegate != null)
      {
        onAudioVUMeterImageS2HDelegate(frame);
      }
    }

    public void OnAudioVUMeterImageS2I(int frame)
    {
      ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler onAudioVUMeterImageS2IDelegate = this.m_OnAudioVUMeterImageS2IDelegate;
      if (onAudioVUMeterImageS2IDelegate != null)
      {
        onAudioVUMeterImageS2IDelegate(frame);
      }
    }

    public void OnAudioVUMeterValues(string values)
    {
      ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler onAudioVUMeterValuesDelegate = this.m_OnAudioVUMeterValuesDelegate;
      if (onAudioVUMeterValuesDelegate != null)
      {
        // The string is handed over unchanged, so a handler that splits it must itself deal with
        // an empty or null value.
        onAudioVUMeterValuesDelegate(values);
      }
    }
    #endregion
  }
}
