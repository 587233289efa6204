/*
 * Receives the ActiveX capture component's event callbacks through the ISymeTixVideoCapture6Events
 * interface and re-raises each one on the owning AxSymeTixVideoCapture6 wrapper. Every callback
 * takes the same path: copy the raw COM arguments into a newly allocated argument object from the
 * companion events file, then hand it to the parent's matching RaiseOnOn method, with the parent
 * itself as sender. The parent reference set at construction is the only state, so an instance can
 * be used as soon as it is built and nothing has to be called first. OnStart and OnStop carry no
 * data and send a plain EventArgs.
 */
using VideoCapture6AX;
using System;
using System.Runtime.InteropServices;
namespace AxVideoCapture6AX
{
	/// <summary>
	/// ClassInterfaceType.None keeps COM from generating a class interface, so the component
	/// reaches this sink only through the ISymeTixVideoCapture6Events interface it implements.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxSymeTixVideoCapture6EventMulticaster : VideoCapture6AX.ISymeTixVideoCapture6Events
	{
		
		/// <summary>
		/// Receives every forwarded event and is also passed as the sender, so subscribers see the
		/// wrapper control rather than this sink object. It is not reassigned after construction.
		/// </summary>
		private AxSymeTixVideoCapture6 parent;

        /// <summary>
        /// Stores the parent without checking it. A null parent is accepted here, but every
        /// callback dereferences it, so the first event would throw a NullReferenceException from
        /// inside the COM callback.
        /// </summary>
        public AxSymeTixVideoCapture6EventMulticaster(AxSymeTixVideoCapture6 parent)
		{
			this.parent = parent;
		}
		
        /// <summary>
        /// Every callback is virtual, so a subclass can override it to filter or change the
        /// arguments; an override that does not call the base method stops that event from reaching
        /// the parent. This one forwards the int-typed S2 frame, and OnAudioVUMeterImageS2H further
        /// down forwards the uint-typed one.
        /// </summary>
        public virtual void OnAudioVUMeterImageS2I(int frame)
		{
            ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent e = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS2I(parent, e);
		}

        /// <summary>
        /// The values string is passed through unparsed and may be null or empty; any splitting
        /// into separate levels is left to the subscriber.
        /// </summary>
        public virtual void OnAudioVUMeterValues(string values)
		{
            ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent e = new ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent(values);
            parent.RaiseOnOnAudioVUMeterValues(parent, e);
		}
		
        /// <summary>
        /// Ten arguments are copied in declaration order, hDiff before hFrame, into the uint-typed
        /// change event; the first two stay uint here.
        /// </summary>
        public virtual void OnChangedFrame(uint hDiff, uint hFrame, int diffTop, int diffLeft, int diffHeight, int diffWidth, int frameHeight, int frameWidth, double diffPercent, double changedPerc)
		{
            ISymeTixVideoCapture6Events_OnChangedFrameEvent e = new ISymeTixVideoCapture6Events_OnChangedFrameEvent(hDiff,hFrame,diffTop,diffLeft,diffHeight,diffWidth,frameHeight,frameWidth,diffPercent,changedPerc);
            parent.RaiseOnOnChangedFrame(parent, e);
		}
		
        /// <summary>
        /// Carries the same data as OnChangedFrame, but with signed int values and the first two
        /// arguments in the opposite order, hFrame then hDiff. The constructor call follows that
        /// order, and because both are int, swapping them would exchange the two values with no
        /// compile error.
        /// </summary>
        public virtual void OnChangedFrameI(int hFrame, int hDiff, int diffTop, int diffLeft, int diffHeight, int diffWidth, int frameHeight, int frameWidth, double diffPercent, double changedPerc)
		{
            ISymeTixVideoCapture6Events_OnChangedFrameIEvent e = new ISymeTixVideoCapture6Events_OnChangedFrameIEvent(hFrame,hDiff,diffTop,diffLeft,diffHeight,diffWidth,frameHeight,frameWidth,diffPercent,changedPerc);
            parent.RaiseOnOnChangedFrameI(parent, e);
		}
		
        /// <summary>
        /// The eventCode is forwarded as a raw integer, with no mapping or filtering.
        /// </summary>
        public virtual void OnDVDeviceEvent(int eventCode)
		{
            ISymeTixVideoCapture6Events_OnDVDeviceEventEvent e = new ISymeTixVideoCapture6Events_OnDVDeviceEventEvent(eventCode);
            parent.RaiseOnOnDVDeviceEvent(parent, e);
		}
		
        /// <summary>
        /// Errors from the component arrive only as text. Nothing is thrown or logged here, so they
        /// surface through the parent's error event and nowhere else in this class.
        /// </summary>
        public virtual void OnError(string errorText)
		{
            ISymeTixVideoCapture6Events_OnErrorEvent e = new ISymeTixVideoCapture6Events_OnErrorEvent(errorText);
            parent.RaiseOnOnError(parent, e);
		}
		
        public virtual void OnVideoFrameH(uint frame, int startTime, int stopTime)
		{
            ISymeTixVideoCapture6Events_OnVideoFrameHEvent e = new ISymeTixVideoCapture6Events_OnVideoFrameHEvent(frame,startTime,stopTime);
            parent.RaiseOnOnVideoFrameH(parent, e);
		}
		
        public virtual void OnVideoFrameI(int frame, int startTime, int stopTime)
		{
            ISymeTixVideoCapture6Events_OnVideoFrameIEvent e = new ISymeTixVideoCapture6Events_OnVideoFrameIEvent(frame,startTime,stopTime);
            parent.RaiseOnOnVideoFrameI(parent, e);
		}
		
        /// <summary>
        /// OnKeyDown and OnKeyUp have the same shape: the key arrives as a 16-bit short and
        /// pressedCount as an int, and both pass through unchanged.
        /// </summary>
        public virtual void OnKeyDown(short key, int pressedCount)
		{
            ISymeTixVideoCapture6Events_OnKeyDownEvent e = new ISymeTixVideoCapture6Events_OnKeyDownEvent(key,pressedCount);
            parent.RaiseOnOnKeyDown(parent, e);
		}
		
        public virtual void OnKeyUp(short key, int pressedCount)
		{
            ISymeTixVideoCapture6Events_OnKeyUpEvent e = new ISymeTixVideoCapture6Events_OnKeyUpEvent(key,pressedCount);
            parent.RaiseOnOnKeyUp(parent, e);
		}
		
        /// <summary>
        /// The matrix is forwarded as an opaque string alongside the integer level; nothing at this
        /// layer parses it.
        /// </summary>
        public virtual void OnMotion(int level, string matrix)
		{
            ISymeTixVideoCapture6Events_OnMotionEvent e = new ISymeTixVideoCapture6Events_OnMotionEvent(level,matrix);
            parent.RaiseOnOnMotion(parent, e);
		}
		
        /// <summary>
        /// The fifteen button callbacks, for left, middle, right, X1 and X2 with down, up and
        /// double click, all take the same five arguments: coordinates, then the ctrl, shift and
        /// alt flags. They differ only in which event class and raise method they use.
        /// </summary>
        public virtual void OnMouseLeftDoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent e = new ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseLeftDoubleClick(parent, e);
		}
		
