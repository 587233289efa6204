/*
 * Declares public events on the AxHost-derived control, as one part of a partial class, for mouse
 * buttons, the wheel, start and stop, TV tuner channel tuning and audio VU meter images. Each is a
 * field-like event, so its delegate stays null until a handler is added, and any code raising it
 * must check for null first.
 */
namespace AxVideoCapture6AX {
    using System;
    using System.Security.Permissions;
    using System.Windows.Forms;

    public partial class AxSymeTixVideoCapture6 : AxHost
    {
        /// <summary>
        /// Each event has its own delegate type named for the matching ISymeTixVideoCapture6Events
        /// member, so a handler must match that delegate's signature exactly, and changing a
        /// delegate type breaks every subscriber.
        /// </summary>
        public event ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler OnMouseLeftUp;
        /// <summary>
        /// Middle, right, X1 and X2 buttons each get separate double-click, down and up events.
        /// </summary>
        public event ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler OnMouseMiddleDoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler OnMouseMiddleDown;
        public event ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler OnMouseMiddleUp;
        public event ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler OnMouseRightDoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler OnMouseRightDown;
        public event ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler OnMouseRightUp;
        /// <summary>
        /// The wheel has separate down and up events rather than one event with a direction value.
        /// </summary>
        public event ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler OnMouseWheelDown;
        public event ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler OnMouseWheelUp;
        public event ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler OnMouseX1DoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler OnMouseX1Down;
        public event ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler OnMouseX1Up;
        public event ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler OnMouseX2DoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler OnMouseX2Down;
        public event ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler OnMouseX2Up;
        /// <summary>
        /// OnStart and OnStop use System.EventHandler, so their handlers take the standard object
        /// sender and EventArgs pair.
        /// </summary>
        public event System.EventHandler OnStart;
        public event System.EventHandler OnStop;
        public event ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler OnTVTunerTuneChannels;
        /// <summary>
        /// The four VU meter image events each have a distinct delegate type, so a handler written
        /// for one cannot be attached to another.
        /// </summary>
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler OnAudioVUMeterImageS1H;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler OnAudioVUMeterImageS1I;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler OnAudioVUMeterImageS2H;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler OnAudioVUMeterImageS2I;
    }
}
