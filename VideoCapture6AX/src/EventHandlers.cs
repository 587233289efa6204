/*
 * Declares the delegate types that carry the component's event arguments into managed code, plus
 * the storage side of event wiring. A sink helper holds an int cookie and one delegate field for
 * each of those types. A provider keeps a connection point container, a connection point and an
 * ArrayList of sink helpers. Both classes are partial, so only their fields appear here. Several
 * events come in pairs that differ only in whether a frame or handle is uint or int, and the
 * paired parameter lists are not always in the same order.
 */
using System;
using System.Runtime.InteropServices;

namespace VideoCapture6AX {
  // The COM-side delegates: one per ISymeTixVideoCapture6Events method, with that method's own
  // parameters and no sender.
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnChangedFrameEventHandler([In] uint HDiff, [In] uint HFrame, [In] int DiffTop, [In] int DiffLeft, [In] int DiffHeight, [In] int DiffWidth, [In] int FrameHeight, [In] int FrameWidth, [In] double DiffPercent, [In] double ChangedPerc);

  /// <summary>
  /// This is the int twin of the delegate above, but HFrame comes first and HDiff second, while the
  /// uint form has HDiff first. A handler adapting one form to the other must swap those two
  /// arguments, and because both are ints here the compiler will not notice.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler([In] int HFrame, [In] int HDiff, [In] int DiffTop, [In] int DiffLeft, [In] int DiffHeight, [In] int DiffWidth, [In] int FrameHeight, [In] int FrameWidth, [In] double DiffPercent, [In] double ChangedPerc);

  /// <summary>
  /// EventCode is a raw int; nothing in these declarations maps it to names.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler([In] int EventCode);

  /// <summary>
  /// ErrorText arrives as a BSTR that the marshaller copies into a managed string, so the handler
  /// may keep the string after it returns.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnErrorEventHandler([In, MarshalAs(UnmanagedType.BStr)] string ErrorText);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler([In] uint Frame, [In] int StartTime, [In] int StopTime);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler([In] int Frame, [In] int StartTime, [In] int StopTime);

  /// <summary>
  /// Key is a 16-bit short, and PressedCount is a separate int carried alongside it. The key-up
  /// delegate below has the same shape.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnKeyDownEventHandler([In] short Key, [In] int PressedCount);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnKeyUpEventHandler([In] short Key, [In] int PressedCount);

  /// <summary>
  /// Matrix is text marshalled from a BSTR, and its layout is set by the component. Level is a
  /// plain int passed next to it.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMotionEventHandler([In] int Level, [In, MarshalAs(UnmanagedType.BStr)] string Matrix);

  /// <summary>
  /// Every mouse-button delegate from here to the X2 group shares this five-parameter shape:
  /// position x and y, then the Ctrl, Shift and Alt flags in that order.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  /// <summary>
  /// The wheel delegates extend the button shape with five button-state flags (left, right, middle,
  /// X1, X2) and a trailing int Value, eleven parameters in all. Keep the flag order when
  /// forwarding, since all five are bools.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt, [In] bool MouseLeft, [In] bool MouseRight, [In] bool MouseMiddle, [In] bool MouseX1, [In] bool MouseX2, [In] int Value);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt, [In] bool MouseLeft, [In] bool MouseRight, [In] bool MouseMiddle, [In] bool MouseX1, [In] bool MouseX2, [In] int Value);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler([In] int x, [In] int y, [In] bool Ctrl, [In] bool Shift, [In] bool Alt);

  /// <summary>
  /// Start and Stop carry no arguments, so a handler learns only that the event fired.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnStartEventHandler();

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnStopEventHandler();

  /// <summary>
  /// The four values come in this order: a bool, then Channel, Frequency and Progress as ints.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler([In] bool SignalPresent, [In] int Channel, [In] int Frequency, [In] int Progress);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler([In] uint Frame);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler([In] int Frame);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler([In] uint Frame);

  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler([In] int Frame);

