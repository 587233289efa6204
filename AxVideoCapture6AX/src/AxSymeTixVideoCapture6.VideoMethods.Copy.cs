/*
 * Forwards calls from .NET code to a hosted ActiveX video capture control, with one wrapper method
 * for each control method. Each method first checks the shared ocx reference. If ocx is null, the
 * method throws InvalidActiveXStateException naming itself, so no call goes through a null
 * reference. Otherwise the arguments go unchanged to ocx, and any return value or ref output comes
 * straight back, with no validation, caching or conversion. Listings come as GetCount and GetItem
 * pairs indexed by int, effect methods share an integer iD that later calls use to address the
 * same effect, and every method is virtual so a subclass can intercept any call.
 */
namespace AxVideoCapture6AX {
    
    
    public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost {

        /// <summary>
        /// Returns the control's integer result untouched; the wrapper adds only the state check,
        /// so the meaning of the returned flags lives entirely in the control.
        /// </summary>
        public virtual int DrawTextBiDiModeFlagsReadingOnly() {
            // The same null check opens every method in this class: with ocx null there is no
            // control object to invoke, and calling through it would fail with a
            // NullReferenceException that does not say which call failed.
            if ((this.ocx == null)) {
                // The exception carries this method's name and marks the failure as a method
                // invocation rather than a property access, so the message identifies the exact
                // wrapper that found the control missing.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DrawTextBiDiModeFlagsReadingOnly", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.DrawTextBiDiModeFlagsReadingOnly();
            return retVal;
        }

        /// <summary>
        /// Takes and returns nothing, so the only failures a caller can see are the state-check
        /// exception or whatever the control call itself throws.
        /// </summary>
        public virtual void InitiateAction() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InitiateAction", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.InitiateAction();
        }

        /// <summary>
        /// This and the two right-to-left queries below return the control's bool as-is; nothing is
        /// stored here, so each call asks the control again.
        /// </summary>
        public virtual bool IsRightToLeft() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsRightToLeft", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.IsRightToLeft();
            return retVal;
        }

