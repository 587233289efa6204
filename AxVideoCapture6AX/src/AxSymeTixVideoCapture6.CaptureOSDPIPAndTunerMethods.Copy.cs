/*
 * Lets .NET callers drive a hosted ActiveX video-capture control: capture devices and their
 * crossbar, video adjustments, codecs and special filters, effects, screen capture,
 * picture-in-picture (PIP) sources, on-screen-display (OSD) layers, the TV tuner and network
 * streaming clients. Every method forwards its arguments to the matching member of the ocx field
 * and returns that member's result unchanged. Before forwarding, each method checks ocx and throws
 * AxHost.InvalidActiveXStateException, carrying the method's name and the MethodInvoke kind,
 * whenever ocx is null. Methods that return several values zero their out parameters and pass them
 * by ref. None of these methods keeps state between calls, so any order that calls must follow is
 * enforced by the control, not here.
 */
namespace AxVideoCapture6AX {
    
    
    public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost {

        /// <summary>
        /// Reads the range of one video adjustment on the main capture device. Five values come
        /// back through out parameters, and the bool reports the control's success flag as
        /// returned.
        /// </summary>
        public virtual bool Video_CaptureDevice_VideoAdjust_GetRanges(VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int min, out int max, out int steppingDelta, out int @default, out bool auto) {
            // Each method repeats this guard, so a call made while ocx is null fails with a named
            // exception instead of a NullReferenceException.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_VideoAdjust_GetRanges", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // C# requires out parameters to be assigned before they can be passed by ref. Zeroing
            // them here also means any value the control leaves unwritten reaches the caller as 0
            // or false; for example, max reads 0 if the control does not set it.
            min = 0;
            max = 0;
            steppingDelta = 0;
            @default = 0;
            auto = false;
            // The control fills the five variables through ref. The bool is returned as is, so a
            // false result still leaves the out values at whatever the control wrote or at the
            // zeros set above.
            bool result= ocx.Video_CaptureDevice_VideoAdjust_GetRanges(adjustType, ref min, ref max, ref steppingDelta, ref @default, ref auto);
            return result;
        }

        /// <summary>
        /// Same as the main-device version, but deviceName selects the PIP source device to query.
        /// The name string is forwarded without any lookup or validation here.
        /// </summary>
        public virtual bool PIP_Video_CaptureDevice_VideoAdjust_GetRanges(string deviceName, VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int min, out int max, out int steppingDelta, out int @default, out bool auto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Video_CaptureDevice_VideoAdjust_GetRanges", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            min = 0;
            max = 0;
            steppingDelta = 0;
            @default = 0;
            auto = false;
            bool result= ocx.PIP_Video_CaptureDevice_VideoAdjust_GetRanges(deviceName, adjustType, ref min, ref max, ref steppingDelta, ref @default, ref auto);
            return result;
        }

        /// <summary>
        /// Reads the current setting of one adjustment into param2 and its automatic flag into
        /// auto. Both are zeroed first, for the same reason as in the range method.
        /// </summary>
        public virtual bool Video_CaptureDevice_VideoAdjust_GetValue(VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int param2, out bool auto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_VideoAdjust_GetValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            param2 = 0;
            auto = false;
            bool result= ocx.Video_CaptureDevice_VideoAdjust_GetValue(adjustType, ref param2, ref auto);
            return result;
        }

        /// <summary>
        /// PIP counterpart of the value reader, keyed by deviceName; param3 receives the value.
        /// </summary>
        public virtual bool PIP_Video_CaptureDevice_VideoAdjust_GetValue(string deviceName, VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int param3, out bool auto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Video_CaptureDevice_VideoAdjust_GetValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            param3 = 0;
            auto = false;
            bool result= ocx.PIP_Video_CaptureDevice_VideoAdjust_GetValue(deviceName, adjustType, ref param3, ref auto);
            return result;
        }

        /// <summary>
        /// Writes one adjustment. param2 is not clamped to the min and max that
        /// Video_CaptureDevice_VideoAdjust_GetRanges reports, so a value outside that range reaches
        /// the control unchanged and the control's bool decides the outcome.
        /// </summary>
        public virtual bool Video_CaptureDevice_VideoAdjust_SetValue(VideoCapture6AX.SymeTixVideoCapAdjust adjustType, int param2, bool auto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_VideoAdjust_SetValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.Video_CaptureDevice_VideoAdjust_SetValue(adjustType, param2, auto);
            return result;
        }

        /// <summary>
        /// PIP counterpart of the setter. deviceName, the value and the auto flag pass through
        /// unchecked.
        /// </summary>
        public virtual bool PIP_Video_CaptureDevice_VideoAdjust_SetValue(string deviceName, VideoCapture6AX.SymeTixVideoCapAdjust adjustType, int param3, bool auto) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Video_CaptureDevice_VideoAdjust_SetValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Video_CaptureDevice_VideoAdjust_SetValue(deviceName, adjustType, param3, auto);
            return result;
        }

