/*
 * Exposes settings of the hosted ActiveX control as typed .NET properties on the AxHost wrapper,
 * each one a thin pass-through to ocx. A read goes straight to the matching member of ocx and
 * returns its result, and a write hands the caller's value to that same member, with no
 * conversion, range check or caching in between. The only shared state is ocx itself: every
 * accessor first requires it to be non-null and throws AxHost.InvalidActiveXStateException
 * otherwise, so callers must not touch any of these until the wrapper holds its ocx. Three members
 * have getters only: the streaming URL, Status and the tuner audio frequency. All are virtual and
 * hidden from designer serialization.
 */
namespace AxVideoCapture6AX
{
    using System.ComponentModel;
    using System.Windows.Forms;

    public partial class AxSymeTixVideoCapture6 : AxHost
    {
        /// <summary>
        /// The output, screen, zoom, tuner, PIP, MPEG decoder, motion detection highlight and network
        /// streaming settings. They follow the pattern of every other property here: check ocx, then
        /// forward the value unchanged.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string MPEG_Audio_Decoder
        {
            // Each read is passed to ocx on every call and nothing is kept in the wrapper, so the
            // string returned is whatever ocx reports at that moment.
            get
            {
                // The null test runs before ocx is used, so a call made while the wrapper has no
                // control gets a named exception instead of a NullReferenceException from the
                // dereference below.
                if (ocx == null)
                {
                    // The string literal is matched to the property name by hand. If the property
                    // is renamed and this literal is missed, the exception goes on reporting the
                    // old name. PropertyGet marks the failure as a read.
                    throw new AxHost.InvalidActiveXStateException("MPEG_Audio_Decoder", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MPEG_Audio_Decoder;
            }
            // The setter forwards value unchanged, null included. No check on the decoder name
            // happens in this wrapper.
            set
            {
                if (ocx == null)
                {
                    // PropertySet here, and PropertyGet in the getter, let the exception show
                    // which direction failed. When this throws, the assigned value is dropped and
                    // ocx is never reached.
                    throw new AxHost.InvalidActiveXStateException("MPEG_Audio_Decoder", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MPEG_Audio_Decoder = value;
            }
        }

        /// <summary>
        /// Hidden tells the Windows Forms designer's code serializer to write nothing for this
        /// property, so any value has to be assigned from code at run time once ocx exists.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string MPEG_Video_Decoder
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MPEG_Video_Decoder", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // This is the same pass-through as the audio decoder pair above. The two decoder
                // names are read and written separately, so setting one does nothing to the other
                // in this wrapper.
                return ocx.MPEG_Video_Decoder;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MPEG_Video_Decoder", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MPEG_Video_Decoder = value;
            }
        }

        /// <summary>
        /// The colour travels as a plain int. No conversion to or from System.Drawing.Color takes
        /// place here, so callers must supply the integer form themselves.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MotionDetection_Highlight_Color
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Color", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Like every getter here, this returns ocx's value directly, with no conversion of
                // the int.
                return ocx.MotionDetection_Highlight_Color;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Color", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Any int is forwarded, including negatives; nothing here clamps or masks the
                // colour value.
                ocx.MotionDetection_Highlight_Color = value;
            }
        }