        public virtual bool UseRightToLeftReading() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseRightToLeftReading", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.UseRightToLeftReading();
            return retVal;
        }

        /// <summary>
        /// Same pattern as the reading query above: a live value from the control, no local copy,
        /// so the result can change between calls if the control's state changes.
        /// </summary>
        public virtual bool UseRightToLeftScrollBar() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UseRightToLeftScrollBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.UseRightToLeftScrollBar();
            return retVal;
        }

        /// <summary>
        /// The flag is passed straight through and not recorded, so this class offers no way to
        /// read back what was last set.
        /// </summary>
        public virtual void SetSubComponent(bool isSubComponent) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSubComponent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetSubComponent(isSubComponent);
        }

        /// <summary>
        /// Forwards the visibility flag unchanged; like SetSubComponent, the wrapper keeps no copy,
        /// so the control alone holds the current state.
        /// </summary>
        public virtual void SetDesignVisible(bool value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDesignVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetDesignVisible(value);
        }

        /// <summary>
        /// The filename reaches the control unchecked: a null, empty or unwritable path is left
        /// entirely to the control to accept or reject.
        /// </summary>
        public virtual void WMV_Custom_Profile_Save_To_File(string filename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Profile_Save_To_File", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.WMV_Custom_Profile_Save_To_File(filename);
        }

        /// <summary>
        /// Count and item getters work as a pair: callers loop over indexes bounded by this count,
        /// and since the wrapper does no range check, an out-of-range index is handled only by the
        /// control.
        /// </summary>
        public virtual int WMV_Custom_Video_Codecs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.WMV_Custom_Video_Codecs_GetCount();
            return retVal;
        }

        /// <summary>
        /// The index is forwarded without bounds checking, and the returned string, including a
        /// null one, comes back exactly as the control produced it.
        /// </summary>
        public virtual string WMV_Custom_Video_Codecs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codecs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.WMV_Custom_Video_Codecs_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Another count-and-item pair; the count is read fresh from the control each time, so a
        /// loop that caches it assumes the list does not change mid-loop.
        /// </summary>
        public virtual int WMV_Internal_Profiles_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Internal_Profiles_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.WMV_Internal_Profiles_GetCount();
            return retVal;
        }

        public virtual string WMV_Internal_Profiles_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Internal_Profiles_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.WMV_Internal_Profiles_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// The V8 profile list has two getters per index, name and description, so a caller pairing
        /// them must pass the same index to both.
        /// </summary>
        public virtual int WMV_V8_Profiles_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.WMV_V8_Profiles_GetCount();
            return retVal;
        }

        /// <summary>
        /// Returns only the description for one index; the matching name needs a separate call to
        /// WMV_V8_Profiles_GetName with that index.
        /// </summary>
        public virtual string WMV_V8_Profiles_GetDescription(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.WMV_V8_Profiles_GetDescription(index);
            return retVal;
        }

        public virtual string WMV_V8_Profiles_GetName(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.WMV_V8_Profiles_GetName(index);
            return retVal;
        }

        /// <summary>
        /// Timed effect methods take an iD, start and stop times and an enabled flag; the wrapper
        /// keeps no table of ids, so a reused iD or a stop time before the start time is resolved
        /// by the control alone.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_CAVT(int iD, int startTime, int stopTime, bool enabled, int threshold) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_CAVT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // All arguments but enabled are int and go out positionally, so swapping startTime,
            // stopTime or threshold still compiles; the call order must match this signature
            // exactly.
            this.ocx.Video_Effects_Deinterlace_CAVT(iD, startTime, stopTime, enabled, threshold);
        }

        /// <summary>
        /// Same timed-effect shape as the deinterlace methods but with no tuning value, only the
        /// enabled flag and the time range.
        /// </summary>
        public virtual void Video_Effects_Denoise_Mosquito(int iD, int startTime, int stopTime, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_Mosquito", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_Mosquito(iD, startTime, stopTime, enabled);
        }

        /// <summary>
        /// Identical in shape to the CAVT variant, with weight in place of threshold; both forward
        /// their five arguments unchanged.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_Triangle(int iD, int startTime, int stopTime, bool enabled, int weight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_Triangle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Deinterlace_Triangle(iD, startTime, stopTime, enabled, weight);
        }

        /// <summary>
        /// Takes two tuning ints after the enabled flag; both are plain int, so the compiler cannot
        /// catch threshold and blurMode passed in the wrong order.
        /// </summary>
        public virtual void Video_Effects_Denoise_Adaptive(int iD, int startTime, int stopTime, bool enabled, int threshold, int blurMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_Adaptive", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_Adaptive(iD, startTime, stopTime, enabled, threshold, blurMode);
        }

        /// <summary>
        /// Turns the effect on or off for a time range; its tuning values come separately through
        /// Video_Effects_Denoise_CAST_Params, and the shared iD is the only link between the two
        /// calls.
        /// </summary>
        public virtual void Video_Effects_Denoise_CAST(int iD, int startTime, int stopTime, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_CAST", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Denoise_CAST(iD, startTime, stopTime, enabled);
        }

        /// <summary>
        /// Unlike the other denoise methods, this one takes no time range or enabled flag, only an
        /// iD and ten integer tuning values that go to the effect registered under that iD.
        /// </summary>
        public virtual void Video_Effects_Denoise_CAST_Params(int iD, int temporalDifferenceThreshold, int numberOfMotionPixelsThreshold, int strongEdgeThreshold, int blockWidth, int blockHeight, int edgePixelWeight, int nonEdgePixelWeight, int gaussianThresholdY, int gaussianThresholdUV, int historyWeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Denoise_CAST_Params", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Eleven ints in a row: a misordered pair such as blockWidth and blockHeight, or
            // gaussianThresholdY and gaussianThresholdUV, compiles without warning, so position is
            // the only safeguard.
            this.ocx.Video_Effects_Denoise_CAST_Params(iD, temporalDifferenceThreshold, numberOfMotionPixelsThreshold, strongEdgeThreshold, blockWidth, blockHeight, edgePixelWeight, nonEdgePixelWeight, gaussianThresholdY, gaussianThresholdUV, historyWeight);
        }

        /// <summary>
        /// Draws an image from a file at x, y over the given time range; the filename is not
        /// checked here.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo(string filename, int iD, int startTime, int stopTime, bool enabled, int x, int y) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo(filename, iD, startTime, stopTime, enabled, x, y);
        }

        /// <summary>
        /// Ex and ExI differ only in the type of hBmp, uint here and int there, and both forward it
        /// unchanged; for example a handle of 0x80000000 is 2147483648 as uint but -2147483648 as
        /// int.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo_Ex(string filename, int iD, int startTime, int stopTime, bool enabled, int x, int y, uint hBmp, int transpLevel, uint colorKey, bool useColorKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo_Ex", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo_Ex(filename, iD, startTime, stopTime, enabled, x, y, hBmp, transpLevel, colorKey, useColorKey);
        }

        /// <summary>
        /// Takes hBmp as a signed int; otherwise the signature and forwarding match
        /// Video_Effects_Picture_Logo_Ex argument for argument.
        /// </summary>
        public virtual void Video_Effects_Picture_Logo_ExI(string filename, int iD, int startTime, int stopTime, bool enabled, int x, int y, int hBmp, int transpLevel, uint colorKey, bool useColorKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Picture_Logo_ExI", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Picture_Logo_ExI(filename, iD, startTime, stopTime, enabled, x, y, hBmp, transpLevel, colorKey, useColorKey);
        }

        /// <summary>
        /// Removes by iD only; this class keeps no effect state of its own, so nothing local needs
        /// updating after the call.
        /// </summary>
        public virtual void Video_Effects_Remove(int iD) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Remove", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Remove(iD);
        }

        /// <summary>
        /// Colors here are uint, while Text_Logo_Plus and its Parameters methods take int; a value
        /// such as 0xFF000000 fits uint directly but needs an unchecked cast to pass as int.
        /// </summary>
        public virtual void Video_Effects_Text_Logo(int iD, int startTime, int stopTime, bool enabled, string text, int x, int y, bool transparentBG, string fontName, int fontHeight, int fontWidth, bool fontBold, bool fontItalic, bool fontUnderline, bool fontStrikeOut, uint fontColor, uint bGColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo(iD, startTime, stopTime, enabled, text, x, y, transparentBG, fontName, fontHeight, fontWidth, fontBold, fontItalic, fontUnderline, fontStrikeOut, fontColor, bGColor);
        }

        /// <summary>
        /// The Parameters methods below take the same iD, and that shared integer is the only thing
        /// tying their settings to the logo created here.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus(int iD, int startTime, int stopTime, bool enabled, string text, int x, int y, string fontName, int fontSize, bool fontBold, bool fontItalic, bool fontUnderline, bool fontStrikeOut, int fontColor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus(iD, startTime, stopTime, enabled, text, x, y, fontName, fontSize, fontBold, fontItalic, fontUnderline, fontStrikeOut, fontColor);
        }

        /// <summary>
        /// Enum arguments are forwarded as-is; a value cast from an int outside the enum's defined
        /// members still compiles and reaches the control unchanged.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Effect(int iD, VideoCapture6AX.SymeTixTextEffectMode mode, int innerColor, int outerColor, int innerSize, int outerSize) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Effect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Effect(iD, mode, innerColor, outerColor, innerSize, outerSize);
        }

        /// <summary>
        /// The gradient flag and the two colors go through together; the wrapper does not skip
        /// sending colors when gradientEnabled is false.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Gradient(int iD, bool gradientEnabled, VideoCapture6AX.SymeTixTextGradientMode mode, int color1, int color2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Gradient", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Gradient(iD, gradientEnabled, mode, color1, color2);
        }

        /// <summary>
        /// Width and height are passed even when rectEnabled is false; any dependence between the
        /// flag and the sizes is up to the control.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Rect(int iD, bool rectEnabled, int rectWidth, int rectHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Rect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Rect(iD, rectEnabled, rectWidth, rectHeight);
        }

        /// <summary>
        /// Both modes are enum values forwarded without checking, so an undefined enum value
        /// produced by a cast still reaches the control.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Rotate(int iD, VideoCapture6AX.SymeTixTextRotationMode rotationMode, VideoCapture6AX.SymeTixTextFlipMode flipMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Rotate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Rotate(iD, rotationMode, flipMode);
        }

        /// <summary>
        /// x, y, width and height are plain ints with no range or sign check, so a negative width
        /// reaches the control unchanged.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Shape(int iD, bool shape_Enabled, VideoCapture6AX.SymeTixTextShapeType type_, int x, int y, int width, int height, int color) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Shape", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Shape(iD, shape_Enabled, type_, x, y, width, height, color);
        }

        /// <summary>
        /// The background color is sent even when bGTransparent is true; this wrapper applies no
        /// precedence between the two.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Text(int iD, bool bGTransparent, int bGColor, bool vertical, bool rightToLeft, VideoCapture6AX.SymeTixTextAlign align, VideoCapture6AX.SymeTixTextAntialiasingMode antialiasing, VideoCapture6AX.SymeTixTextDrawMode drawMode) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Text", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Text(iD, bGTransparent, bGColor, vertical, rightToLeft, align, antialiasing, drawMode);
        }

        /// <summary>
        /// The transparency value is forwarded without clamping, so its valid range is whatever the
        /// control accepts.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Transparency(int iD, int transparency) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Transparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Transparency(iD, transparency);
        }

        /// <summary>
        /// The mask string is forwarded untouched; how it is parsed into a date and time display is
        /// decided by the control.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Params_DateTimeMode(int iD, bool enabled_, string mask) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Params_DateTimeMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Params_DateTimeMode(iD, enabled_, mask);
        }

        /// <summary>
        /// Takes only an iD and a flag, sending nothing else, so it affects just the logo
        /// registered under that iD.
        /// </summary>
        public virtual void Video_Effects_Text_Logo_Plus_Parameters_Update(int iD, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Text_Logo_Plus_Parameters_Update", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effects_Text_Logo_Plus_Parameters_Update(iD, enabled);
        }

        /// <summary>
        /// The effect type, amount and additionalParams string are passed as-is; the double amount
        /// is not rounded or limited here.
        /// </summary>
        public virtual void Video_Effect_Ex(int iD, int startTime, int stopTime, bool enabled, VideoCapture6AX.SymeTixEffectType effect, double amount, string additionalParams) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effect_Ex", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Effect_Ex(iD, startTime, stopTime, enabled, effect, amount, additionalParams);
        }

        /// <summary>
        /// Returns the control's bool so the caller can see whether the add took effect; Delete
        /// mirrors this by name, and Clear returns nothing.
        /// </summary>
        public virtual bool Video_Filters_Add(string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Filters_Add", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Video_Filters_Add(name);
            return retVal;
        }

        public virtual void Video_Filters_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Filters_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Clears by a single call with no name; this class holds no filter list, so nothing
            // local is reset.
            this.ocx.Video_Filters_Clear();
        }

        /// <summary>
        /// Removes by name and returns the control's bool, so a false result from an unknown name
        /// reaches the caller unchanged rather than as an exception.
        /// </summary>
        public virtual bool Video_Filters_Delete(string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Filters_Delete", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Video_Filters_Delete(name);
            return retVal;
        }

        /// <summary>
        /// Fill, GetCount and GetItem are separate calls, and nothing in this class makes Fill run
        /// first; the calling order is entirely up to the caller.
        /// </summary>
        public virtual void Video_Renderer_Deinterlace_Modes_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_Renderer_Deinterlace_Modes_Fill();
        }

        public virtual int Video_Renderer_Deinterlace_Modes_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Video_Renderer_Deinterlace_Modes_GetCount();
            return retVal;
        }

        /// <summary>
        /// Like the other GetItem methods, the index is passed unchecked and the string result
        /// comes back untouched.
        /// </summary>
        public virtual string Video_Renderer_Deinterlace_Modes_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Renderer_Deinterlace_Modes_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_Renderer_Deinterlace_Modes_GetItem(index);
            return retVal;
        }

        public virtual int WMV_Custom_Audio_Codecs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.WMV_Custom_Audio_Codecs_GetCount();
            return retVal;
        }

        public virtual string WMV_Custom_Audio_Codecs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Codecs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.WMV_Custom_Audio_Codecs_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Audio formats are listed per codec: both the count and the item getter take codecName,
        /// so the same name must go to both for an index to refer to the same list.
        /// </summary>
        public virtual int WMV_Custom_Audio_Formats_GetCount(string codecName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Formats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.WMV_Custom_Audio_Formats_GetCount(codecName);
            return retVal;
        }

        /// <summary>
        /// A mismatch between the codecName used here and the one used for the count is not
        /// detected by the wrapper.
        /// </summary>
        public virtual string WMV_Custom_Audio_Formats_GetItem(string codecName, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WMV_Custom_Audio_Formats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.WMV_Custom_Audio_Formats_GetItem(codecName, index);
            return retVal;
        }

        /// <summary>
        /// Looks items up by output pin name plus index; neither argument is checked before it
        /// reaches the control.
        /// </summary>
        public virtual string Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem(string outputPin, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem(outputPin, index);
            return retVal;
        }

        /// <summary>
        /// Both related pins are ref, so their current values go in and whatever the control writes
        /// comes back in the caller's variables; if the state check throws, they keep their old
        /// values.
        /// </summary>
        public virtual void Video_CaptureDevice_CrossBar_GetRelated(string inputPin, string outputPin, ref string relatedInputPin, ref string relatedOutputPin) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetRelated", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_CrossBar_GetRelated(inputPin, outputPin, ref relatedInputPin, ref relatedOutputPin);
        }

        /// <summary>
        /// Returns the control's bool unchanged, so a caller can test it before using the crossbar
        /// output getters below; the wrapper itself does not require that order.
        /// </summary>
        public virtual bool Video_CaptureDevice_CrossBar_Init() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Init", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Video_CaptureDevice_CrossBar_Init();
            return retVal;
        }

        /// <summary>
        /// Counts the crossbar outputs; paired with Video_CaptureDevice_CrossBar_Outputs_GetItem by
        /// index.
        /// </summary>
        public virtual int Video_CaptureDevice_CrossBar_Outputs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Outputs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Video_CaptureDevice_CrossBar_Outputs_GetCount();
            return retVal;
        }

        public virtual string Video_CaptureDevice_CrossBar_Outputs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Outputs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_CaptureDevice_CrossBar_Outputs_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// The enum result is returned exactly as the control supplies it, including any value
        /// outside the defined members.
        /// </summary>
        public virtual VideoCapture6AX.SymeTixDeviceType Video_CaptureDevice_Detect_Type() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Detect_Type", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            VideoCapture6AX.SymeTixDeviceType retVal = this.ocx.Video_CaptureDevice_Detect_Type();
            return retVal;
        }

        /// <summary>
        /// This Fill and the frame-rate Fill below are independent calls; the wrapper neither runs
        /// them for the caller nor checks that they ran before GetCount or GetItem.
        /// </summary>
        public virtual void Video_CaptureDevice_Formats_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Formats_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_Formats_Fill();
        }

        public virtual int Video_CaptureDevice_Formats_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Formats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Video_CaptureDevice_Formats_GetCount();
            return retVal;
        }

        public virtual string Video_CaptureDevice_Formats_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Formats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_CaptureDevice_Formats_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Paired with Video_CaptureDevice_FrameRates_GetCount and GetItem in the same way as the
        /// format listing above.
        /// </summary>
        public virtual void Video_CaptureDevice_FrameRates_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_FrameRates_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_FrameRates_Fill();
        }

        public virtual int Video_CaptureDevice_FrameRates_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_FrameRates_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.Video_CaptureDevice_FrameRates_GetCount();
            return retVal;
        }

        /// <summary>
        /// Returns each frame rate as a string, so callers parse it themselves; the wrapper does no
        /// conversion.
        /// </summary>
        public virtual string Video_CaptureDevice_FrameRates_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_FrameRates_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_CaptureDevice_FrameRates_GetItem(index);
            return retVal;
        }

        /// <summary>
        /// Gets a device identifier by position; the index is forwarded unchecked like every other
        /// index in this class.
        /// </summary>
        public virtual string Video_CaptureDevice_GetDeviceID(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_GetDeviceID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_CaptureDevice_GetDeviceID(index);
            return retVal;
        }

        /// <summary>
        /// Both counters are ref: the caller's variables receive whatever the control writes, and
        /// since the state check throws before the call, a missing control leaves them unchanged.
        /// </summary>
        public virtual void Video_CaptureDevice_Get_DroppedFramesCountFromDevice(ref int dropped, ref int notDropped) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Get_DroppedFramesCountFromDevice", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_Get_DroppedFramesCountFromDevice(ref dropped, ref notDropped);
        }

        /// <summary>
        /// Returns the control's bool unchanged; no value is cached, so the answer reflects the
        /// control at the moment of the call.
        /// </summary>
        public virtual bool Video_CaptureDevice_HasInternalAudioOutput() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_HasInternalAudioOutput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Video_CaptureDevice_HasInternalAudioOutput();
            return retVal;
        }

        /// <summary>
        /// Opens a dialog through the control and returns nothing; any outcome of the dialog is not
        /// reported through this wrapper.
        /// </summary>
        public virtual void Video_CaptureDevice_InternalMPEGEncoder_ShowDialog() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_InternalMPEGEncoder_ShowDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_InternalMPEGEncoder_ShowDialog();
        }

        /// <summary>
        /// Exists and Show are separate calls, and Show does not call Exists first, so a caller who
        /// needs the check must make it.
        /// </summary>
        public virtual bool Video_CaptureDevice_SettingsDialog_Exists() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_SettingsDialog_Exists", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Video_CaptureDevice_SettingsDialog_Exists();
            return retVal;
        }

        public virtual void Video_CaptureDevice_SettingsDialog_Show() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_SettingsDialog_Show", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_SettingsDialog_Show();
        }

        /// <summary>
        /// Each call queries the control again; a caller polling for a signal gets a fresh value
        /// every time.
        /// </summary>
        public virtual bool Video_CaptureDevice_SignalPresent() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_SignalPresent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.Video_CaptureDevice_SignalPresent();
            return retVal;
        }

        /// <summary>
        /// Returns the name string as the control gives it, with no trimming or null handling.
        /// </summary>
        public virtual string Video_CaptureDevice_TV_Tuner_Name() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_TV_Tuner_Name", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.Video_CaptureDevice_TV_Tuner_Name();
            return retVal;
        }
    }
}
