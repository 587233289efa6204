/*
 * Exposes a block of the hosted capture control's settings as .NET properties on the AxHost
 * wrapper: DV decoder resolution, FFMPEG encoding, frame-save resizing, IP camera source, mode and
 * motion detection. Every getter and setter first checks the shared ocx field and throws
 * AxHost.InvalidActiveXStateException if it is null; otherwise it reads or writes the member of
 * the same name on ocx. The file keeps no state of its own and relies only on ocx, which the rest
 * of the partial class shares. As a result, none of these properties can be used until ocx has
 * been assigned. The DispId attributes number the properties consecutively from 499 to 534.
 */
namespace AxVideoCapture6AX {
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using VideoCapture6AX;
    
    
    public partial class AxSymeTixVideoCapture6 : AxHost {
        
        /// <summary>
        /// DesignerSerializationVisibility.Hidden stops the forms designer from writing this value
        /// into generated form code, so it must be set in code at run time, once ocx exists. DispId
        /// 499 is the dispatch number for this member, and changing it breaks callers that bind by
        /// number.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(499)]
        public virtual TxVFDVVideoResolution DV_Decoder_Video_Resolution {
            get {
                // This guard comes before any use of ocx, so a read on an unattached control
                // throws a descriptive AxHost exception rather than a NullReferenceException.
                if ((ocx == null)) {
                    // The property name is a string literal, not nameof, so renaming the property
                    // needs a matching edit here. PropertyGet tells the caller that a read, not a
                    // write, failed.
                    throw new AxHost.InvalidActiveXStateException("DV_Decoder_Video_Resolution", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The enum value comes back from ocx as-is; this wrapper does no mapping or
                // conversion.
                return ocx.DV_Decoder_Video_Resolution;
            }
            set {
                if ((ocx == null)) {
                    // Same guard as the getter, but reported as PropertySet so the exception shows
                    // that an assignment was attempted.
                    throw new AxHost.InvalidActiveXStateException("DV_Decoder_Video_Resolution", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Any TxVFDVVideoResolution value, including one that is not a named member of the
                // enum, is handed on without a check.
                ocx.DV_Decoder_Video_Resolution = value;
            }
        }
        
        /// <summary>
        /// The height half of a two-property aspect ratio (see FFMPEG_AspectRatioW at DispId 501).
        /// Setting one half leaves the other unchanged here, so callers set both.
        /// </summary>
        [DispId(500)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int FFMPEG_AspectRatioH {
            get {
                if ((ocx == null)) {
                    // Here the invoke kind is written in full as
                    // System.Windows.Forms.AxHost.ActiveXInvokeKind, which is the same nested enum
                    // as the shorter spellings used elsewhere in the file.
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioH", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_AspectRatioH;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioH", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The int goes to ocx unchanged. Zero or negative values are not rejected in this
                // wrapper.
                ocx.FFMPEG_AspectRatioH = value;
            }
        }
        
        /// <summary>
        /// The width half of the aspect ratio pair. No relation to FFMPEG_AspectRatioH, such as a
        /// nonzero ratio, is enforced here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(501)]
        public virtual int FFMPEG_AspectRatioW {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioW", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_AspectRatioW;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AspectRatioW", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_AspectRatioW = value;
            }
        }
        
        /// <summary>
        /// Forwards the int to ocx.FFMPEG_AudioBitrate without scaling. Whatever unit ocx expects,
        /// the caller supplies that unit directly.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(502)]
        public virtual int FFMPEG_AudioBitrate {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_AudioBitrate;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_AudioBitrate = value;
            }
        }
        
        /// <summary>
        /// An int passed straight through to ocx.FFMPEG_AudioChannels. This wrapper sets no limit
        /// on the channel count.
        /// </summary>
        [DispId(503)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int FFMPEG_AudioChannels {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_AudioChannels;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioChannels", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_AudioChannels = value;
            }
        }
        
        /// <summary>
        /// Forwards ocx.FFMPEG_AudioSampleRate as a raw int. No list of allowed rates is checked at
        /// this layer.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(504)]
        public virtual int FFMPEG_AudioSampleRate {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioSampleRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_AudioSampleRate;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_AudioSampleRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_AudioSampleRate = value;
            }
        }
        
        /// <summary>
        /// A plain bool flag forwarded to ocx.FFMPEG_Interlace. Like the other members, reading it
        /// throws until ocx is assigned.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(505)]
        public virtual bool FFMPEG_Interlace {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_Interlace", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_Interlace;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_Interlace", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_Interlace = value;
            }
        }
        
        /// <summary>
        /// Carries a TxVFFFMPEGOutputFormat enum value to and from ocx, with no translation between
        /// the .NET enum and the control's value.
        /// </summary>
        [DispId(506)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual TxVFFFMPEGOutputFormat FFMPEG_OutputFormat {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_OutputFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_OutputFormat;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_OutputFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_OutputFormat = value;
            }
        }
        
        /// <summary>
        /// Forwards a TxVFFFMPEGTVSystem value. Nothing in this wrapper ties it to
        /// FFMPEG_VideoWidth, FFMPEG_VideoHeight or the aspect ratio properties.
        /// </summary>
        [DispId(507)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual TxVFFFMPEGTVSystem FFMPEG_TVSystem {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_TVSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_TVSystem;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_TVSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_TVSystem = value;
            }
        }
        
        /// <summary>
        /// The target video bitrate as an int, forwarded unchanged. It is independent here of
        /// FFMPEG_VideoMinBitrate and FFMPEG_VideoMaxBitrate.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(508)]
        public virtual int FFMPEG_VideoBitrate {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_VideoBitrate;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_VideoBitrate = value;
            }
        }
        
        /// <summary>
        /// Forwards ocx.FFMPEG_VideoBufferSize as an int. This layer does not relate it to the
        /// bitrate properties.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(509)]
        public virtual int FFMPEG_VideoBufferSize {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_VideoBufferSize;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoBufferSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_VideoBufferSize = value;
            }
        }
        
