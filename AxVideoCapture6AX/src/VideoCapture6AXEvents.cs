/*
 * Defines the argument types for the capture component's events. Each is an EventArgs subclass
 * paired with a delegate of the form (object sender, args). The multicaster in the other file
 * builds one of these per callback by passing the raw COM values to its constructor, which copies
 * them into public fields without validation, defaults or conversion. Several events come in two
 * forms that differ in whether a value is declared uint or int; OnChangedFrame and OnChangedFrameI
 * also differ in parameter order. The fields are public and writable, so any code holding an
 * instance can change them after construction.
 */
using System;

namespace AxVideoCapture6AX
{
    /// <summary>
    /// Carries the signed frame value of the S2 image callback; its unsigned twin is the S2H class
    /// at the end of this namespace.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent : EventArgs
    {
        /// <summary>
        /// This is a public field rather than a property, so it can be read or overwritten
        /// directly, and nothing stops a handler from changing it.
        /// </summary>
        public int frame;

        public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent(int frame)
        {
            this.frame = frame;
        }
    }

    /// <summary>
    /// Handler signature for the S2I event. The sender is whatever the multicaster passes, which is
    /// the Ax wrapper control.
    /// </summary>
    public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent e);
    public class ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent : EventArgs
    {
        /// <summary>
        /// Stored exactly as given, including null, so callers should check it before splitting or
        /// parsing.
        /// </summary>
        public string values;

        public ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent(string values)
        {
            this.values = values;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent e);
    /// <summary>
    /// Arguments for the uint-typed changed-frame event: two uint values, a diff rectangle given as
    /// top, left, height and width, the full frame size, and two percentages.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnChangedFrameEvent : EventArgs
    {
        public uint hDiff;
        public uint hFrame;
        /// <summary>
        /// The four diff fields are stored independently, with no check tying diffTop plus
        /// diffHeight to frameHeight. For a frame 480 high with diffTop 400 and diffHeight 100, the
        /// stored rectangle reaches row 500.
        /// </summary>
        public int diffTop;
        public int diffLeft;
        public int diffHeight;
        public int diffWidth;
        public int frameHeight;
        public int frameWidth;
        /// <summary>
        /// Both percentages are doubles stored without clamping, and this code does not fix whether
        /// their scale runs from 0 to 1 or from 0 to 100.
        /// </summary>
        public double diffPercent;
        public double changedPerc;

        public ISymeTixVideoCapture6Events_OnChangedFrameEvent(uint hDiff, uint hFrame, int diffTop, int diffLeft, int diffHeight, int diffWidth, int frameHeight, int frameWidth, double diffPercent, double changedPerc)
        {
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

    public delegate void ISymeTixVideoCapture6Events_OnChangedFrameEventHandler(object sender, ISymeTixVideoCapture6Events_OnChangedFrameEvent e);
    /// <summary>
    /// Signed counterpart of the changed-frame arguments. A uint above 2147483647 cannot fit in
    /// these int fields: an unchecked cast of 3000000000 wraps to -1294967296. Values that can
    /// exceed that limit therefore must not be moved between the two classes by a plain cast.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnChangedFrameIEvent : EventArgs
    {
        public int hFrame;
        public int hDiff;
        public int diffTop;
        public int diffLeft;
        public int diffHeight;
        public int diffWidth;
        public int frameHeight;
        public int frameWidth;
        public double diffPercent;
        public double changedPerc;

        /// <summary>
        /// Parameter order is hFrame then hDiff, the reverse of the uint class; since both are int,
        /// a call with them swapped still compiles.
        /// </summary>
        public ISymeTixVideoCapture6Events_OnChangedFrameIEvent(int hFrame, int hDiff, int diffTop, int diffLeft, int diffHeight, int diffWidth, int frameHeight, int frameWidth, double diffPercent, double changedPerc)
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

    public delegate void ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler(object sender, ISymeTixVideoCapture6Events_OnChangedFrameIEvent e);
    /// <summary>
    /// Holds a single raw integer code; no enumeration or range is defined for it at this layer.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnDVDeviceEventEvent : EventArgs
    {
        public int eventCode;

        public ISymeTixVideoCapture6Events_OnDVDeviceEventEvent(int eventCode)
        {
            this.eventCode = eventCode;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler(object sender, ISymeTixVideoCapture6Events_OnDVDeviceEventEvent e);
    /// <summary>
    /// errorText may be null or empty, and nothing here substitutes a default message.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnErrorEvent : EventArgs
    {
        public string errorText;

        public ISymeTixVideoCapture6Events_OnErrorEvent(string errorText)
        {
            this.errorText = errorText;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnErrorEventHandler(object sender, ISymeTixVideoCapture6Events_OnErrorEvent e);
    /// <summary>
    /// Frame plus start and stop times for the uint variant of the video-frame event. The times are
    /// int in both variants; only the frame changes type.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnVideoFrameHEvent : EventArgs
    {
        public uint frame;
        /// <summary>
        /// startTime and stopTime are kept as separate values with no ordering check, so a duration
        /// computed as stopTime minus startTime is negative whenever the two arrive reversed.
        /// </summary>
        public int startTime;
        public int stopTime;

        public ISymeTixVideoCapture6Events_OnVideoFrameHEvent(uint frame, int startTime, int stopTime)
        {
            this.frame = frame;
            this.startTime = startTime;
            this.stopTime = stopTime;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler(object sender, ISymeTixVideoCapture6Events_OnVideoFrameHEvent e);
    /// <summary>
    /// Has the same fields as the H class, but the frame is a signed int. Matching field names let
    /// handler code be copied between the two, though frame values above int.MaxValue fit only the
    /// uint form.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnVideoFrameIEvent : EventArgs
    {
        public int frame;
        public int startTime;
        public int stopTime;

        public ISymeTixVideoCapture6Events_OnVideoFrameIEvent(int frame, int startTime, int stopTime)
        {
            this.frame = frame;
            this.startTime = startTime;
            this.stopTime = stopTime;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler(object sender, ISymeTixVideoCapture6Events_OnVideoFrameIEvent e);
    /// <summary>
    /// key is a 16-bit short with a range of -32768 to 32767; comparing it with an int key code
    /// widens it without loss.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnKeyDownEvent : EventArgs
    {
        public short key;
        /// <summary>
        /// pressedCount is an int stored as given; zero and negative values are not rejected.
        /// </summary>
        public int pressedCount;

        public ISymeTixVideoCapture6Events_OnKeyDownEvent(short key, int pressedCount)
        {
            this.key = key;
            this.pressedCount = pressedCount;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnKeyDownEventHandler(object sender, ISymeTixVideoCapture6Events_OnKeyDownEvent e);
    /// <summary>
    /// Same layout as the key-down class but a separate type, so a handler method written for one
    /// cannot be attached to the other unless its parameter is a shared base type such as
    /// EventArgs.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnKeyUpEvent : EventArgs
    {
        public short key;
        public int pressedCount;

        public ISymeTixVideoCapture6Events_OnKeyUpEvent(short key, int pressedCount)
        {
            this.key = key;
            this.pressedCount = pressedCount;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnKeyUpEventHandler(object sender, ISymeTixVideoCapture6Events_OnKeyUpEvent e);
    /// <summary>
    /// level and matrix arrive together in one callback, so a handler always sees them as a
    /// matching pair; matrix is an unparsed string.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMotionEvent : EventArgs
    {
        public int level;
        public string matrix;

        public ISymeTixVideoCapture6Events_OnMotionEvent(int level, string matrix)
        {
            this.level = level;
            this.matrix = matrix;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMotionEventHandler(object sender, ISymeTixVideoCapture6Events_OnMotionEvent e);
    /// <summary>
    /// The five-field mouse classes that follow, for the left, middle, right, X1 and X2 buttons
    /// with down, up and double-click actions, all use this layout: x, y and three modifier flags.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent : EventArgs
    {
        /// <summary>
        /// Coordinates are int and unchecked, so negative values or values past the control's size
        /// are stored unchanged.
        /// </summary>
        public int x;
        public int y;
        /// <summary>
        /// The modifier flags are independent booleans; ctrl and shift both true means both keys
        /// were reported as held.
        /// </summary>
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent e);
    /// <summary>
    /// Field layout and constructor order match the double-click class exactly; the separate type
    /// only decides which delegate and event the multicaster raises.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseLeftDownEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseLeftDownEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseLeftDownEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseLeftUpEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseLeftUpEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseLeftUpEvent e);
    /// <summary>
    /// Middle-button classes repeat the same five fields, so code that reads x, y and the flags can
    /// be shared across buttons if it accepts them as separate values.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent e);
    /// <summary>
    /// Right-button arguments follow the same constructor order, x, y, ctrl, shift, alt, which the
    /// multicaster passes positionally.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseRightDownEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseRightDownEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseRightDownEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseRightUpEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseRightUpEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseRightUpEvent e);
    /// <summary>
    /// Wheel arguments extend the mouse layout with five button-state flags, one per button, and an
    /// int value, eleven fields in constructor order. A wheel turn with the left button held gives
    /// mouseLeft true and the other four false.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseWheelDownEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;
        public bool mouseLeft;
        public bool mouseRight;
        public bool mouseMiddle;
        public bool mouseX1;
        public bool mouseX2;
        /// <summary>
        /// value is a signed int stored as given, with its sign and scale coming from the
        /// component; the up and down events both use this field name.
        /// </summary>
        public int value;

        public ISymeTixVideoCapture6Events_OnMouseWheelDownEvent(int x, int y, bool ctrl, bool shift, bool alt, bool mouseLeft, bool mouseRight, bool mouseMiddle, bool mouseX1, bool mouseX2, int value)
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

    public delegate void ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseWheelDownEvent e);
    /// <summary>
    /// Has the same eleven fields as the wheel-down class. A handler that needs both directions
    /// must subscribe to each event separately, because the argument types differ.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseWheelUpEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;
        public bool mouseLeft;
        public bool mouseRight;
        public bool mouseMiddle;
        public bool mouseX1;
        public bool mouseX2;
        public int value;

        public ISymeTixVideoCapture6Events_OnMouseWheelUpEvent(int x, int y, bool ctrl, bool shift, bool alt, bool mouseLeft, bool mouseRight, bool mouseMiddle, bool mouseX1, bool mouseX2, int value)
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

    public delegate void ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseWheelUpEvent e);
    /// <summary>
    /// The X1 and X2 classes match the left, middle and right ones field for field; only the type
    /// differs.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseX1DownEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseX1DownEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseX1DownEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseX1UpEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseX1UpEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseX1UpEvent e);
    /// <summary>
    /// The X2 double-click, down and up classes close the button family with the same five-field
    /// constructor.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseX2DownEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseX2DownEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseX2DownEvent e);
    public class ISymeTixVideoCapture6Events_OnMouseX2UpEvent : EventArgs
    {
        public int x;
        public int y;
        public bool ctrl;
        public bool shift;
        public bool alt;

        public ISymeTixVideoCapture6Events_OnMouseX2UpEvent(int x, int y, bool ctrl, bool shift, bool alt)
        {
            this.x = x;
            this.y = y;
            this.ctrl = ctrl;
            this.shift = shift;
            this.alt = alt;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler(object sender, ISymeTixVideoCapture6Events_OnMouseX2UpEvent e);
    /// <summary>
    /// Tuning arguments, meaning the signalPresent flag, channel, frequency and progress, are all
    /// stored raw with no units or bounds applied.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent : EventArgs
    {
        public bool signalPresent;
        public int channel;
        public int frequency;
        /// <summary>
        /// progress is an int with no clamping, so a handler computing a fraction should not assume
        /// a fixed maximum.
        /// </summary>
        public int progress;

        public ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent(bool signalPresent, int channel, int frequency, int progress)
        {
            this.signalPresent = signalPresent;
            this.channel = channel;
            this.frequency = frequency;
            this.progress = progress;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler(object sender, ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent e);
    /// <summary>
    /// The last three classes complete the VU meter image family: S1H and S2H hold the frame as
    /// uint and S1I holds it as int, matching the callback that builds each one.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent : EventArgs
    {
        public uint frame;

        public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent(uint frame)
        {
            this.frame = frame;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent e);
    public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent : EventArgs
    {
        public int frame;

        public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent(int frame)
        {
            this.frame = frame;
        }
    }

    public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent e);
    /// <summary>
    /// Holds a uint frame for S2 with a range of 0 to 4294967295; in C#, combining it with an int
    /// in arithmetic promotes both to long.
    /// </summary>
    public class ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent : EventArgs
    {
        public uint frame;

        public ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent(uint frame)
        {
            this.frame = frame;
        }
    }

    /// <summary>
    /// Like the other delegates, this one takes object as the sender, so handlers must cast it back
    /// to the wrapper type to use the control.
    /// </summary>
    public delegate void ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler(object sender, ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent e);
}