        /// <summary>
        /// Turning the highlight on or off is one forwarded call. Colour and threshold are separate
        /// properties set by separate calls, and this wrapper imposes no order among the three.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool MotionDetection_Highlight_Enabled
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Highlight_Enabled;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Highlight_Enabled = value;
            }
        }

        /// <summary>
        /// No range is enforced here. For example, assigning -5 or 1000 reaches ocx exactly as
        /// given.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MotionDetection_Highlight_Threshold
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Threshold", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Highlight_Threshold;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Highlight_Threshold", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Highlight_Threshold = value;
            }
        }

        /// <summary>
        /// Height and width are separate setters, so resizing the matrix takes two calls. Going
        /// from 4 by 4 to 8 by 6 (width by height) with Height assigned first sends ocx height 6
        /// while width is still 4, before Width = 8 follows.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MotionDetection_Matrix_Height
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Height", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Matrix_Height;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Height", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Matrix_Height = value;
            }
        }

        /// <summary>
        /// Width is forwarded on its own, with no check against Height or against any limit.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MotionDetection_Matrix_Width
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Width", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Matrix_Width;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Matrix_Width", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Matrix_Width = value;
            }
        }

        /// <summary>
        /// This is a bool forwarded unchanged. Nothing in this wrapper links it to the Screen_ or
        /// PIP_ members.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool MultiScreen_Enabled
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MultiScreen_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MultiScreen_Enabled;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("MultiScreen_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.MultiScreen_Enabled = value;
            }
        }

        /// <summary>
        /// This flag and Network_Streaming_Enabled below are separate properties. The wrapper
        /// neither requires nor enforces an order between them, so whether the order matters
        /// depends only on ocx.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Network_Streaming_Audio_Enabled
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Audio_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_Audio_Enabled;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Audio_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Network_Streaming_Audio_Enabled = value;
            }
        }

        /// <summary>
        /// Setting this forwards one bool. The port, client limit and profile settings are not sent
        /// along with it; each one needs its own assignment.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Network_Streaming_Enabled
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Enabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_Enabled;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Enabled", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Network_Streaming_Enabled = value;
            }
        }

        /// <summary>
        /// The client limit is passed through as an int, and zero or negative values are not
        /// rejected here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Network_Streaming_Maximum_Clients
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Maximum_Clients", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_Maximum_Clients;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Maximum_Clients", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Network_Streaming_Maximum_Clients = value;
            }
        }

        /// <summary>
        /// The port has no bounds check in this wrapper, so a value above 65535, such as 70000, is
        /// forwarded as is.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Network_Streaming_Network_Port
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Network_Port", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_Network_Port;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_Network_Port", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Network_Streaming_Network_Port = value;
            }
        }

        /// <summary>
        /// Read-only: there is no setter, so an assignment does not compile. The getter still needs
        /// ocx to be non-null, like the others.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Network_Streaming_URL
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_URL", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_URL;
            }
        }

        /// <summary>
        /// This bool is forwarded unchanged. It and Network_Streaming_WMV_Profile_Filename below
        /// are set by separate calls, and nothing links them in this wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Network_Streaming_UseMain_WMV_Settings
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_UseMain_WMV_Settings", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_UseMain_WMV_Settings;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_UseMain_WMV_Settings", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Network_Streaming_UseMain_WMV_Settings = value;
            }
        }

        /// <summary>
        /// The profile path is not checked here for existence, emptiness or null; every form
        /// reaches ocx as given.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Network_Streaming_WMV_Profile_Filename
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_WMV_Profile_Filename", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Network_Streaming_WMV_Profile_Filename;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Network_Streaming_WMV_Profile_Filename", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Network_Streaming_WMV_Profile_Filename = value;
            }
        }

        /// <summary>
        /// The output path is forwarded with no trimming, quoting or path check. An empty string or
        /// null passes through the same way as a full path.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Output_Filename
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Output_Filename", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Output_Filename;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Output_Filename", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Output_Filename = value;
            }
        }

        /// <summary>
        /// The enum type comes from the VideoCapture6AX namespace and is passed through with no
        /// test. Because C# allows any integer to be cast to an enum, an undefined value such as
        /// (SymeTixOutputFormat)999 would reach ocx unchecked.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixOutputFormat Output_Format
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Output_Format", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Output_Format;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Output_Format", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Output_Format = value;
            }
        }

        /// <summary>
        /// This is the same enum pass-through as Output_Format, using TxVFPIPMode. No
        /// Enum.IsDefined test is made before forwarding.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.TxVFPIPMode PIP_Mode
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PIP_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.PIP_Mode;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("PIP_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.PIP_Mode = value;
            }
        }

        /// <summary>
        /// Bottom is forwarded alone. It is not compared with Top, and it is not changed when
        /// FullScreen or the other edges change.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Capture_Bottom
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Bottom", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_Bottom;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Bottom", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_Bottom = value;
            }
        }

        /// <summary>
        /// The display index passes through unchanged; an index with no matching display is not
        /// caught here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Capture_Display_Index
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Display_Index", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_Display_Index;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Display_Index", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_Display_Index = value;
            }
        }

        /// <summary>
        /// This is the only double in the group. It is forwarded without rounding, so 29.97 reaches
        /// ocx as the same double, and NaN or negative rates are not filtered here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual double Screen_Capture_FrameRate
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_FrameRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_FrameRate;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_FrameRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_FrameRate = value;
            }
        }

        /// <summary>
        /// FullScreen and the four edge properties are independent in this wrapper. Changing
        /// FullScreen sends no edge values, and setting edges does not clear FullScreen.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Screen_Capture_FullScreen
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_FullScreen", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_FullScreen;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_FullScreen", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_FullScreen = value;
            }
        }

        /// <summary>
        /// The cursor flag is forwarded as a bool; no other property is touched when it changes.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Screen_Capture_Grab_Mouse_Cursor
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Grab_Mouse_Cursor", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_Grab_Mouse_Cursor;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Grab_Mouse_Cursor", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_Grab_Mouse_Cursor = value;
            }
        }

        /// <summary>
        /// The four edges are separate setters with no cross-check that Left &lt; Right or Top &lt;
        /// Bottom. Moving a region from 0–100 to 200–300 by setting Left first sends Left 200 to
        /// ocx before Right 300 has been sent.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Capture_Left
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Left", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_Left;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Left", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_Left = value;
            }
        }

        /// <summary>
        /// Right is compared with nothing before forwarding, so a Right of 50 while Left is 100 is
        /// passed on as given.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Capture_Right
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Right", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_Right;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Right", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_Right = value;
            }
        }

        /// <summary>
        /// Top follows the same rule as the other edges: one call, one value, no ordering check.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Capture_Top
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Top", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Capture_Top;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Capture_Top", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Capture_Top = value;
            }
        }

        /// <summary>
        /// Horizontal and vertical flips are separate flags. Flipping both axes takes two
        /// assignments, one per axis.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Screen_Flip_Horizontal
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Flip_Horizontal", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Flip_Horizontal;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Flip_Horizontal", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Flip_Horizontal = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Screen_Flip_Vertical
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Flip_Vertical", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Flip_Vertical;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Flip_Vertical", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Flip_Vertical = value;
            }
        }

        /// <summary>
        /// Stretch is forwarded alone. No zoom property is reset or adjusted when it changes.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Screen_Stretch
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Stretch", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Stretch;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Stretch", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Stretch = value;
            }
        }

        /// <summary>
        /// The ratio is an int with no lower or upper bound here, so 0 or a negative ratio is
        /// forwarded as is.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Zoom_Ratio
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Zoom_Ratio", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Zoom_Ratio;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Zoom_Ratio", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Zoom_Ratio = value;
            }
        }

        /// <summary>
        /// ShiftX and ShiftY are sent by separate calls. Moving the zoom offset from (0,0) to
        /// (20,10) with ShiftX set first sends ocx ShiftX 20 while ShiftY is still 0, until the
        /// second call.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Zoom_ShiftX
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Zoom_ShiftX", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Zoom_ShiftX;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Zoom_ShiftX", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Zoom_ShiftX = value;
            }
        }

        /// <summary>
        /// ShiftY, like ShiftX, has no range check here and can be negative.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Screen_Zoom_ShiftY
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Zoom_ShiftY", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Screen_Zoom_ShiftY;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Screen_Zoom_ShiftY", AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Screen_Zoom_ShiftY = value;
            }
        }

        /// <summary>
        /// Read-only and never cached here: each read calls ocx.Status again, so polling in a loop
        /// gets a fresh value every time and throws like the rest once ocx is null.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixStatus Status
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("Status", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Status;
            }
        }

        /// <summary>
        /// Getter only: the value comes from ocx on each read and cannot be assigned through this
        /// wrapper.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_AudioFrequency
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TVTuner_AudioFrequency", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.TVTuner_AudioFrequency;
            }
        }

        /// <summary>
        /// Unlike the audio frequency above, the channel has a setter as well.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_Channel
        {
            get
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TVTuner_Channel", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.TVTuner_Channel;
            }
            set
            {
                if (ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("TVTuner_Channel", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The channel number is forwarded without validation, so a channel outside any
                // range is not caught in this wrapper.
                ocx.TVTuner_Channel = value;
            }
        }
    }
}