        /// <summary>
        /// Output height, paired with FFMPEG_VideoWidth at DispId 513. Each is written separately,
        /// so a caller changing size sets both.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(510)]
        public virtual int FFMPEG_VideoHeight {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_VideoHeight;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_VideoHeight = value;
            }
        }
        
        /// <summary>
        /// The upper bitrate bound. This wrapper does not require it to be at least
        /// FFMPEG_VideoMinBitrate or FFMPEG_VideoBitrate, so the caller keeps that order.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(511)]
        public virtual int FFMPEG_VideoMaxBitrate {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMaxBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_VideoMaxBitrate;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMaxBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_VideoMaxBitrate = value;
            }
        }
        
        /// <summary>
        /// The lower bitrate bound. For example, setting 2000 here while the maximum is 1000 goes
        /// through unchanged, because no comparison is made in this file.
        /// </summary>
        [DispId(512)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int FFMPEG_VideoMinBitrate {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMinBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_VideoMinBitrate;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoMinBitrate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_VideoMinBitrate = value;
            }
        }
        
        /// <summary>
        /// Output width, the partner of FFMPEG_VideoHeight. Values pass to ocx exactly as given.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(513)]
        public virtual int FFMPEG_VideoWidth {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FFMPEG_VideoWidth;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("FFMPEG_VideoWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.FFMPEG_VideoWidth = value;
            }
        }
        
        /// <summary>
        /// A bool switch forwarded to ocx.Frame_Save_Resize. The width and height it pairs with are
        /// separate properties, and this wrapper does not link them.
        /// </summary>
        [DispId(514)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Frame_Save_Resize {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_Resize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Frame_Save_Resize;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_Resize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Frame_Save_Resize = value;
            }
        }
        
        /// <summary>
        /// Target height used alongside Frame_Save_Resize. Writing it here does not turn that flag
        /// on.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(515)]
        public virtual int Frame_Save_Resize_Height {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_Resize_Height", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Frame_Save_Resize_Height;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_Resize_Height", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Frame_Save_Resize_Height = value;
            }
        }
        
        /// <summary>
        /// Target width used alongside Frame_Save_Resize, forwarded as an int without a range
        /// check.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(516)]
        public virtual int Frame_Save_Resize_Width {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_Resize_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Frame_Save_Resize_Width;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_Resize_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Frame_Save_Resize_Width = value;
            }
        }
        
        /// <summary>
        /// The only double in this group. It is forwarded with no clamping, so 0, negative values
        /// and NaN all reach ocx unchanged.
        /// </summary>
        [DispId(517)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual double Frame_Save_ZoomRatio {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_ZoomRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Frame_Save_ZoomRatio;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Frame_Save_ZoomRatio", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.Frame_Save_ZoomRatio = value;
            }
        }
        
        /// <summary>
        /// A bool forwarded to ocx.IP_Camera_Audio_Capture. It belongs to the IP camera group at
        /// DispIds 518 to 525.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(518)]
        public virtual bool IP_Camera_Audio_Capture {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Audio_Capture", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_Audio_Capture;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Audio_Capture", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_Audio_Capture = value;
            }
        }
        
        /// <summary>
        /// A bool forwarded to ocx.IP_Camera_FFMPEG_Capture. This wrapper does not coordinate it
        /// with IP_Camera_Type or the FFMPEG_ properties.
        /// </summary>
        [DispId(519)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool IP_Camera_FFMPEG_Capture {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_FFMPEG_Capture", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_FFMPEG_Capture;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_FFMPEG_Capture", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_FFMPEG_Capture = value;
            }
        }
        
        /// <summary>
        /// IP camera height as an int, paired with IP_Camera_Width at DispId 525 and written
        /// separately.
        /// </summary>
        [DispId(520)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int IP_Camera_Height {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Height", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_Height;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Height", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_Height = value;
            }
        }
        
        /// <summary>
        /// A string passed through to ocx.IP_Camera_Login. A null or empty value is forwarded
        /// as-is, with no check here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(521)]
        public virtual string IP_Camera_Login {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Login", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_Login;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Login", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_Login = value;
            }
        }
        
        /// <summary>
        /// A string forwarded to and read from ocx.IP_Camera_Password exactly like IP_Camera_Login.
        /// This wrapper keeps no copy of its own.
        /// </summary>
        [DispId(522)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string IP_Camera_Password {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Password", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_Password;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Password", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_Password = value;
            }
        }
        
        /// <summary>
        /// A TxVFIPSource enum value carried unchanged between the caller and ocx.IP_Camera_Type.
        /// </summary>
        [DispId(523)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual TxVFIPSource IP_Camera_Type {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Type", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_Type;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Type", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_Type = value;
            }
        }
        
        /// <summary>
        /// The camera address string, forwarded without parsing or validation, so a malformed or
        /// null value only meets checks that ocx itself makes.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(524)]
        public virtual string IP_Camera_URL {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_URL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_URL;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_URL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_URL = value;
            }
        }
        
        /// <summary>
        /// IP camera width, the partner of IP_Camera_Height, forwarded as a raw int.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(525)]
        public virtual int IP_Camera_Width {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.IP_Camera_Width;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("IP_Camera_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                ocx.IP_Camera_Width = value;
            }
        }
        
        /// <summary>
        /// A SymeTixMode enum forwarded to ocx.Mode. It sits between the IP camera and motion
        /// detection groups in the DispId numbering, at 526.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(526)]
        public virtual SymeTixMode Mode {
            get {
                if ((ocx == null)) {
                    // The unqualified ActiveXInvokeKind resolves because the class derives from
                    // AxHost. It is the same enum that earlier members spell in full.
                    throw new AxHost.InvalidActiveXStateException("Mode", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.Mode;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("Mode", ActiveXInvokeKind.PropertySet);
                }
                ocx.Mode = value;
            }
        }
        
        /// <summary>
        /// One of four compare flags (Blue, Green, Greyscale, Red at DispIds 527 to 530). Each is
        /// an independent bool here, and no mutual exclusion is applied.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(527)]
        public virtual bool MotionDetection_Compare_Blue {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Blue", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Compare_Blue;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Blue", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Compare_Blue = value;
            }
        }
        
        /// <summary>
        /// The green compare flag, forwarded unchanged. Setting it does not clear the other compare
        /// flags in this wrapper.
        /// </summary>
        [DispId(528)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool MotionDetection_Compare_Green {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Green", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Compare_Green;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Green", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Compare_Green = value;
            }
        }
        
        /// <summary>
        /// The greyscale compare flag, stored on ocx independently of the three colour flags.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(529)]
        public virtual bool MotionDetection_Compare_Greyscale {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Greyscale", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Compare_Greyscale;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Greyscale", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Compare_Greyscale = value;
            }
        }
        
        /// <summary>
        /// The red compare flag, the last of the four. As with the others, only the ocx null check
        /// stands between the caller and ocx.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(530)]
        public virtual bool MotionDetection_Compare_Red {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Red", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Compare_Red;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Compare_Red", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Compare_Red = value;
            }
        }
        
        /// <summary>
        /// Turns frame dropping on or off through ocx. The threshold that goes with it is
        /// MotionDetection_DropFrames_Threshold, a separate property.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(531)]
        public virtual bool MotionDetection_DropFrames_Enabled {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Enabled", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_DropFrames_Enabled;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Enabled", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_DropFrames_Enabled = value;
            }
        }
        
        /// <summary>
        /// An int threshold for frame dropping, forwarded without a range check. Setting it does
        /// not enable MotionDetection_DropFrames_Enabled.
        /// </summary>
        [DispId(532)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int MotionDetection_DropFrames_Threshold {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Threshold", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_DropFrames_Threshold;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_DropFrames_Threshold", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_DropFrames_Threshold = value;
            }
        }
        
        /// <summary>
        /// The master motion detection switch, forwarded as a bool. The compare, drop-frame and
        /// interval properties are set independently of it here.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(533)]
        public virtual bool MotionDetection_Enabled {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Enabled", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_Enabled;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_Enabled", ActiveXInvokeKind.PropertySet);
                }
                ocx.MotionDetection_Enabled = value;
            }
        }
        
        /// <summary>
        /// An int interval for motion detection, passed to ocx unchanged. Zero or negative values
        /// are not filtered at this layer.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(534)]
        public virtual int MotionDetection_FrameInterval {
            get {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_FrameInterval", ActiveXInvokeKind.PropertyGet);
                }
                return ocx.MotionDetection_FrameInterval;
            }
            set {
                if ((ocx == null)) {
                    throw new AxHost.InvalidActiveXStateException("MotionDetection_FrameInterval", ActiveXInvokeKind.PropertySet);
                }
                // The last forwarder in the file. Like every setter above, it changes no field on
                // the wrapper itself, so all state lives in ocx.
                ocx.MotionDetection_FrameInterval = value;
            }
        }
    }
}
