/*
 * Hosts an ActiveX video capture control inside Windows Forms by deriving from AxHost, which
 * creates the COM object from the CLSID passed to the base constructor and repeated in the class's
 * ClsidAttribute. The audio settings are exposed as virtual properties that forward each read and
 * write directly to the COM interface reference in ocx. Every accessor first checks that reference
 * and throws InvalidActiveXStateException when it is null; the exception names the property and
 * says whether a get or a set failed. A block of delegate fields holds handlers, one field per
 * event of the control's event interface, plus two plain EventHandler fields for resize and
 * visibility changes.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using System.Runtime.InteropServices;
namespace AxVideoCapture6AX
{
    [DesignTimeVisible(true), AxHost.ClsidAttribute("{022a3fe7-9026-4a5c-9af6-9e977cc87278}")]
    public partial class AxSymeTixVideoCapture6 : AxHost
    {
        /// <summary>
        /// Typed as the COM interface from the VideoCapture6AX interop namespace. Every property
        /// below reads or writes through this reference. When it is null, the accessor throws
        /// instead, so no value can reach the control before this field holds an object.
        /// </summary>
        private VideoCapture6AX.ISymeTixVideoCapture6 ocx;
        private AxSymeTixVideoCapture6EventMulticaster eventMulticaster;
        /// <summary>
        /// AxHost.ConnectionPointCookie is the Windows Forms type for an advise connection to a COM
        /// object's connection point, which is the channel a COM control uses to deliver events to
        /// a sink.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        #region Add_Events
        /// <summary>
        /// Each field in this region is a delegate whose type is the handler type for one event of
        /// the control's event interface. A delegate field holds a combined invocation list: adding
        /// handlers chains them, and invoking the field calls them in the order they were added.
        /// Each field stays at its default of null until a handler is stored in it.
        /// </summary>
        ISymeTixVideoCapture6Events_OnChangedFrameEventHandler ISymeTixVideoCapture6Events_OnChangedFrameEvent;

        /// <summary>
        /// Follows the same pattern as the field above, with its own handler type, so the
        /// signatures of the two events can differ.
        /// </summary>
        ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler ISymeTixVideoCapture6Events_OnChangedFrameIEvent;

        ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler ISymeTixVideoCapture6Events_OnDVDeviceEventEvent;

        ISymeTixVideoCapture6Events_OnErrorEventHandler ISymeTixVideoCapture6Events_OnErrorEvent;

        ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler ISymeTixVideoCapture6Events_OnVideoFrameHEvent;

        ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler ISymeTixVideoCapture6Events_OnVideoFrameIEvent;

        /// <summary>
        /// The key and mouse fields form one group, with separate fields for each button (left,
        /// middle, right, X1, X2) and for each action (down, up, double click), plus two for wheel
        /// direction.
        /// </summary>
        ISymeTixVideoCapture6Events_OnKeyDownEventHandler ISymeTixVideoCapture6Events_OnKeyDownEvent;

        ISymeTixVideoCapture6Events_OnKeyUpEventHandler ISymeTixVideoCapture6Events_OnKeyUpEvent;

        ISymeTixVideoCapture6Events_OnMotionEventHandler ISymeTixVideoCapture6Events_OnMotionEvent;

        ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEvent;

        ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler ISymeTixVideoCapture6Events_OnMouseLeftDownEvent;

        ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler ISymeTixVideoCapture6Events_OnMouseLeftUpEvent;

        ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEvent;

        ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler ISymeTixVideoCapture6Events_OnMouseMiddleDownEvent;

        ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler ISymeTixVideoCapture6Events_OnMouseMiddleUpEvent;

        ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEvent;

        ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler ISymeTixVideoCapture6Events_OnMouseRightDownEvent;

        ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler ISymeTixVideoCapture6Events_OnMouseRightUpEvent;

        ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler ISymeTixVideoCapture6Events_OnMouseWheelDownEvent;

        ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler ISymeTixVideoCapture6Events_OnMouseWheelUpEvent;

        ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEvent;

        ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler ISymeTixVideoCapture6Events_OnMouseX1DownEvent;

        ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler ISymeTixVideoCapture6Events_OnMouseX1UpEvent;

        ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEvent;

        ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler ISymeTixVideoCapture6Events_OnMouseX2DownEvent;

        ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler ISymeTixVideoCapture6Events_OnMouseX2UpEvent;

        /// <summary>
        /// Unlike the fields around them, these two use the plain System.EventHandler signature (an
        /// object sender plus EventArgs) rather than a generated handler type.
        /// </summary>
        EventHandler OnResizeEvent;

        EventHandler OnVisibleChangedEvent;

        /// <summary>
        /// The generated handler types resume after the two EventHandler fields. This field and the
        /// following ones also start as null.
        /// </summary>
        ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEvent;

        ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEvent;

        ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEvent;

        ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEvent;

        ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEvent;

        ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEvent;

        #endregion
        /// <summary>
        /// Passes the control's CLSID to AxHost, which uses it to create the registered ActiveX
        /// object. The string matches the ClsidAttribute on the class, minus the braces.
        /// </summary>
        public AxSymeTixVideoCapture6()
            : base("022a3fe7-9026-4a5c-9af6-9e977cc87278")
        {
        }
        #region Add_Properties

        /// <summary>
        /// Hidden stops the Windows Forms designer from writing this property into
        /// designer-generated code, so no value for it is persisted at design time. DispId(433)
        /// binds the member to that dispatch ID, and the IDs rise by one with each property down to
        /// 464.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(433)]
        public virtual int Audio_Codec_BPS
        {
            // Reads an int from the COM object. No value is cached, so each read is a fresh call
            // to the control.
            get
            {
                // A null ocx means there is no underlying object to call. The guard turns what
                // would be a NullReferenceException into an AxHost-specific error.
                if (ocx == null)
                {
                    // The exception carries the property name and PropertyGet, so a caller can
                    // tell which accessor failed and in which direction.
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_BPS", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Audio_Codec_BPS;
            }
            set
            {
                // The setter repeats the null guard rather than sharing it with the getter,
                // because each accessor must report its own ActiveXInvokeKind.
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_BPS", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is written through unchanged, with no range check in this wrapper.
                // Zero, negative or very large ints all reach the control as given.
                ocx.Audio_Codec_BPS = value;
            }
        }

        /// <summary>
        /// DispId 434 comes right after 433, following the sequence of the interface members.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(434)]
        public virtual string Audio_CaptureDevice
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureDevice", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns whatever string the control reports. This wrapper does not substitute or
                // check for null or empty text.
                return ocx.Audio_CaptureDevice;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureDevice", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The string is passed as given; this code does not check whether it is null,
                // empty or a device the control knows.
                ocx.Audio_CaptureDevice = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(435)]
        public virtual string Audio_CaptureFormat
        {
            // Like every getter here, this one checks ocx before the call and has no fallback
            // value, so a read before the object exists always throws rather than returning a
            // default.
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureFormat", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Audio_CaptureFormat;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureFormat", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The format string goes straight to the control, with no parsing or validation in
                // this wrapper.
                ocx.Audio_CaptureFormat = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(436)]
        public virtual bool Audio_CaptureFormat_UseBest
        {
            // A bool read. When ocx is null this throws rather than returning false.
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureFormat_UseBest", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Audio_CaptureFormat_UseBest;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureFormat_UseBest", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writing true or false here does not change Audio_CaptureFormat on the wrapper
                // side. Any interaction between the two properties happens inside the control.
                ocx.Audio_CaptureFormat_UseBest = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(437)]
        public virtual string Audio_CaptureLine
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureLine", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the current line name from the control on each call; no earlier value is
                // kept here.
                return ocx.Audio_CaptureLine;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_CaptureLine", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Sets the line by name. A string the control does not accept is not caught in
                // this wrapper.
                ocx.Audio_CaptureLine = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(438)]
        public virtual int Audio_Codec_Channels
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Channels", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns an int straight from the control. This wrapper does not limit the range
                // of channel counts.
                return ocx.Audio_Codec_Channels;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Channels", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No check for zero or negative counts is made before the write.
                ocx.Audio_Codec_Channels = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(439)]
        public virtual string Audio_Codec_Name
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Name", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the name string exactly as the COM call gives it.
                return ocx.Audio_Codec_Name;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Codec_Name", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The name is forwarded unchanged. Whether it must match an installed codec is
                // left to the control.
                ocx.Audio_Codec_Name = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(440)]
        public virtual bool Audio_Effects_Enabled
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Effects_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // A bool getter that follows the same guard-then-forward pattern as the others.
                return ocx.Audio_Effects_Enabled;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Effects_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Toggles the flag on the control. The wrapper keeps no copy, so the control's
                // value is the only state.
                ocx.Audio_Effects_Enabled = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(441)]
        public virtual bool Audio_Frame_Capture_Enabled
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Frame_Capture_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the flag from the control each time it is called.
                return ocx.Audio_Frame_Capture_Enabled;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_Frame_Capture_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwards the new flag value; nothing here reacts to the change.
                ocx.Audio_Frame_Capture_Enabled = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(442)]
        public virtual int Audio_LAME_CBR_Bitrate
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CBR_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns an int bitrate value as the control reports it.
                return ocx.Audio_LAME_CBR_Bitrate;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CBR_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The bitrate is passed through without clamping, so out-of-range values are
                // handled, or rejected, by the control alone.
                ocx.Audio_LAME_CBR_Bitrate = value;
            }
        }

        /// <summary>
        /// The only property in this block whose type is an enum from the interop namespace rather
        /// than int, string or bool.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(443)]
        public virtual VideoCapture6AX.SymeTixLameChannelsMode Audio_LAME_Channels_Mode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Channels_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the enum value the control reports. This wrapper does no mapping or
                // conversion.
                return ocx.Audio_LAME_Channels_Mode;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Channels_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The enum value is written as given. An undefined numeric value cast to the enum
                // type would also pass through unchecked.
                ocx.Audio_LAME_Channels_Mode = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(444)]
        public virtual bool Audio_LAME_Copyright
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Copyright", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads a bool flag from the control.
                return ocx.Audio_LAME_Copyright;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Copyright", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwards the flag; the wrapper does not link it to any other LAME property.
                ocx.Audio_LAME_Copyright = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(445)]
        public virtual bool Audio_LAME_CRC_Protected
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CRC_Protected", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // A bool read guarded by the same null check as every other accessor.
                return ocx.Audio_LAME_CRC_Protected;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_CRC_Protected", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writes the flag straight to the control.
                ocx.Audio_LAME_CRC_Protected = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(446)]
        public virtual bool Audio_LAME_Disable_Short_Blocks
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Disable_Short_Blocks", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the control's current setting for this flag.
                return ocx.Audio_LAME_Disable_Short_Blocks;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Disable_Short_Blocks", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwards the value with no side effects in this wrapper.
                ocx.Audio_LAME_Disable_Short_Blocks = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(447)]
        public virtual bool Audio_LAME_Enable_Xing_VBR_Tag
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Enable_Xing_VBR_Tag", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the bool from the control on every access.
                return ocx.Audio_LAME_Enable_Xing_VBR_Tag;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Enable_Xing_VBR_Tag", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Sets the flag. The wrapper does not compare it with Audio_LAME_VBR_Mode.
                ocx.Audio_LAME_Enable_Xing_VBR_Tag = value;
            }
        }
        /// <summary>
        /// DispId 448 continues the unbroken sequence even though this property has no blank line
        /// before it.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(448)]
        public virtual int Audio_LAME_Encoding_Quality
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Encoding_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns an int quality setting from the control.
                return ocx.Audio_LAME_Encoding_Quality;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Encoding_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No bounds check is made here, so any int, including negative values, is
                // forwarded.
                ocx.Audio_LAME_Encoding_Quality = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(449)]
        public virtual bool Audio_LAME_Force_Mono
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Force_Mono", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the bool flag from the control.
                return ocx.Audio_LAME_Force_Mono;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Force_Mono", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writing true does not change Audio_Codec_Channels or Audio_LAME_Channels_Mode in
                // this wrapper.
                ocx.Audio_LAME_Force_Mono = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(450)]
        public virtual bool Audio_LAME_Keep_All_Frequencies
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Keep_All_Frequencies", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the flag as stored by the control.
                return ocx.Audio_LAME_Keep_All_Frequencies;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Keep_All_Frequencies", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwards the flag unchanged.
                ocx.Audio_LAME_Keep_All_Frequencies = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(451)]
        public virtual bool Audio_LAME_Mode_Fixed
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Mode_Fixed", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // A bool read from the control.
                return ocx.Audio_LAME_Mode_Fixed;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Mode_Fixed", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writes the flag. Its effect on other settings, if any, is decided by the
                // control.
                ocx.Audio_LAME_Mode_Fixed = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(452)]
        public virtual bool Audio_LAME_Original
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Original", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the control's value for this flag.
                return ocx.Audio_LAME_Original;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Original", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Passes the flag through without validation.
                ocx.Audio_LAME_Original = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(453)]
        public virtual int Audio_LAME_Sample_Rate
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Sample_Rate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns an int sample rate exactly as the control reports it.
                return ocx.Audio_LAME_Sample_Rate;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Sample_Rate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The rate is forwarded as given. Unsupported rates are not filtered out here.
                ocx.Audio_LAME_Sample_Rate = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(454)]
        public virtual bool Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the bool from the control.
                return ocx.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwards the flag. The wrapper does not check it against the min and max bitrate
                // properties.
                ocx.Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate = value;
            }
        }

        /// <summary>
        /// The member name is used exactly as it appears in the interop interface and the exception
        /// text.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(455)]
        public virtual bool Audio_LAME_Strict_ISO_Compilance
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strict_ISO_Compilance", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The name string passed to the exception matches the property name, so error
                // messages agree with the API.
                return ocx.Audio_LAME_Strict_ISO_Compilance;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Strict_ISO_Compilance", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writes the flag straight to the control.
                ocx.Audio_LAME_Strict_ISO_Compilance = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(456)]
        public virtual bool Audio_LAME_UseInAVI
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_UseInAVI", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the bool as the control stores it.
                return ocx.Audio_LAME_UseInAVI;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_UseInAVI", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwards the flag without checking the current container or codec settings.
                ocx.Audio_LAME_UseInAVI = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(457)]
        public virtual int Audio_LAME_VBR_Max_Bitrate
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Max_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the int maximum as reported.
                return ocx.Audio_LAME_VBR_Max_Bitrate;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Max_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No check keeps this value at or above Audio_LAME_VBR_Min_Bitrate. Setting the
                // maximum lower than the minimum is passed to the control unchanged.
                ocx.Audio_LAME_VBR_Max_Bitrate = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(458)]
        public virtual int Audio_LAME_VBR_Min_Bitrate
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the int minimum from the control.
                return ocx.Audio_LAME_VBR_Min_Bitrate;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Min_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Written independently of the maximum, so setting the two in either order works
                // the same from the wrapper's side.
                ocx.Audio_LAME_VBR_Min_Bitrate = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(459)]
        public virtual bool Audio_LAME_VBR_Mode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the bool flag. The wrapper does not derive it from any bitrate property.
                return ocx.Audio_LAME_VBR_Mode;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Switching the flag does not reset Audio_LAME_CBR_Bitrate or the VBR limits here.
                ocx.Audio_LAME_VBR_Mode = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(460)]
        public virtual int Audio_LAME_VBR_Quality
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the int VBR quality from the control.
                return ocx.Audio_LAME_VBR_Quality;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_VBR_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwarded with no range check, unlike what a bounded quality scale might
                // suggest.
                ocx.Audio_LAME_VBR_Quality = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(461)]
        public virtual bool Audio_LAME_Voice_Encoding_Mode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Voice_Encoding_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // A bool read through the same guard as the rest.
                return ocx.Audio_LAME_Voice_Encoding_Mode;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_LAME_Voice_Encoding_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writes the flag straight to the control.
                ocx.Audio_LAME_Voice_Encoding_Mode = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(462)]
        public virtual string Audio_OutputDevice
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OutputDevice", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the output device name string from the control.
                return ocx.Audio_OutputDevice;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_OutputDevice", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The name is passed as given, including null or empty strings.
                ocx.Audio_OutputDevice = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(463)]
        public virtual bool Audio_PlayAudio
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_PlayAudio", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads the bool flag from the control on each access.
                return ocx.Audio_PlayAudio;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_PlayAudio", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Sets the flag directly. The wrapper does not start or stop anything itself.
                ocx.Audio_PlayAudio = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),DispId(464)]
        public virtual bool Audio_RecordAudio
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_RecordAudio", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the control's current bool value.
                return ocx.Audio_RecordAudio;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Audio_RecordAudio", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The last forwarded write in the file. Like all the others, it passes the value
                // unchanged once ocx is known to be non-null.
                ocx.Audio_RecordAudio = value;
            }
        }
        #endregion
    }
}
