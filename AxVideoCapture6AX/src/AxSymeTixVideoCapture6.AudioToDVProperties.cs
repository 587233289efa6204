/*
 * Exposes properties of a wrapped ActiveX video-capture control to .NET callers by forwarding each
 * get and set to this AxHost subclass's ocx interface field. Every accessor first checks that ocx
 * is non-null; if it is null, the accessor throws InvalidActiveXStateException naming the property
 * and whether a get or a set was attempted, so no call reaches the interface without it.
 * Properties typed as System.Drawing.Color are translated between .NET colors and OLE_COLOR
 * integers by AxHost's static helpers. All other values, including enums from the VideoCapture6AX
 * interop namespace, pass through unchanged. Each property has a DispId and is hidden from
 * designer serialization, so these values must be assigned in code once the control exists rather
 * than through designer-generated code.
 */
namespace AxVideoCapture6AX {
    public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost {

        /// <summary>
        /// DispId 465 opens a run of consecutive dispatch IDs that ends at 498 in this file. Each
        /// ID ties the wrapper property to the control member with the same dispatch ID, so
        /// changing one without matching the control's type library breaks that link.
        /// </summary>
        [System.Runtime.InteropServices.DispId(465)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Audio_Codec_SampleRate {
            // The null check comes before the read. Without it, a read before the interface is
            // attached would fail with a bare NullReferenceException instead of an AxHost
            // exception that names Audio_Codec_SampleRate and PropertyGet.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_Codec_SampleRate",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The int is returned exactly as the interface reports it. The wrapper performs no
                // unit conversion, caching or range check.
                return this.ocx.Audio_Codec_SampleRate;
            }
            // Mirrors the getter but reports PropertySet, so a caller catching the exception can
            // tell which direction of access failed.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_Codec_SampleRate",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is forwarded unchanged. For example, assigning 44100 hands exactly
                // 44100 to the control, and assigning 0 or a negative number is not stopped here
                // either.
                this.ocx.Audio_Codec_SampleRate = value;
            }
        }


        /// <summary>
        /// Same guard-and-forward pattern with a bool. The property is virtual, so a derived
        /// wrapper can intercept reads or writes and still reach the control by calling the base
        /// implementation.
        /// </summary>
        [System.Runtime.InteropServices.DispId(466)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Audio_Use_Compression {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_Use_Compression",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The returned bool comes straight from the interface on each read. Nothing is
                // stored in the wrapper, so a value changed by the control itself shows up on the
                // next read.
                return this.ocx.Audio_Use_Compression;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_Use_Compression",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_Use_Compression = value;
            }
        }


