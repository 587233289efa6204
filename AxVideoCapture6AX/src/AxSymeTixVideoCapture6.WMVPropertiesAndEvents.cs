/*
 * Exposes a hosted ActiveX video-capture control to Windows Forms code as ordinary .NET properties
 * and events on this partial AxHost subclass. Each property except Enabled follows one pattern:
 * check the ocx field, throw AxHost.InvalidActiveXStateException naming the property and whether
 * it was a get or a set when ocx is null, and otherwise forward the read or write unchanged to
 * ocx. Enabled instead falls back to the base AxHost value, so it can be used before the ActiveX
 * instance exists. The events at the end are field-like and stay null until a handler is attached.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;
using System.Windows.Forms;
namespace AxVideoCapture6AX
{
	/// <summary>
	/// 这个类包含了ActiveX控件VideoCapture的所有方法和事件
	/// </summary>
	public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// WMV_Custom_Video_TVSystem 属性的说明。
		/// </summary>
		[DispId(646)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual VideoCapture6AX.TxVFTVSystem WMV_Custom_Video_TVSystem
		{
			// Reads go straight to ocx with no caching, so each read returns whatever the ActiveX
			// object reports at that moment. The exception is raised before ocx is touched, so a
			// null ocx becomes a Windows Forms state error rather than a NullReferenceException.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_TVSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WMV_Custom_Video_TVSystem;
			}
			// The setter repeats the null check with ActiveXInvokeKind.PropertySet, so the
			// exception says which direction of access failed. The enum value is passed through as
			// is, and no validation happens on the managed side.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_TVSystem", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WMV_Custom_Video_TVSystem = value;
			}
		}
		/// <summary>
		/// WMV_Custom_Video_Width 属性的说明。
		/// </summary>
		[DispId(647)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int WMV_Custom_Video_Width
		{
			// The width is forwarded as a raw int with no range check, so zero, negative or very
			// large values reach ocx unchanged and any rejection must come from the ActiveX side.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WMV_Custom_Video_Width;
			}
			// The setter follows the same rule as the getter: with no ocx it throws, and with one
			// it assigns with no bounds checking.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_Width", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WMV_Custom_Video_Width = value;
			}
		}
		/// <summary>
		/// WMV_External_Profile_File_Name 属性的说明。
		/// </summary>
		[DispId(648)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string WMV_External_Profile_File_Name
		{
			// The file name string is returned exactly as ocx supplies it. This wrapper does not
			// map null to empty or the reverse.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_External_Profile_File_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WMV_External_Profile_File_Name;
			}
			// The path is handed over as given: null, empty, relative or nonexistent names are not
			// checked here before the assignment.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_External_Profile_File_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WMV_External_Profile_File_Name = value;
			}
		}
		/// <summary>
		/// WMV_Internal_Profile_Name 属性的说明。
		/// </summary>
		[DispId(649)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string WMV_Internal_Profile_Name
		{
			// Reading the internal profile name needs a live ocx, just like every other
			// non-Enabled property in this class, or it throws.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Internal_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WMV_Internal_Profile_Name;
			}
			// The name is forwarded without any lookup or validation, so an unknown profile name
			// is only detected, if at all, by the ActiveX object.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Internal_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WMV_Internal_Profile_Name = value;
			}
		}
		/// <summary>
		/// WMV_Mode 属性的说明。
		/// </summary>
		[DispId(650)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual VideoCapture6AX.TxVFWMVMode WMV_Mode
		{
			// The mode is exchanged as the interop enum type, so callers can set numeric values
			// outside the named members by casting, and no managed check stops them.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WMV_Mode;
			}
			// As with the other setters, the assignment takes effect only when ocx is present.
			// Otherwise the call throws before anything changes.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Mode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WMV_Mode = value;
			}
		}
		/// <summary>
		/// WMV_V8_Profile_Name 属性的说明。
		/// </summary>
		[DispId(651)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual string WMV_V8_Profile_Name
		{
			// Reads the V8 profile name from ocx, using the same null check and exception kind as
			// the other getters.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WMV_V8_Profile_Name;
			}
			// The value is forwarded verbatim. Only the presence of ocx is checked.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profile_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WMV_V8_Profile_Name = value;
			}
		}
		/// <summary>
		/// ParentBackground 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(652)]
		public virtual bool ParentBackground
		{
			// Browsable(false) keeps this out of the property grid, and the Hidden serialization
			// setting keeps the designer from writing it into generated code. Any value must
			// therefore be set at run time, once ocx exists.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ParentBackground", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ParentBackground;
			}
			// Writing before ocx exists throws rather than storing the value for later, so this
			// assignment must come after the control has been created.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ParentBackground", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.ParentBackground = value;
			}
		}
		/// <summary>
		/// DockSite 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(653)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DockSite
		{
			// DockSite is hidden from the designer and serializer like ParentBackground, and it
			// reads the live value from ocx on each access.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DockSite", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.DockSite;
			}
			// Assigning forwards to ocx and throws when ocx is null. Nothing is cached on the
			// managed side.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DockSite", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.DockSite = value;
			}
		}
		/// <summary>
		/// DoubleBuffered 属性的说明。
		/// </summary>
		[DispId(654)]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool DoubleBuffered
		{
			// This class's DoubleBuffered is declared with new virtual rather than override, so
			// the ActiveX object's own flag is reached through this property. It also requires
			// ocx.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoubleBuffered", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.DoubleBuffered;
			}
			// The setter writes only to ocx. No base control state is touched, unlike the Enabled
			// setter further down.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoubleBuffered", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.DoubleBuffered = value;
			}
		}
		/// <summary>
		/// AlignDisabled 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(656)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AlignDisabled
		{
			// This is get-only, so assigning AlignDisabled from .NET code fails at compile time.
			// The value can only be observed, and reading it still requires ocx.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AlignDisabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.AlignDisabled;
			}
		}
		/// <summary>
		/// MouseInClient 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(657)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool MouseInClient
		{
			// MouseInClient is read-only and is queried fresh from ocx on every access, so
			// consecutive reads can differ as the pointer moves.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MouseInClient", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.MouseInClient;
			}
		}
		/// <summary>
		/// VisibleDockClientCount 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(658)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int VisibleDockClientCount
		{
			// The count comes straight from ocx as an int. This wrapper does no computation or
			// bounds adjustment.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VisibleDockClientCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.VisibleDockClientCount;
			}
		}
		/// <summary>
		/// ParentDoubleBuffered 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(659)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ParentDoubleBuffered
		{
			// ParentDoubleBuffered is hidden from the designer and forwarded like the other flags,
			// and it throws when ocx is null.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ParentDoubleBuffered", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ParentDoubleBuffered;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ParentDoubleBuffered", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.ParentDoubleBuffered = value;
			}
		}
		/// <summary>
		/// UseDockManager 属性的说明。
		/// </summary>
		[DispId(660)]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool UseDockManager
		{
			// UseDockManager is read from ocx on each access, and no value is kept in the wrapper.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseDockManager", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.UseDockManager;
			}
			// The assignment is forwarded immediately, with the usual exception when ocx is null.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseDockManager", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.UseDockManager = value;
			}
		}
		/// <summary>
		/// Enabled 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(-514)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public override bool Enabled
		{
			// Unlike the other properties, this getter never throws. It asks ocx only when ocx
			// exists and PropsValid() returns true, and otherwise returns the base Control value.
			// For example, a read with ocx null returns base.Enabled.
			get
			{
				// PropsValid() is checked together with ocx, so having an instance alone is not
				// enough to route the read to the ActiveX object.
				if ( ocx != null && PropsValid() )
				{
					return ocx.Enabled;
				}
				return base.Enabled;
			}
			// This setter also never throws. The value is always recorded in the base class first,
			// so a later read that falls back to base.Enabled still reflects the last assignment.
			set
			{
				// Setting the base value first keeps the managed control state in step, even when
				// the ActiveX instance is absent and the next line is skipped.
				base.Enabled = value;
				// When ocx is null, the ActiveX object is simply not updated. No exception is
				// raised, and only the base value changes.
				if ( ocx != null )
				{
					ocx.Enabled = value;
				}
			}
		}
		/// <summary>
		/// ExplicitLeft 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(666)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int ExplicitLeft
		{
			// ExplicitLeft is get-only and is read straight from ocx. It requires a live instance,
			// like the other Explicit* properties.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExplicitLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ExplicitLeft;
			}
		}
		/// <summary>
		/// ExplicitTop 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(667)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int ExplicitTop
		{
			// Same read-only forwarding as ExplicitLeft, applied to the top coordinate.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExplicitTop", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ExplicitTop;
			}
		}
		/// <summary>
		/// ExplicitWidth 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(668)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int ExplicitWidth
		{
			// Read-only width taken from ocx as an int with no conversion.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExplicitWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ExplicitWidth;
			}
		}
		/// <summary>
		/// ExplicitHeight 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(669)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual int ExplicitHeight
		{
			// Read-only height taken from ocx. Nothing on the managed side ties it to the AxHost
			// Height.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ExplicitHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ExplicitHeight;
			}
		}
		/// <summary>
		/// CtlVisible 属性的说明。
		/// </summary>
		[Browsable(false)]
		[DispId(670)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CtlVisible
		{
			// The .NET name CtlVisible maps to the ActiveX Visible member. Reading it reports the
			// ActiveX object's own visibility, which is separate from the Visible property AxHost
			// inherits from Control.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Visible;
			}
			// Writing sets ocx.Visible only. The Windows Forms Visible state of this host is left
			// unchanged by this setter.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.Visible = value;
			}
		}
		/// <summary>
		/// AlignWithMargins 属性的说明。
		/// </summary>
		[DispId(671)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool AlignWithMargins
		{
			// AlignWithMargins is not marked Browsable(false), so it can appear in the property
			// grid, but Hidden still keeps it out of generated designer code.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AlignWithMargins", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.AlignWithMargins;
			}
			// The setter forwards the flag to ocx and throws when ocx is null.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AlignWithMargins", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.AlignWithMargins = value;
			}
		}
		/// <summary>
		/// ParentCustomHint 属性的说明。
		/// </summary>
		[DispId(672)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool ParentCustomHint
		{
			// ParentCustomHint is visible to the designer like AlignWithMargins but is not
			// serialized, and it is read live from ocx.
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ParentCustomHint", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ParentCustomHint;
			}
			// The assignment goes directly to ocx. With no ocx it throws, so no design-time value
			// can be stored through it.
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ParentCustomHint", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.ParentCustomHint = value;
			}
		}




		/// <summary>
		/// These field-like events hold null until a handler subscribes, so any code that raises
		/// them must check for null first. Each uses its own delegate type matching the ActiveX
		/// event's signature.
		/// </summary>
		public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler OnAudioVUMeterImageS2I;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler OnAudioVUMeterValues;
        public event ISymeTixVideoCapture6Events_OnChangedFrameEventHandler OnChangedFrame;
        public event ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler OnChangedFrameI;
        public event ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler OnDVDeviceEvent;
        public event ISymeTixVideoCapture6Events_OnErrorEventHandler OnError;
        public event ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler OnVideoFrameH;
        public event ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler OnVideoFrameI;
        public event ISymeTixVideoCapture6Events_OnKeyDownEventHandler OnKeyDown;
        public event ISymeTixVideoCapture6Events_OnKeyUpEventHandler OnKeyUp;
        public event ISymeTixVideoCapture6Events_OnMotionEventHandler OnMotion;
        public event ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler OnMouseLeftDoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler OnMouseLeftDown;
        public event ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler OnMouseLeftUp;
        public event ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler OnMouseMiddleDoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler OnMouseMiddleDown;
        public event ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler OnMouseMiddleUp;
        public event ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler OnMouseRightDoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler OnMouseRightDown;
        public event ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler OnMouseRightUp;
        public event ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler OnMouseWheelDown;
        public event ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler OnMouseWheelUp;
        public event ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler OnMouseX1DoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler OnMouseX1Down;
        public event ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler OnMouseX1Up;
        public event ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler OnMouseX2DoubleClick;
        public event ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler OnMouseX2Down;
        public event ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler OnMouseX2Up;
        /// <summary>
        /// OnStart and OnStop use the standard EventHandler delegate, so their handlers take only a
        /// sender and an EventArgs rather than a custom argument type.
        /// </summary>
        public event EventHandler OnStart;
        public event EventHandler OnStop;
        /// <summary>
        /// Subscribing to any of these events only adds a delegate to this wrapper's field. It does
        /// not by itself call into ocx.
        /// </summary>
        public event ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler OnTVTunerTuneChannels;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler OnAudioVUMeterImageS1H;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler OnAudioVUMeterImageS1I;
        public event ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler OnAudioVUMeterImageS2H;
    }
}
