/*
 * Exposes a block of the wrapped video-capture ActiveX control's settings as .NET properties on
 * the AxHost-derived wrapper: TV tuner values first, then capture, codec, crop, renderer, resize,
 * rotation and effects settings. All 38 properties follow one pattern. Each checks that the ocx
 * interface reference is non-null, then reads or writes the same-named member on it, so nothing is
 * cached, converted or validated on the managed side. When ocx is null, every accessor throws
 * AxHost.InvalidActiveXStateException, which names the property and says whether a get or a set
 * was attempted. The DispId values run from 573 to 610 without gaps, and every property is hidden
 * from designer serialization, so values must be assigned in runtime code.
 */
namespace AxVideoCapture6AX {
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using VideoCapture6AX;
    
    
    public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost {

        /// <summary>
        /// DispId 573 ties this property to the control's dispatch member with that id. Hidden
        /// serialization keeps the Forms designer from writing a value for it into generated
        /// initialization code, and with no setter here there would be nothing for that code to
        /// call anyway.
        /// </summary>
        [DispId(573)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_ChannelMin {
            get {
                // The null test comes before any member access, so a wrapper with no live control
                // fails with a descriptive InvalidActiveXStateException instead of a
                // NullReferenceException from dereferencing ocx.
                if ((this.ocx == null)) {
                    // The name string is what identifies the property in the exception, so it has
                    // to be kept in step with the property name by hand; nothing checks that the
                    // two agree.
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_ChannelMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The value is fetched from the control on every read, and there is no setter, so
                // the minimum channel can only be observed through the wrapper, never changed.
                return this.ocx.TVTuner_ChannelMin;
            }
        }
        
        /// <summary>
        /// Country is plain text; the wrapper forwards whatever string it is given, including null
        /// or empty, and any rejection of an unknown value can only come from the control itself.
        /// </summary>
        [DispId(574)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string TVTuner_Country {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Country", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_Country;
            }
            // The PropertySet kind in this exception lets a caller tell a failed write apart from
            // a failed read of the same property, which uses PropertyGet above.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Country", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The assignment goes straight through the COM interface. An error HRESULT from
                // the control surfaces as an exception from this line, and nothing in the wrapper
                // catches it.
                this.ocx.TVTuner_Country = value;
            }
        }
        
        /// <summary>
        /// Start frequency, step and stop frequency are three independent properties. The wrapper
        /// checks no relation between them, so a start of 200 with a stop of 100 reaches the
        /// control unchanged.
        /// </summary>
        [DispId(575)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_FM_Tuning_StartFrequency {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_FM_Tuning_StartFrequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_FM_Tuning_StartFrequency;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_FM_Tuning_StartFrequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_FM_Tuning_StartFrequency = value;
            }
        }
        
        /// <summary>
        /// The step is forwarded as given, with no check here against zero or negative values; what
        /// the control does with such a step is up to the control.
        /// </summary>
        [DispId(576)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_FM_Tuning_Step {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_FM_Tuning_Step", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_FM_Tuning_Step;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_FM_Tuning_Step", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_FM_Tuning_Step = value;
            }
        }
        
        /// <summary>
        /// Each of the three FM properties is a separate call to the control, so the order in which
        /// a caller assigns start, step and stop is the order the control receives them.
        /// </summary>
        [DispId(577)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_FM_Tuning_StopFrequency {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_FM_Tuning_StopFrequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_FM_Tuning_StopFrequency;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_FM_Tuning_StopFrequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_FM_Tuning_StopFrequency = value;
            }
        }
        
        /// <summary>
        /// The getter asks the control every time rather than returning the last value written.
        /// Reading back right after a write therefore shows what the control reports, which need
        /// not equal what was assigned.
        /// </summary>
        [DispId(578)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_Frequency {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Frequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_Frequency;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Frequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_Frequency = value;
            }
        }
        
        /// <summary>
        /// Input type is exchanged as a string in both directions; the wrapper neither trims nor
        /// validates it.
        /// </summary>
        [DispId(579)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string TVTuner_InputType {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_InputType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_InputType;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_InputType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_InputType = value;
            }
        }
        
        /// <summary>
        /// Mode is also a string; which texts are meaningful is decided entirely by the control,
        /// since the wrapper compares against nothing.
        /// </summary>
        [DispId(580)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string TVTuner_Mode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_Mode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_Mode = value;
            }
        }
        
        /// <summary>
        /// Read and write both go to the control on each access; the tuner name is not stored in
        /// the wrapper.
        /// </summary>
        [DispId(581)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string TVTuner_Name {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_Name;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_Name = value;
            }
        }
        
        /// <summary>
        /// Signal is get-only and re-queried on each read, so a polling loop sees the control's
        /// current report rather than a cached snapshot.
        /// </summary>
        [DispId(582)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool TVTuner_Signal {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Signal", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // A false result and a missing control are different outcomes: false comes back
                // from this line, while a missing control throws before reaching it.
                return this.ocx.TVTuner_Signal;
            }
        }
        
        /// <summary>
        /// The TV format travels as a string; the wrapper places no restriction on its content.
        /// </summary>
        [DispId(583)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string TVTuner_TVFormat {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_TVFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_TVFormat;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_TVFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TVTuner_TVFormat = value;
            }
        }
        
        /// <summary>
        /// Get-only like ChannelMin and Signal; an attempt to assign it does not compile, because
        /// no setter is declared.
        /// </summary>
        [DispId(584)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_VideoFrequency {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_VideoFrequency", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_VideoFrequency;
            }
        }
        
        /// <summary>
        /// Of the 38 properties, only four are get-only, and all of them are tuner values:
        /// TVTuner_ChannelMin, TVTuner_Signal, TVTuner_VideoFrequency and this one.
        /// </summary>
        [DispId(585)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int TVTuner_VideoSubChannel {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_VideoSubChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TVTuner_VideoSubChannel;
            }
        }
        
        /// <summary>
        /// The property name is used exactly as declared, both here and in the exception string.
        /// The bool is forwarded unchanged in either direction.
        /// </summary>
        [DispId(586)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_AVI_10_Compability {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_AVI_10_Compability", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_AVI_10_Compability;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_AVI_10_Compability", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_AVI_10_Compability = value;
            }
        }
        
        /// <summary>
        /// The enum value is passed through without a range check. An integer cast to
        /// SymeTixInterleaving that matches no named member still reaches the control unaltered.
        /// </summary>
        [DispId(587)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixInterleaving Video_AVI_Interleaving {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_AVI_Interleaving", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_AVI_Interleaving;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_AVI_Interleaving", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_AVI_Interleaving = value;
            }
        }
        
        /// <summary>
        /// The capture device is identified by a string passed straight to the control; the wrapper
        /// does not look the device up or confirm that it exists.
        /// </summary>
        [DispId(588)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Video_CaptureDevice {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_CaptureDevice;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_CaptureDevice = value;
            }
        }
        
        /// <summary>
        /// A separate string property from Video_CaptureDevice; setting one does not change the
        /// other on the managed side.
        /// </summary>
        [DispId(589)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Video_CaptureDevice_InternalMPEGEncoder_Name {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_InternalMPEGEncoder_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_CaptureDevice_InternalMPEGEncoder_Name;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_InternalMPEGEncoder_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_CaptureDevice_InternalMPEGEncoder_Name = value;
            }
        }
        
        /// <summary>
        /// A read-write bool forwarded as-is; any effect on audio capture is applied inside the
        /// control, not here.
        /// </summary>
        [DispId(590)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_CaptureDevice_IsAudioSource {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_IsAudioSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_CaptureDevice_IsAudioSource;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_IsAudioSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_CaptureDevice_IsAudioSource = value;
            }
        }
        
        /// <summary>
        /// Video_CaptureFormat and Video_CaptureFormat_UseBest are set independently. The wrapper
        /// gives neither one precedence, so how a format string and the UseBest flag interact is
        /// decided by the control.
        /// </summary>
        [DispId(591)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Video_CaptureFormat {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_CaptureFormat;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureFormat", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_CaptureFormat = value;
            }
        }
        
        [DispId(592)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_CaptureFormat_UseBest {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureFormat_UseBest", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_CaptureFormat_UseBest;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureFormat_UseBest", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_CaptureFormat_UseBest = value;
            }
        }
        
        /// <summary>
        /// An int forwarded without a range check; negative or very large values reach the control
        /// as given.
        /// </summary>
        [DispId(593)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Changed_Frame_Difference_Value {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Changed_Frame_Difference_Value", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Changed_Frame_Difference_Value;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Changed_Frame_Difference_Value", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Changed_Frame_Difference_Value = value;
            }
        }
        
        /// <summary>
        /// Read and write each cost one call into the control, with no state kept in the wrapper
        /// between them.
        /// </summary>
        [DispId(594)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_Changed_Frame_Get_Differential_Frame {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Changed_Frame_Get_Differential_Frame", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Changed_Frame_Get_Differential_Frame;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Changed_Frame_Get_Differential_Frame", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Changed_Frame_Get_Differential_Frame = value;
            }
        }
        
        /// <summary>
        /// The codec is named by a string; the wrapper does not confirm that such a codec is
        /// installed.
        /// </summary>
        [DispId(595)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Video_Codec {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Codec", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Codec;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Codec", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Codec = value;
            }
        }
        
        /// <summary>
        /// The four crop sides, DispIds 596 to 599, are separate calls. Setting all four means four
        /// round trips, and each can throw on its own, so a failure partway leaves the earlier
        /// sides already applied.
        /// </summary>
        [DispId(596)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Crop_Bottom {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Bottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Crop_Bottom;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Bottom", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Crop_Bottom = value;
            }
        }
        
        /// <summary>
        /// Same pass-through as Video_Crop_Bottom; the wrapper does not compare left against right.
        /// </summary>
        [DispId(597)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Crop_Left {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Left", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Crop_Left;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Left", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Crop_Left = value;
            }
        }
        
        /// <summary>
        /// Forwarded unchanged; a value of 0 reaches the control as 0 and has no special meaning on
        /// the managed side.
        /// </summary>
        [DispId(598)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Crop_Right {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Right", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Crop_Right;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Right", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Crop_Right = value;
            }
        }
        
        /// <summary>
        /// Last of the crop group; the wrapper does not check whether the four sides together
        /// exceed the frame.
        /// </summary>
        [DispId(599)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Crop_Top {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Top", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Crop_Top;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Crop_Top", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Crop_Top = value;
            }
        }
        
        /// <summary>
        /// The frame rate is a double, passed without rounding. For example, 29.97 reaches the
        /// control as the same double value, and NaN or negative values are not filtered here.
        /// </summary>
        [DispId(600)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual double Video_FrameRate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_FrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_FrameRate;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_FrameRate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_FrameRate = value;
            }
        }
        