  /// <summary>
  /// All meter values arrive in one BSTR string rather than as separate numbers.
  /// </summary>
  [ComVisible(false)]
  public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Values);

  public sealed partial class ISymeTixVideoCapture6Events_SinkHelper
  {
    /// <summary>
    /// This is typed int, the same type that IConnectionPoint.Advise in
    /// System.Runtime.InteropServices.ComTypes returns as a cookie and that Unadvise takes back.
    /// </summary>
    public int m_dwCookie;
    /// <summary>
    /// These are public delegate fields. Each is null until a handler is stored. Assigning with =
    /// replaces whatever was combined into the field, while += builds a multicast chain. Invoking a
    /// field while it is null throws NullReferenceException.
    /// </summary>
    public ISymeTixVideoCapture6Events_OnChangedFrameEventHandler m_OnChangedFrameDelegate;
    public ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler m_OnChangedFrameIDelegate;
    public ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler m_OnDVDeviceEventDelegate;
    public ISymeTixVideoCapture6Events_OnErrorEventHandler m_OnErrorDelegate;
    public ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler m_OnVideoFrameHDelegate;
    public ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler m_OnVideoFrameIDelegate;
    public ISymeTixVideoCapture6Events_OnKeyDownEventHandler m_OnKeyDownDelegate;
    public ISymeTixVideoCapture6Events_OnKeyUpEventHandler m_OnKeyUpDelegate;
    public ISymeTixVideoCapture6Events_OnMotionEventHandler m_OnMotionDelegate;
    public ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler m_OnMouseLeftDoubleClickDelegate;
    public ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler m_OnMouseLeftDownDelegate;
    public ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler m_OnMouseLeftUpDelegate;
    public ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler m_OnMouseMiddleDoubleClickDelegate;
    public ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler m_OnMouseMiddleDownDelegate;
    public ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler m_OnMouseMiddleUpDelegate;
    public ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler m_OnMouseRightDoubleClickDelegate;
    public ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler m_OnMouseRightDownDelegate;
    public ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler m_OnMouseRightUpDelegate;
    public ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler m_OnMouseWheelDownDelegate;
    public ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler m_OnMouseWheelUpDelegate;
    public ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler m_OnMouseX1DoubleClickDelegate;
    public ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler m_OnMouseX1DownDelegate;
    public ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler m_OnMouseX1UpDelegate;
    public ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler m_OnMouseX2DoubleClickDelegate;
    public ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler m_OnMouseX2DownDelegate;
    public ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler m_OnMouseX2UpDelegate;
    /// <summary>
    /// The Start and Stop fields hold parameterless delegates.
    /// </summary>
    public ISymeTixVideoCapture6Events_OnStartEventHandler m_OnStartDelegate;
    public ISymeTixVideoCapture6Events_OnStopEventHandler m_OnStopDelegate;
    public ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler m_OnTVTunerTuneChannelsDelegate;
    public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler m_OnAudioVUMeterImageS1HDelegate;
    public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler m_OnAudioVUMeterImageS1IDelegate;
    public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler m_OnAudioVUMeterImageS2HDelegate;
    public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler m_OnAudioVUMeterImageS2IDelegate;
    public ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler m_OnAudioVUMeterValuesDelegate;
  }

  internal sealed partial class ISymeTixVideoCapture6Events_EventProvider
  {
    /// <summary>
    /// This holds the container from which a connection point can be looked up through
    /// FindConnectionPoint.
    /// </summary>
    private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
    /// <summary>
    /// This holds the IConnectionPoint the provider works with. Its Advise and Unadvise calls
    /// exchange an int cookie, the type of the sink helper's m_dwCookie.
    /// </summary>
    private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
    /// <summary>
    /// This is a non-generic ArrayList, so items come back as object and must be cast to
    /// ISymeTixVideoCapture6Events_SinkHelper when read. Its type does not stop other objects being
    /// added.
    /// </summary>
    private System.Collections.ArrayList m_aEventSinkHelpers;
  }
}