        /// <summary>
        /// A plain bool toggle. The wrapper does no invalidation or refresh of the hosting window
        /// after the assignment.
        /// </summary>
        [System.Runtime.InteropServices.DispId(467)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Audio_VU_Meters_Enabled {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Enabled",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_VU_Meters_Enabled;
            }
            // Throws before touching the interface when ocx is null, so a toggle attempted too
            // early is reported rather than silently dropped.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Enabled",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_VU_Meters_Enabled = value;
            }
        }


        /// <summary>
        /// First of the color properties. ComAliasName("System.UInt32") records that the underlying
        /// interface member is an unsigned OLE_COLOR integer, while the .NET surface is Color; the
        /// getter and setter bridge the two representations.
        /// </summary>
        [System.Runtime.InteropServices.DispId(468)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Audio_VU_Meters_Style1_BackColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style1_BackColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // GetColorFromOleColor turns the integer into a Color. OLE_COLOR keeps red in the
                // lowest byte, then green, then blue, so 0x000000FF yields R=255, G=0, B=0. A
                // value with the high bit set denotes a system color and comes back as that system
                // color.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Audio_VU_Meters_Style1_BackColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style1_BackColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // GetOleColorFromColor runs only after the null check passes. Color.Blue (R=0,
                // G=0, B=255) becomes 0x00FF0000, which is 16711680. Known system colors are sent
                // as system-color values rather than RGB.
                this.ocx.Audio_VU_Meters_Style1_BackColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Bridged the same way as the Style1 back color. Alpha is not carried through OLE_COLOR,
        /// so assigning Color.FromArgb(128, 255, 0, 0) reads back as an opaque red with alpha 255.
        /// </summary>
        [System.Runtime.InteropServices.DispId(469)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Audio_VU_Meters_Style1_MainColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style1_MainColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Each read converts afresh from the interface's integer. Two reads return equal
                // colors only if the control reports the same integer both times.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Audio_VU_Meters_Style1_MainColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style1_MainColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_VU_Meters_Style1_MainColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Dispatch ID 470. This color property has the same PropertyGet and PropertySet guards and
        /// the same OLE_COLOR conversion in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispId(470)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Audio_VU_Meters_Style2_BackColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_BackColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // No Color is cached in the wrapper. Every read asks the interface and converts
                // the result again.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Audio_VU_Meters_Style2_BackColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_BackColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_VU_Meters_Style2_BackColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Another OLE_COLOR-backed color with ID 471. It is independent of
        /// Audio_VU_Meters_Style2_BackColor; setting one does not touch the other in this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(471)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Audio_VU_Meters_Style2_BackColor2 {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_BackColor2",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns a fully opaque Color, because the OLE integer has no alpha byte to
                // restore.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Audio_VU_Meters_Style2_BackColor2);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_BackColor2",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_VU_Meters_Style2_BackColor2 = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Same color bridge, with ID 472. A transparent Color such as Color.Transparent loses its
        /// transparency on the way in, since only the RGB bytes are sent.
        /// </summary>
        [System.Runtime.InteropServices.DispId(472)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Audio_VU_Meters_Style2_FadeColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_FadeColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Audio_VU_Meters_Style2_FadeColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_FadeColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Conversion and assignment happen in one expression after the guard. If ocx is
                // null, GetOleColorFromColor is never evaluated.
                this.ocx.Audio_VU_Meters_Style2_FadeColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Plain int with no color conversion, despite sitting among the color members. The wrapper
        /// forwards any int, including negatives, unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispId(473)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Audio_VU_Meters_Style2_Falloff {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_Falloff",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returned as the raw integer the interface holds. Any interpretation of the
                // number is outside this wrapper.
                return this.ocx.Audio_VU_Meters_Style2_Falloff;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_Falloff",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_VU_Meters_Style2_Falloff = value;
            }
        }


        /// <summary>
        /// An int forwarded without unit conversion. The wrapper neither scales it nor relates it
        /// to the host control's own Height.
        /// </summary>
        [System.Runtime.InteropServices.DispId(474)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Audio_VU_Meters_Style2_Height {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_Height",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_VU_Meters_Style2_Height;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_Height",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No clamping happens here. For example, assigning 0 sends 0, and assigning
                // int.MaxValue sends int.MaxValue.
                this.ocx.Audio_VU_Meters_Style2_Height = value;
            }
        }


        /// <summary>
        /// OLE_COLOR-backed color with ID 475, converted on each get and set like the other color
        /// members in this file.
        /// </summary>
        [System.Runtime.InteropServices.DispId(475)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Audio_VU_Meters_Style2_MainColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_MainColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Audio_VU_Meters_Style2_MainColor);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_MainColor",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Audio_VU_Meters_Style2_MainColor = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Int forwarded as-is. It is independent of Audio_VU_Meters_Style2_Height; the wrapper
        /// does not keep any ratio between the two.
        /// </summary>
        [System.Runtime.InteropServices.DispId(476)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Audio_VU_Meters_Style2_Width {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_Width",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Audio_VU_Meters_Style2_Width;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Audio_VU_Meters_Style2_Width",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The assignment goes straight to the interface once ocx is known to be non-null.
                this.ocx.Audio_VU_Meters_Style2_Width = value;
            }
        }


        /// <summary>
        /// Color bridged through OLE_COLOR with dispatch ID 477. It is its own member on the
        /// control, read and written only through this wrapper property, separate from AxHost's
        /// BackColor.
        /// </summary>
        [System.Runtime.InteropServices.DispId(477)]
        [System.Runtime.InteropServices.ComAliasName("System.UInt32")]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.Drawing.Color Background_Color {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Background_Color",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Converted from the OLE integer on every read. A system-color value set on the
                // control returns as the matching system Color.
                return System.Windows.Forms.AxHost.GetColorFromOleColor(this.ocx.Background_Color);
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Background_Color",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // A named system color, for example SystemColors.Window, is passed as a
                // system-color value rather than its current RGB.
                this.ocx.Background_Color = System.Windows.Forms.AxHost.GetOleColorFromColor(value);
            }
        }


        /// <summary>
        /// Enum typed by the interop namespace and passed through without conversion. An integer
        /// cast to TxVFBGImageDrawMode that matches no defined member is not rejected by the
        /// wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(478)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.TxVFBGImageDrawMode Background_Image_DrawMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Background_Image_DrawMode",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returned as the enum value the interface reports. No mapping table sits between
                // the control and the caller.
                return this.ocx.Background_Image_DrawMode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Background_Image_DrawMode",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Background_Image_DrawMode = value;
            }
        }


        /// <summary>
        /// Int with ID 479. The wrapper enforces no relationship between it and
        /// ChromaKey_ContrastLow, so the pair is forwarded exactly as assigned.
        /// </summary>
        [System.Runtime.InteropServices.DispId(479)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ChromaKey_ContrastHigh {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_ContrastHigh",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_ContrastHigh;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_ContrastHigh",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // No check against ChromaKey_ContrastLow happens here. For example, setting High
                // to 10 after Low is 200 still sends 10.
                this.ocx.ChromaKey_ContrastHigh = value;
            }
        }


        /// <summary>
        /// Int with ID 480, the counterpart of ChromaKey_ContrastHigh. Each is guarded and
        /// forwarded separately, and they can be set in either order through this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(480)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ChromaKey_ContrastLow {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_ContrastLow",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_ContrastLow;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_ContrastLow",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChromaKey_ContrastLow = value;
            }
        }


        /// <summary>
        /// Bool toggle with ID 481. The wrapper does not require the other ChromaKey_ members to be
        /// set first; any such ordering is not enforced here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(481)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ChromaKey_Enabled {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_Enabled",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_Enabled;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_Enabled",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwarded immediately; nothing is deferred until another property changes.
                this.ocx.ChromaKey_Enabled = value;
            }
        }


        /// <summary>
        /// Typed as the interop enum SymeTixChromaColor rather than System.Drawing.Color, so no OLE
        /// color conversion applies. The value goes through exactly as an enum.
        /// </summary>
        [System.Runtime.InteropServices.DispId(482)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.SymeTixChromaColor ChromaKey_Color {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_Color",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the enum member the interface reports. Unlike the Color properties, no
                // helper sits between the interface and the caller.
                return this.ocx.ChromaKey_Color;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_Color",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChromaKey_Color = value;
            }
        }


        /// <summary>
        /// String forwarded as given. The wrapper does not check whether the path exists or is well
        /// formed, and it passes null or an empty string through as is.
        /// </summary>
        [System.Runtime.InteropServices.DispId(483)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ChromaKey_ImageFilename {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_ImageFilename",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChromaKey_ImageFilename;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "ChromaKey_ImageFilename",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The guard is the only work done before the string reaches the interface.
                this.ocx.ChromaKey_ImageFilename = value;
            }
        }


        /// <summary>
        /// Read-only: there is no setter, so assigning it does not compile. Reading it still
        /// requires an attached interface and otherwise throws with PropertyGet.
        /// </summary>
        [System.Runtime.InteropServices.DispId(484)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string Control_Version {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Control_Version",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns the string exactly as the interface supplies it, with no parsing into a
                // version type.
                return this.ocx.Control_Version;
            }
        }


        /// <summary>
        /// String with ID 485, forwarded both ways. The wrapper does not look the name up or verify
        /// that any codec by that name exists.
        /// </summary>
        [System.Runtime.InteropServices.DispId(485)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string Custom_Output_Audio_Codec {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Audio_Codec",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Audio_Codec;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Audio_Codec",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Stored through the interface immediately. Assigning a new name does not reset
                // Custom_Output_Audio_Codec_Use_Filters_Category in this wrapper.
                this.ocx.Custom_Output_Audio_Codec = value;
            }
        }


        /// <summary>
        /// Bool with ID 486. It is separate from Custom_Output_Audio_Codec, and the wrapper imposes
        /// no order between setting the flag and setting the name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(486)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Custom_Output_Audio_Codec_Use_Filters_Category {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Audio_Codec_Use_Filters_Category",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Audio_Codec_Use_Filters_Category;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Audio_Codec_Use_Filters_Category",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Audio_Codec_Use_Filters_Category = value;
            }
        }


        /// <summary>
        /// Bool with ID 487, forwarded without linkage to Custom_Output_Mux_Filter_Name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(487)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Custom_Output_Mux_Filter_Is_Encoder {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Mux_Filter_Is_Encoder",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Mux_Filter_Is_Encoder;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Mux_Filter_Is_Encoder",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The setter is the same guard-then-assign sequence used throughout. A derived
                // override can veto a change by not calling the base setter.
                this.ocx.Custom_Output_Mux_Filter_Is_Encoder = value;
            }
        }


        /// <summary>
        /// String with ID 488. The name goes through unchanged, with no trimming or case change.
        /// </summary>
        [System.Runtime.InteropServices.DispId(488)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string Custom_Output_Mux_Filter_Name {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Mux_Filter_Name",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Mux_Filter_Name;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Mux_Filter_Name",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Null, empty or whitespace strings are all forwarded as given.
                this.ocx.Custom_Output_Mux_Filter_Name = value;
            }
        }


        /// <summary>
        /// String with ID 489, handled like the other Custom_Output_ name properties with no
        /// validation in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(489)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string Custom_Output_Special_FileWriter_Filter_Name {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Special_FileWriter_Filter_Name",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Special_FileWriter_Filter_Name;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Special_FileWriter_Filter_Name",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Special_FileWriter_Filter_Name = value;
            }
        }


        /// <summary>
        /// Bool with ID 490. The wrapper does not require
        /// Custom_Output_Special_FileWriter_Filter_Name to be set before or after this flag.
        /// </summary>
        [System.Runtime.InteropServices.DispId(490)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Custom_Output_Special_FileWriter_Needed {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Special_FileWriter_Needed",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Special_FileWriter_Needed;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Special_FileWriter_Needed",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Forwarded as soon as it is assigned; no other property is consulted.
                this.ocx.Custom_Output_Special_FileWriter_Needed = value;
            }
        }


        /// <summary>
        /// String with ID 491, forwarded both ways like Custom_Output_Audio_Codec.
        /// </summary>
        [System.Runtime.InteropServices.DispId(491)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string Custom_Output_Video_Codec {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Video_Codec",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Video_Codec;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Video_Codec",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The wrapper keeps no copy. Reading the property back returns whatever the
                // interface reports, which the wrapper does not compare with this assignment.
                this.ocx.Custom_Output_Video_Codec = value;
            }
        }


        /// <summary>
        /// Bool with ID 492, the video counterpart of
        /// Custom_Output_Audio_Codec_Use_Filters_Category. The wrapper handles the two flags
        /// independently.
        /// </summary>
        [System.Runtime.InteropServices.DispId(492)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Custom_Output_Video_Codec_Use_Filters_Category {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Video_Codec_Use_Filters_Category",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Custom_Output_Video_Codec_Use_Filters_Category;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Custom_Output_Video_Codec_Use_Filters_Category",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Custom_Output_Video_Codec_Use_Filters_Category = value;
            }
        }


        /// <summary>
        /// String with ID 493, forwarded unchanged. The wrapper does not create, check or normalize
        /// the directory.
        /// </summary>
        [System.Runtime.InteropServices.DispId(493)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string Debug_Dir {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Debug_Dir",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Debug_Dir;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Debug_Dir",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // A relative path is passed as written and is not resolved against the current
                // directory here.
                this.ocx.Debug_Dir = value;
            }
        }


        /// <summary>
        /// Bool with ID 494. The wrapper sets it independently of Debug_Dir, so either can be
        /// assigned first.
        /// </summary>
        [System.Runtime.InteropServices.DispId(494)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Debug_Mode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Debug_Mode",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Debug_Mode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "Debug_Mode",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Debug_Mode = value;
            }
        }


        /// <summary>
        /// Int with ID 495. Any count is forwarded, including 0 or negative values, since the
        /// wrapper does no range check.
        /// </summary>
        [System.Runtime.InteropServices.DispId(495)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int DV_Capture_Audio_Channels {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Audio_Channels",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Capture_Audio_Channels;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Audio_Channels",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Example: assigning 2 sends 2 to the interface unchanged, provided ocx is
                // attached.
                this.ocx.DV_Capture_Audio_Channels = value;
            }
        }


        /// <summary>
        /// Int with ID 496, separate from Audio_Codec_SampleRate at ID 465. Setting one does not
        /// update the other in this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(496)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int DV_Capture_Audio_SampleRate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Audio_SampleRate",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Capture_Audio_SampleRate;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Audio_SampleRate",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The wrapper passes the number as is. For example, 48000 arrives as 48000, with
                // no snapping to a supported rate.
                this.ocx.DV_Capture_Audio_SampleRate = value;
            }
        }


        /// <summary>
        /// Bool with ID 497, forwarded with the usual null guard and no other side effects.
        /// </summary>
        [System.Runtime.InteropServices.DispId(497)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool DV_Capture_Type2 {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Type2",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Capture_Type2;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Type2",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DV_Capture_Type2 = value;
            }
        }


        /// <summary>
        /// Interop enum TxVFDVVideoFormat with ID 498, the last dispatch ID in this run. The value
        /// passes through without conversion, and undefined enum values are not filtered out here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(498)]
        [System.ComponentModel.DesignerSerializationVisibility(
            System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual VideoCapture6AX.TxVFDVVideoFormat DV_Capture_Video_Format {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Video_Format",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DV_Capture_Video_Format;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException(
                        "DV_Capture_Video_Format",
                        System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Final forwarding step. Once the guard passes, this assignment is the only effect
                // of the setter.
                this.ocx.DV_Capture_Video_Format = value;
            }
        }
    }
}