        /// <summary>
        /// The renderer is chosen by the SymeTixVideoRenderer enum and forwarded unchanged; only
        /// the control decides which values it accepts.
        /// </summary>
        [DispId(601)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixVideoRenderer Video_Renderer {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Renderer;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Renderer = value;
            }
        }
        
        /// <summary>
        /// The deinterlace mode string and Video_Renderer_Deinterlace_UseDefault below are separate
        /// settings; the wrapper links them in no way.
        /// </summary>
        [DispId(602)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string Video_Renderer_Deinterlace_Mode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Renderer_Deinterlace_Mode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Renderer_Deinterlace_Mode = value;
            }
        }
        
        /// <summary>
        /// A read-write bool with no interaction checked against the mode string above.
        /// </summary>
        [DispId(603)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_Renderer_Deinterlace_UseDefault {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_UseDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Renderer_Deinterlace_UseDefault;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_UseDefault", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Renderer_Deinterlace_UseDefault = value;
            }
        }
        
        /// <summary>
        /// This flag is a separate property from the resize and crop values; the wrapper applies
        /// nothing itself when it changes.
        /// </summary>
        [DispId(604)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_ResizeOrCrop_Enabled {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_ResizeOrCrop_Enabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_ResizeOrCrop_Enabled;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_ResizeOrCrop_Enabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_ResizeOrCrop_Enabled = value;
            }
        }
        
        /// <summary>
        /// A bool forwarded as-is; the wrapper computes no letterboxing.
        /// </summary>
        [DispId(605)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_Resize_LetterBox {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_LetterBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize_LetterBox;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_LetterBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize_LetterBox = value;
            }
        }
        
        /// <summary>
        /// The resize mode is an enum from VideoCapture6AX, passed through without a check that it
        /// is a named member.
        /// </summary>
        [DispId(606)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixResizeMode Video_Resize_Mode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize_Mode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize_Mode = value;
            }
        }
        
        /// <summary>
        /// Height and width are independent calls. A zero or negative size is not rejected here,
        /// and setting one dimension does not adjust the other.
        /// </summary>
        [DispId(607)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Resize_NewHeight {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_NewHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize_NewHeight;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_NewHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize_NewHeight = value;
            }
        }
        
        /// <summary>
        /// Forwarded unchanged, like Video_Resize_NewHeight; no aspect ratio is kept by the
        /// wrapper.
        /// </summary>
        [DispId(608)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int Video_Resize_NewWidth {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_NewWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Resize_NewWidth;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Resize_NewWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Resize_NewWidth = value;
            }
        }
        
        /// <summary>
        /// Rotation uses the SymeTixRotateMode enum and goes to the control as given; the wrapper
        /// turns no pixels.
        /// </summary>
        [DispId(609)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixRotateMode Video_Rotation {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Rotation", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Rotation;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Rotation", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Rotation = value;
            }
        }
        
        /// <summary>
        /// DispId 610 ends the run that started at 573. Like every other property here, this one
        /// throws when ocx is null and otherwise forwards the bool straight to the control.
        /// </summary>
        [DispId(610)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_Effects_Enabled {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Enabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Effects_Enabled;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Enabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Effects_Enabled = value;
            }
        }
    }
}
