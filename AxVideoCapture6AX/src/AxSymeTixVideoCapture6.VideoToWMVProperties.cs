/*
 * Exposes a set of compression and encoding settings of a hosted ActiveX control as ordinary .NET
 * properties on an AxHost wrapper. Every property has the same shape: its getter and setter first
 * check the ocx field and throw InvalidActiveXStateException, naming the property and the kind of
 * access, if it is null; otherwise they read or write the same-named member of ocx directly. No
 * value is cached, converted or validated here, so the underlying object holds all the state and
 * each read reflects it at that moment. The properties share no state beyond ocx, and this wrapper
 * needs no particular order of calls among them.
 */
namespace AxVideoCapture6AX
{
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using System.ComponentModel;

    public partial class AxSymeTixVideoCapture6 : AxHost
    {
		/// <summary>
		/// Every property here carries DesignerSerializationVisibility.Hidden, which tells the
		/// Windows Forms designer not to write its value into generated initialization code, so
		/// values chosen at design time are not persisted there. The DispId values run
		/// consecutively from 0x263 for this property to 0x285 for the last one, 35 ids for 35
		/// properties.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x263)]
        public virtual bool Video_Use_Compression {
            // The getter does no work of its own beyond the state check, and the result comes
            // straight from the underlying object on each call. Two reads can therefore differ if
            // that object changes the value in between.
            get {
                // The null check must come before touching ocx. Without it, a call on a wrapper
                // whose ocx is null would surface as a NullReferenceException with no hint of
                // which property was involved.
                if (this.ocx == null) {
                    // The first argument is the property name as a string literal, and the second
                    // is PropertyGet. The exception therefore reports both what was accessed and
                    // that it was a read; the setter below passes PropertySet instead.
                    throw new AxHost.InvalidActiveXStateException("Video_Use_Compression", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the bool exactly as the underlying object reports it; no default is
                // substituted.
                return this.ocx.Video_Use_Compression;
            }
            // Nothing in the getter or setter catches exceptions, so anything thrown by ocx while
            // reading or writing propagates to the caller unchanged.
            set {
                // The setter repeats the check on its own because a write can happen without any
                // prior read; each access is guarded independently.
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("Video_Use_Compression", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is forwarded unchanged and not stored locally. This wrapper therefore
                // does not guarantee that a later read returns the value just written; the read
                // returns whatever the underlying object keeps.
                this.ocx.Video_Use_Compression = value;
            }
        }

        [DispId(0x264), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool Video_Use_Compression_DecodeUncompressedToRGB {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("Video_Use_Compression_DecodeUncompressedToRGB", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Video_Use_Compression_DecodeUncompressedToRGB;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("Video_Use_Compression_DecodeUncompressedToRGB", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Video_Use_Compression_DecodeUncompressedToRGB = value;
            }
        }

        /// <summary>
        /// The average, maximum and minimum WebM audio bitrates are separate ints with their own
        /// setters. No comparison between them happens in this wrapper, so it does not keep
        /// minimum, average and maximum in order.
        /// </summary>
        [DispId(0x265), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int WebM_Audio_AvgBitRate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_AvgBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_AvgBitRate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_AvgBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Any int is accepted, including zero and negative numbers; the wrapper passes it
                // through without a range check.
                this.ocx.WebM_Audio_AvgBitRate = value;
            }
        }

        [DispId(0x266), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int WebM_Audio_MaxBitRate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MaxBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_MaxBitRate;
            }
            // Writing a maximum below the current average is not refused here, because this setter
            // reads no other property before forwarding.
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MaxBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_MaxBitRate = value;
            }
        }

        [DispId(0x267), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int WebM_Audio_MinBitRate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MinBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_MinBitRate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_MinBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_MinBitRate = value;
            }
        }

        /// <summary>
        /// The mode is typed by an enum from the VideoCapture6AX namespace. C# lets any integer be
        /// cast to an enum, so an undefined value would also reach ocx unchecked.
        /// </summary>
        [DispId(0x268), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixVorbisMode WebM_Audio_Mode {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_Mode;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_Mode = value;
            }
        }

        /// <summary>
        /// Attribute order differs between properties (DispId first on some,
        /// DesignerSerializationVisibility first on others). This has no effect, since the order of
        /// attributes on a member carries no meaning.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x269)]
        public virtual int WebM_Audio_Quality {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Audio_Quality;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Audio_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Audio_Quality = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x26a)]
        public virtual int WebM_Video_Bitrate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The int is returned exactly as ocx supplies it on each read; nothing here scales
                // or converts it.
                return this.ocx.WebM_Video_Bitrate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Video_Bitrate = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x26b)]
        public virtual VideoCapture6AX.TxVP8EndUsageMode WebM_Video_EndUsage {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_EndUsage", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // If ocx reports a number with no named member in TxVP8EndUsageMode, the getter
                // still returns it as a numeric enum value rather than throwing. C# enums do not
                // reject undefined values.
                return this.ocx.WebM_Video_EndUsage;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_EndUsage", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Video_EndUsage = value;
            }
        }

        /// <summary>
        /// This DispId is written in decimal, 620, unlike its neighbours. 620 equals 0x26C (2×256 +
        /// 6×16 + 12), so it sits between 0x26B above and 0x26D below and keeps the sequence
        /// unbroken.
        /// </summary>
        [DispId(620), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.TxVP8QualityMode WebM_Video_Mode {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Video_Mode;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Video_Mode = value;
            }
        }

        /// <summary>
        /// The thread count is a plain int with no lower bound enforced here, so zero or a negative
        /// count would be forwarded as is.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x26d)]
        public virtual int WebM_Video_ThreadCount {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_ThreadCount", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WebM_Video_ThreadCount;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WebM_Video_ThreadCount", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WebM_Video_ThreadCount = value;
            }
        }

        /// <summary>
        /// String properties pass their value straight through, so null, empty and text of any
        /// length reach ocx unchanged. The getter likewise returns whatever string the underlying
        /// object yields, with no null-to-empty conversion here.
        /// </summary>
        [DispId(0x26e), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Audio_Codec {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codec", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_Codec;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codec", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_Codec = value;
            }
        }

        [DispId(0x26f), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Audio_Format {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Format", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_Format;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Format", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_Format = value;
            }
        }

        /// <summary>
        /// The audio and video modes share the enum type TxVFWMVStreamMode, so a value meant for
        /// one type-checks for the other. The compiler will not catch a swap between
        /// WMV_Custom_Audio_Mode and WMV_Custom_Video_Mode.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x270)]
        public virtual VideoCapture6AX.TxVFWMVStreamMode WMV_Custom_Audio_Mode {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_Mode;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The enum value is forwarded without Enum.IsDefined or any other check, just like
                // the integer properties.
                this.ocx.WMV_Custom_Audio_Mode = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x271)]
        public virtual int WMV_Custom_Audio_PeakBitrate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_PeakBitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_PeakBitrate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_PeakBitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_PeakBitrate = value;
            }
        }

        /// <summary>
        /// Byte-typed properties hold 0 to 255, so a caller holding an int must cast. Casting 300
        /// to byte wraps to 44 (300 − 256) in an unchecked context before this setter ever sees it,
        /// while a checked context throws OverflowException instead.
        /// </summary>
        [DispId(0x272), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual byte WMV_Custom_Audio_PeakBufferSize {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_PeakBufferSize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_PeakBufferSize;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_PeakBufferSize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_PeakBufferSize = value;
            }
        }

        /// <summary>
        /// As far as this wrapper goes, the language ID is an arbitrary string; its format is not
        /// checked here.
        /// </summary>
        [DispId(0x273), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Audio_rfc1766langID {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_rfc1766langID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_rfc1766langID;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_rfc1766langID", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_rfc1766langID = value;
            }
        }

        /// <summary>
        /// The audio StreamPresent flag here and the video one at the end are independent bools.
        /// This wrapper allows both to be false at once and does not reject that combination
        /// itself.
        /// </summary>
        [DispId(0x274), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool WMV_Custom_Audio_StreamPresent {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_StreamPresent", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Audio_StreamPresent;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Audio_StreamPresent", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Audio_StreamPresent = value;
            }
        }

        /// <summary>
        /// The profile description, language and name are strings forwarded in isolation. Setting
        /// the name does not clear or change the description or language here.
        /// </summary>
        [DispId(0x275), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Profile_Description {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Description", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Profile_Description;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Description", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Profile_Description = value;
            }
        }

        [DispId(0x276), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Profile_Language {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Language", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Profile_Language;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Language", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Profile_Language = value;
            }
        }

        [DispId(0x277), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string WMV_Custom_Profile_Name {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Name", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Profile_Name;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Name", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Profile_Name = value;
            }
        }

        /// <summary>
        /// The WMV video bitrate is an int with no range check. It is separate from
        /// WMV_Custom_Video_PeakBitRate further down, and nothing here checks that the peak is at
        /// least this bitrate.
        /// </summary>
        [DispId(0x278), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int WMV_Custom_Video_Bitrate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Bitrate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Bitrate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Bitrate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Bitrate = value;
            }
        }

        /// <summary>
        /// Buffer_Size and Buffer_UseDefault below are two independent properties. Writing a size
        /// does not flip UseDefault in this wrapper, so a caller must set each one it relies on.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x279)]
        public virtual int WMV_Custom_Video_Buffer_Size {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_Size", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Buffer_Size;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_Size", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Buffer_Size = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x27a)]
        public virtual bool WMV_Custom_Video_Buffer_UseDefault {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_UseDefault", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Buffer_UseDefault;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Buffer_UseDefault", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Buffer_UseDefault = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x27b)]
        public virtual string WMV_Custom_Video_Codec {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codec", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Codec;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codec", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Codec = value;
            }
        }

        /// <summary>
        /// The frame rate is a double, so fractional rates such as 29.97 pass through without
        /// rounding. NaN and infinity are also accepted by this setter.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x27c)]
        public virtual double WMV_Custom_Video_FrameRate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_FrameRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_FrameRate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_FrameRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_FrameRate = value;
            }
        }

        /// <summary>
        /// The height is forwarded alone, and nothing here checks it against
        /// WMV_Custom_Video_SizeSameAsInput or any other property.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x27d)]
        public virtual int WMV_Custom_Video_Height {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Height", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Height;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Height", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Height = value;
            }
        }

        /// <summary>
        /// Being a byte, this interval can carry at most 255. Larger values cannot be expressed
        /// through this property at all.
        /// </summary>
        [DispId(0x27e), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual byte WMV_Custom_Video_KeyFrameInterval {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_KeyFrameInterval", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_KeyFrameInterval;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_KeyFrameInterval", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_KeyFrameInterval = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x27f)]
        public virtual VideoCapture6AX.TxVFWMVStreamMode WMV_Custom_Video_Mode {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Mode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Mode;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Mode", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // This is the same enum type as WMV_Custom_Audio_Mode above, forwarded with the
                // same lack of validation.
                this.ocx.WMV_Custom_Video_Mode = value;
            }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x280)]
        public virtual int WMV_Custom_Video_PeakBitRate {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBitRate", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_PeakBitRate;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBitRate", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The peak rate is an int written independently of WMV_Custom_Video_Bitrate.
                // Setting a peak lower than the bitrate is not refused here.
                this.ocx.WMV_Custom_Video_PeakBitRate = value;
            }
        }

        /// <summary>
        /// This is also a byte, capped at 255, whereas WMV_Custom_Video_Buffer_Size above is an
        /// int. The two have different ranges: 0 to 255 here against the full int range there.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(0x281)]
        public virtual byte WMV_Custom_Video_PeakBufferSizeSeconds {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBufferSizeSeconds", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_PeakBufferSizeSeconds;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_PeakBufferSizeSeconds", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_PeakBufferSizeSeconds = value;
            }
        }

        /// <summary>
        /// Quality and Smoothness below are bytes too, each limited to 0 to 255 by type alone. This
        /// wrapper adds no narrower limit.
        /// </summary>
        [DispId(0x282), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual byte WMV_Custom_Video_Quality {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Quality", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Quality;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Quality", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Quality = value;
            }
        }

        /// <summary>
        /// The flag is forwarded on its own. Setting it does not alter WMV_Custom_Video_Height in
        /// this wrapper, and reading Height afterwards still goes straight to ocx.
        /// </summary>
        [DispId(0x283), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool WMV_Custom_Video_SizeSameAsInput {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_SizeSameAsInput", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_SizeSameAsInput;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_SizeSameAsInput", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_SizeSameAsInput = value;
            }
        }

        [DispId(0x284), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual byte WMV_Custom_Video_Smoothness {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Smoothness", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_Smoothness;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Smoothness", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WMV_Custom_Video_Smoothness = value;
            }
        }

        /// <summary>
        /// The DispId sequence ends at 0x285. Each DispId in this class must be unique among its
        /// properties, so any id given to another member must avoid 0x263 through 0x285.
        /// </summary>
        [DispId(0x285), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool WMV_Custom_Video_StreamPresent {
            get {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_StreamPresent", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WMV_Custom_Video_StreamPresent;
            }
            set {
                if (this.ocx == null) {
                    throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_StreamPresent", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // After forwarding, the setter returns without raising any change event or
                // notification of its own.
                this.ocx.WMV_Custom_Video_StreamPresent = value;
            }
        }
    }
}