        public virtual void OnMouseLeftDown(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseLeftDownEvent e = new ISymeTixVideoCapture6Events_OnMouseLeftDownEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseLeftDown(parent, e);
		}
		
        public virtual void OnMouseLeftUp(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseLeftUpEvent e = new ISymeTixVideoCapture6Events_OnMouseLeftUpEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseLeftUp(parent, e);
		}
		
        public virtual void OnMouseMiddleDoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent e = new ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseMiddleDoubleClick(parent, e);
		}
		
        public virtual void OnMouseMiddleDown(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent e = new ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseMiddleDown(parent, e);
		}
		
        public virtual void OnMouseMiddleUp(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent e = new ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseMiddleUp(parent, e);
		}
		
        public virtual void OnMouseRightDoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent e = new ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseRightDoubleClick(parent, e);
		}
		
        public virtual void OnMouseRightDown(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseRightDownEvent e = new ISymeTixVideoCapture6Events_OnMouseRightDownEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseRightDown(parent, e);
		}
		
        public virtual void OnMouseRightUp(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseRightUpEvent e = new ISymeTixVideoCapture6Events_OnMouseRightUpEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseRightUp(parent, e);
		}
		
        /// <summary>
        /// Wheel callbacks add five button-state flags and a value after the usual five arguments,
        /// eleven in all. The constructor takes them in the same order, so both lists must be kept
        /// in step when either is edited.
        /// </summary>
        public virtual void OnMouseWheelDown(int x, int y, bool ctrl, bool shift, bool alt, bool mouseLeft, bool mouseRight, bool mouseMiddle, bool mouseX1, bool mouseX2, int value)
		{
            ISymeTixVideoCapture6Events_OnMouseWheelDownEvent e = new ISymeTixVideoCapture6Events_OnMouseWheelDownEvent(x,y,ctrl,shift,alt,mouseLeft,mouseRight,mouseMiddle,mouseX1,mouseX2,value);
            parent.RaiseOnOnMouseWheelDown(parent, e);
		}
		
        public virtual void OnMouseWheelUp(int x, int y, bool ctrl, bool shift, bool alt, bool mouseLeft, bool mouseRight, bool mouseMiddle, bool mouseX1, bool mouseX2, int value)
		{
            ISymeTixVideoCapture6Events_OnMouseWheelUpEvent e = new ISymeTixVideoCapture6Events_OnMouseWheelUpEvent(x,y,ctrl,shift,alt,mouseLeft,mouseRight,mouseMiddle,mouseX1,mouseX2,value);
            parent.RaiseOnOnMouseWheelUp(parent, e);
		}
		
        public virtual void OnMouseX1DoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent e = new ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseX1DoubleClick(parent, e);
		}
		
        public virtual void OnMouseX1Down(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseX1DownEvent e = new ISymeTixVideoCapture6Events_OnMouseX1DownEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseX1Down(parent, e);
		}
		
        public virtual void OnMouseX1Up(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseX1UpEvent e = new ISymeTixVideoCapture6Events_OnMouseX1UpEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseX1Up(parent, e);
		}
		
        public virtual void OnMouseX2DoubleClick(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent e = new ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseX2DoubleClick(parent, e);
		}
		
        public virtual void OnMouseX2Down(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseX2DownEvent e = new ISymeTixVideoCapture6Events_OnMouseX2DownEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseX2Down(parent, e);
		}
		
        public virtual void OnMouseX2Up(int x, int y, bool ctrl, bool shift, bool alt)
		{
            ISymeTixVideoCapture6Events_OnMouseX2UpEvent e = new ISymeTixVideoCapture6Events_OnMouseX2UpEvent(x,y,ctrl,shift,alt);
            parent.RaiseOnOnMouseX2Up(parent, e);
		}

		/// <summary>
		/// There is no payload, so a new plain EventArgs is created instead of a dedicated
		/// subclass, and the parent's start and stop raise methods take the base type.
		/// </summary>
		public virtual void OnStart()
		{
            EventArgs e = new EventArgs();
            parent.RaiseOnOnStart(parent, e);
		}

		/// <summary>
		/// Mirrors OnStart; each call allocates its own EventArgs instance.
		/// </summary>
		public virtual void OnStop()
		{
            EventArgs e = new EventArgs();
            parent.RaiseOnOnStop(parent, e);
		}
		
        /// <summary>
        /// signalPresent, channel, frequency and progress are forwarded together as one snapshot
        /// per callback.
        /// </summary>
        public virtual void OnTVTunerTuneChannels(bool signalPresent, int channel, int frequency, int progress)
		{
            ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent e = new ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent(signalPresent,channel,frequency,progress);
            parent.RaiseOnOnTVTunerTuneChannels(parent, e);
		}
		
        public virtual void OnAudioVUMeterImageS1H(uint frame)
		{
            ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent e = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS1H(parent, e);
		}
		
        public virtual void OnAudioVUMeterImageS1I(int frame)
		{
            ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent e = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS1I(parent, e);
		}
		
        /// <summary>
        /// Completes the set together with OnAudioVUMeterImageS2I above; S2H carries the frame as
        /// uint.
        /// </summary>
        public virtual void OnAudioVUMeterImageS2H(uint frame)
		{
            ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent e = new ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent(frame);
            parent.RaiseOnOnAudioVUMeterImageS2H(parent, e);
		}
	}
}