        /// <summary>
        /// Codec names are read as a count plus indexed items. The count comes from the control
        /// each time and is not cached here.
        /// </summary>
        public virtual int Video_Codecs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.Video_Codecs_GetCount();
            return result;
        }

        /// <summary>
        /// index is passed without a bounds check against Video_Codecs_GetCount, so any range rule
        /// belongs to the control.
        /// </summary>
        public virtual string Video_Codecs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Codecs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.Video_Codecs_GetItem(index);
            return result;
        }

        /// <summary>
        /// Asks whether the named codec offers the property page of the given type. Nothing here
        /// ties this check to Video_Codec_Show_Dialog, so callers decide whether to ask first.
        /// </summary>
        public virtual bool Video_Codec_Has_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Codec_Has_Dialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.Video_Codec_Has_Dialog(name, pageType);
            return result;
        }

        /// <summary>
        /// Forwards the request to show the codec's property page. It returns nothing, so the only
        /// failure this wrapper reports is the null-ocx exception.
        /// </summary>
        public virtual void Video_Codec_Show_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Codec_Show_Dialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Video_Codec_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// Forwards a request to clear the video effects. The wrapper holds no effect list of its
        /// own to reset.
        /// </summary>
        public virtual void Video_Effects_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Video_Effects_Clear();
        }

        /// <summary>
        /// Every argument is forwarded in the same order. iD, the start and stop times, both
        /// thresholds and both constants are not checked against each other here; for example, a
        /// stopTime smaller than startTime is passed on unchanged.
        /// </summary>
        public virtual void Video_Effects_Deinterlace_Blend(int iD, int startTime, int stopTime, bool enabled, int threshold1, int threshold2, double constants1, double constants2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_Effects_Deinterlace_Blend", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Video_Effects_Deinterlace_Blend(iD, startTime, stopTime, enabled, threshold1, threshold2, constants1, constants2);
        }

        /// <summary>
        /// Updates the screen-capture PIP source at index with a new left/top origin and a
        /// mouse-cursor flag. The bool result comes from the control.
        /// </summary>
        public virtual bool PIP_Sources_ScreenSource_Update(int index, int left_, int top_, bool grabMouseCursor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_ScreenSource_Update", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Sources_ScreenSource_Update(index, left_, top_, grabMouseCursor);
            return result;
        }

        /// <summary>
        /// Sets transparency and horizontal/vertical flips for the PIP source at index. The
        /// transparency value has no range check in this method.
        /// </summary>
        public virtual bool PIP_Sources_SetSourceSettings(int index, int transparency, bool flipX, bool flipY) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_SetSourceSettings", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Sources_SetSourceSettings(index, transparency, flipX, flipY);
            return result;
        }

        /// <summary>
        /// The three flags are forwarded as given. Because no list contents are cached here, the
        /// next Count/GetItem call reads whatever the control then holds.
        /// </summary>
        public virtual void RefreshLists(bool devices, bool codecs, bool filters) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RefreshLists", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.RefreshLists(devices, codecs, filters);
        }

        /// <summary>
        /// Forwards a resume request. Whether it is valid without an earlier Pause is left to the
        /// control.
        /// </summary>
        public virtual void Resume() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Resume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Resume();
        }

        /// <summary>
        /// Sends a new screen-capture origin and cursor flag. The wrapper stores neither, so each
        /// call must pass all three values.
        /// </summary>
        public virtual void Screen_Capture_UpdateParameters(int left_, int top_, bool captureMouseCursor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Screen_Capture_UpdateParameters", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Screen_Capture_UpdateParameters(left_, top_, captureMouseCursor);
        }

        /// <summary>
        /// A parameterless pass-through to the control's screen update.
        /// </summary>
        public virtual void Screen_Update() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Screen_Update", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Screen_Update();
        }

        /// <summary>
        /// The key string is forwarded exactly as received, including null, and no copy is kept by
        /// the wrapper.
        /// </summary>
        public virtual void SetLicenseKey(string licenseKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLicenseKey", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.SetLicenseKey(licenseKey);
        }

        /// <summary>
        /// Forwards a request to fill the special-filter lists; the result, if any, is read with
        /// Special_Filters_GetCount and Special_Filters_GetItem.
        /// </summary>
        public virtual void Special_Filters_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Special_Filters_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Special_Filters_Fill();
        }

        /// <summary>
        /// filterType selects which special-filter list is counted, and the same filterType must be
        /// used with Special_Filters_GetItem for the index to refer to that list.
        /// </summary>
        public virtual int Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType filterType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Special_Filters_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.Special_Filters_GetCount(filterType);
            return result;
        }

        /// <summary>
        /// Reads one name from the list chosen by filterType. index is not bounds-checked here.
        /// </summary>
        public virtual string Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType filterType, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Special_Filters_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.Special_Filters_GetItem(filterType, index);
            return result;
        }

        /// <summary>
        /// Forwards the start request. The wrapper records no running state, so repeated Start
        /// calls all reach the control.
        /// </summary>
        public virtual void Start() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Start", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Start();
        }

        /// <summary>
        /// Forwards the stop request, with no check that Start was called before.
        /// </summary>
        public virtual void Stop() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Stop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Stop();
        }

        /// <summary>
        /// A parameterless pass-through to the control's Test member.
        /// </summary>
        public virtual void Test() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Test", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Test();
        }

        /// <summary>
        /// Forwards the apply request for the TV tuner. No tuner values are buffered in this
        /// wrapper.
        /// </summary>
        public virtual void TVTuner_Apply() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Apply", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TVTuner_Apply();
        }

        /// <summary>
        /// Countries are enumerated as a count followed by indexed reads through
        /// TVTuner_Countries_GetItem.
        /// </summary>
        public virtual int TVTuner_Countries_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Countries_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.TVTuner_Countries_GetCount();
            return result;
        }

        /// <summary>
        /// index reaches the control without a bounds check.
        /// </summary>
        public virtual string TVTuner_Countries_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Countries_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.TVTuner_Countries_GetItem(index);
            return result;
        }

        /// <summary>
        /// The country string is forwarded as given and the returned format name is passed back
        /// unchanged.
        /// </summary>
        public virtual string TVTuner_Countries_GetPreferredFormatForCountry(string country) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Countries_GetPreferredFormatForCountry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.TVTuner_Countries_GetPreferredFormatForCountry(country);
            return result;
        }

        /// <summary>
        /// The tuner device count is taken from the control on each call.
        /// </summary>
        public virtual int TVTuner_Devices_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Devices_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.TVTuner_Devices_GetCount();
            return result;
        }

        /// <summary>
        /// Reads a tuner device name by index, with no range check here.
        /// </summary>
        public virtual string TVTuner_Devices_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Devices_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.TVTuner_Devices_GetItem(index);
            return result;
        }

        /// <summary>
        /// Tuner modes follow the same count-then-item pattern as the other lists.
        /// </summary>
        public virtual int TVTuner_Modes_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Modes_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.TVTuner_Modes_GetCount();
            return result;
        }

        /// <summary>
        /// index is forwarded unchecked.
        /// </summary>
        public virtual string TVTuner_Modes_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Modes_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.TVTuner_Modes_GetItem(index);
            return result;
        }

        /// <summary>
        /// Forwards the tuner read request. It returns nothing, so the caller gets no success flag
        /// from this method.
        /// </summary>
        public virtual void TVTuner_Read() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_Read", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TVTuner_Read();
        }

        /// <summary>
        /// Forwards the start of channel tuning. The wrapper does not track whether tuning is
        /// already running.
        /// </summary>
        public virtual void TVTuner_TuneChannels_Start() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_TuneChannels_Start", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TVTuner_TuneChannels_Start();
        }

        /// <summary>
        /// Forwards the stop of channel tuning, whether or not a start was forwarded before.
        /// </summary>
        public virtual void TVTuner_TuneChannels_Stop() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_TuneChannels_Stop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.TVTuner_TuneChannels_Stop();
        }

        /// <summary>
        /// TV formats are another count-then-item list read fresh from the control.
        /// </summary>
        public virtual int TVTuner_TVFormats_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_TVFormats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.TVTuner_TVFormats_GetCount();
            return result;
        }

        /// <summary>
        /// index is forwarded unchecked.
        /// </summary>
        public virtual string TVTuner_TVFormats_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TVTuner_TVFormats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.TVTuner_TVFormats_GetItem(index);
            return result;
        }

        /// <summary>
        /// Capture devices are listed by count and index; pair this with
        /// Video_CaptureDevices_GetItem.
        /// </summary>
        public virtual int Video_CaptureDevices_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevices_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.Video_CaptureDevices_GetCount();
            return result;
        }

        /// <summary>
        /// index goes straight to the control, with no range check.
        /// </summary>
        public virtual string Video_CaptureDevices_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevices_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.Video_CaptureDevices_GetItem(index);
            return result;
        }

        /// <summary>
        /// Forwards the request to clear the crossbar connections. The wrapper keeps no connection
        /// table of its own.
        /// </summary>
        public virtual void Video_CaptureDevice_CrossBar_ClearConnections() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_ClearConnections", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Video_CaptureDevice_CrossBar_ClearConnections();
        }

        /// <summary>
        /// Pins are named by string. connectRelated is forwarded unchanged and the bool reports the
        /// control's result.
        /// </summary>
        public virtual bool Video_CaptureDevice_CrossBar_Connect(string inputPin, string outputPin, bool connectRelated) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Connect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.Video_CaptureDevice_CrossBar_Connect(inputPin, outputPin, connectRelated);
            return result;
        }

        /// <summary>
        /// Returns the input pin name the control reports for outputPin, unchanged.
        /// </summary>
        public virtual string Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(string outputPin) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetConnectedInputForOutput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(outputPin);
            return result;
        }

        /// <summary>
        /// Returns the number of inputs for outputPin. No matching item reader appears among these
        /// methods.
        /// </summary>
        public virtual int Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount(string outputPin) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount(outputPin);
            return result;
        }

        /// <summary>
        /// The streaming client count comes from the control on each call.
        /// </summary>
        public virtual int Network_Streaming_Clients_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Network_Streaming_Clients_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.Network_Streaming_Clients_GetCount();
            return result;
        }

        /// <summary>
        /// Unlike the out-based methods, these parameters are ref, so callers must initialise port,
        /// networkAddress and dNSName themselves. Those initial values go to the control, which may
        /// overwrite them.
        /// </summary>
        public virtual void Network_Streaming_Clients_GetInfo(int index, ref int port, ref string networkAddress, ref string dNSName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Network_Streaming_Clients_GetInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Network_Streaming_Clients_GetInfo(index, ref port, ref networkAddress, ref dNSName);
        }

        /// <summary>
        /// Forwards the OSD teardown and returns the control's success flag.
        /// </summary>
        public virtual bool OSD_Destroy() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Destroy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Destroy();
            return result;
        }

        /// <summary>
        /// Forwards OSD setup. The wrapper does not check that this ran before the layer methods
        /// below; any such ordering rule belongs to the control.
        /// </summary>
        public virtual bool OSD_Init() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Init", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Init();
            return result;
        }

        /// <summary>
        /// Applies the drawing done on layer iD. The layer is named only by the caller's integer
        /// id, with no registry kept here.
        /// </summary>
        public virtual bool OSD_Layers_Apply(int iD) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Apply", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Apply(iD);
            return result;
        }

        /// <summary>
        /// Forwards the request to clear the OSD layers; returns nothing.
        /// </summary>
        public virtual void OSD_Layers_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.OSD_Layers_Clear();
        }

        /// <summary>
        /// Creates layer iD with the given rectangle. Neither a duplicate iD nor a zero or negative
        /// size is rejected here; the bool result is the only report.
        /// </summary>
        public virtual bool OSD_Layers_Create(int iD, int left_, int top_, int width_, int height_) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Create", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Create(iD, left_, top_, width_, height_);
            return result;
        }

        /// <summary>
        /// Deletes layer iD and returns the control's result for an unknown id as well.
        /// </summary>
        public virtual bool OSD_Layers_Delete(int iD) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Delete", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Delete(iD);
            return result;
        }

        /// <summary>
        /// Draws an image file onto layer iD at left/top. The filename is not checked for existence
        /// in this method.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFile(int iD, string filename, int left_, int top_) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFile", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Draw_ImageFromFile(iD, filename, left_, top_);
            return result;
        }

        /// <summary>
        /// Copies the src rectangle of the image into the dest rectangle. Both sizes are forwarded
        /// separately, so a 100x50 source drawn into 200x100 differs from a plain copy only in how
        /// the control handles it.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFileEx(int iD, string filename, int srcLeft, int srcTop, int srcWidth, int srcHeight, int destLeft, int destTop, int destWidth, int destHeight) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFileEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Draw_ImageFromFileEx(iD, filename, srcLeft, srcTop, srcWidth, srcHeight, destLeft, destTop, destWidth, destHeight);
            return result;
        }

        /// <summary>
        /// Same as the plain image draw plus colorKey, a uint colour passed through without any
        /// conversion.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFile_Trans(int iD, string filename, int left_, int top_, uint colorKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFile_Trans", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Draw_ImageFromFile_Trans(iD, filename, left_, top_, colorKey);
            return result;
        }

        /// <summary>
        /// Rectangle-to-rectangle variant that also carries colorKey as the last argument.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFile_TransEx(int iD, string filename, int srcLeft, int srcTop, int srcWidth, int srcHeight, int destLeft, int destTop, int destWidth, int destHeight, uint colorKey) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFile_TransEx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Draw_ImageFromFile_TransEx(iD, filename, srcLeft, srcTop, srcWidth, srcHeight, destLeft, destTop, destWidth, destHeight, colorKey);
            return result;
        }

        /// <summary>
        /// All twelve text and font arguments are forwarded in order. fontColorAlpha is a byte, so
        /// the type limits it to 0 through 255, while fontColor is an unconverted uint.
        /// </summary>
        public virtual bool OSD_Layers_Draw_Text(int iD, int left_, int top_, string text, string fontName, int fontSize, bool fontBold, bool fontItalic, bool fontUnderline, bool fontStrikeOut, uint fontColor, byte fontColorAlpha) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_Draw_Text", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_Draw_Text(iD, left_, top_, text, fontName, fontSize, fontBold, fontItalic, fontUnderline, fontStrikeOut, fontColor, fontColorAlpha);
            return result;
        }

        /// <summary>
        /// hBmp is zeroed to satisfy the out rule and then filled through ref, so a layer the
        /// control does not write to yields 0.
        /// </summary>
        public virtual bool OSD_Layers_GetHBitmap(int iD, out uint hBmp) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_GetHBitmap", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            hBmp = 0;
            bool result= ocx.OSD_Layers_GetHBitmap(iD, ref hBmp);
            return result;
        }

        /// <summary>
        /// Same as OSD_Layers_GetHBitmap but the handle comes back as an int instead of a uint.
        /// </summary>
        public virtual bool OSD_Layers_GetHBitmapI(int iD, out int hBmp) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_GetHBitmapI", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            hBmp = 0;
            bool result= ocx.OSD_Layers_GetHBitmapI(iD, ref hBmp);
            return result;
        }

        /// <summary>
        /// Sets layer transparency to param2, which has no range check here.
        /// </summary>
        public virtual bool OSD_Layers_SetTransparency(int iD, int param2) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OSD_Layers_SetTransparency", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OSD_Layers_SetTransparency(iD, param2);
            return result;
        }

        /// <summary>
        /// Forwards the new output filename and the control's success flag. The filename is not
        /// validated here.
        /// </summary>
        public virtual bool OutputFilename_ChangeOnTheFly(string filename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OutputFilename_ChangeOnTheFly", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.OutputFilename_ChangeOnTheFly(filename);
            return result;
        }

        /// <summary>
        /// Forwards a pause request; there is no local paused flag.
        /// </summary>
        public virtual void Pause() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Pause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.Pause();
        }

        /// <summary>
        /// Adds a capture device as a PIP source. All nine arguments, including frameRate and the
        /// placement rectangle, pass through unchecked, and useBestFormat is forwarded alongside
        /// format rather than replacing it here.
        /// </summary>
        public virtual bool PIP_Sources_Add_VideoCaptureDevice(string deviceName, string format, bool useBestFormat, double frameRate, string input, int left_, int top_, int width_, int height_) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Add_VideoCaptureDevice", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Sources_Add_VideoCaptureDevice(deviceName, format, useBestFormat, frameRate, input, left_, top_, width_, height_);
            return result;
        }

        /// <summary>
        /// Forwards the request to clear the PIP sources; the wrapper holds no source list.
        /// </summary>
        public virtual void PIP_Sources_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PIP_Sources_Clear();
        }

        /// <summary>
        /// Deletes the PIP source at index. The index is not checked here.
        /// </summary>
        public virtual bool PIP_Sources_Delete(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Delete", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Sources_Delete(index);
            return result;
        }

        /// <summary>
        /// Forwards the crossbar request for the named PIP device and returns the control's flag.
        /// </summary>
        public virtual bool PIP_Sources_Device_GetCrossbar(string deviceName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Device_GetCrossbar", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Sources_Device_GetCrossbar(deviceName);
            return result;
        }

        /// <summary>
        /// Takes no device name, so which device's crossbar list it counts is decided by the
        /// control, not by this wrapper.
        /// </summary>
        public virtual int PIP_Sources_Device_GetCrossbar_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Device_GetCrossbar_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int result= ocx.PIP_Sources_Device_GetCrossbar_GetCount();
            return result;
        }

        /// <summary>
        /// Reads an item from that same list by index, unchecked.
        /// </summary>
        public virtual string PIP_Sources_Device_GetCrossbar_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_Device_GetCrossbar_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result= ocx.PIP_Sources_Device_GetCrossbar_GetItem(index);
            return result;
        }

        /// <summary>
        /// Moves or resizes the PIP source at index. The new rectangle is forwarded without
        /// validation.
        /// </summary>
        public virtual bool PIP_Sources_SetSourcePosition(int index, int left_, int top_, int width_, int height_) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Sources_SetSourcePosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result= ocx.PIP_Sources_SetSourcePosition(index, left_, top_, width_, height_);
            return result;
        }

        /// <summary>
        /// Sets the PIP background colour as an unconverted uint.
        /// </summary>
        public virtual void PIP_Background_Color_Set(uint color) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Background_Color_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PIP_Background_Color_Set(color);
        }

        /// <summary>
        /// Sets a background image from the given file, forwarded as is.
        /// </summary>
        public virtual void PIP_Background_Image_Set(string filename) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Background_Image_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PIP_Background_Image_Set(filename);
        }

        /// <summary>
        /// Forwards the request to clear the PIP background image.
        /// </summary>
        public virtual void PIP_Background_Image_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_Background_Image_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PIP_Background_Image_Clear();
        }

        /// <summary>
        /// Width and height are forwarded as given; zero or negative sizes are not rejected here.
        /// </summary>
        public virtual void PIP_CustomOutputSize_Set(int width_, int height_) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_CustomOutputSize_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PIP_CustomOutputSize_Set(width_, height_);
        }

        /// <summary>
        /// Forwards the request to clear the custom PIP output size.
        /// </summary>
        public virtual void PIP_CustomOutputSize_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PIP_CustomOutputSize_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            ocx.PIP_CustomOutputSize_Clear();
        }
    }
}
