/*
 * Exposes the capture device, crossbar, audio device, codec and audio effect operations of a
 * hosted ActiveX component as ordinary virtual methods on the AxHost wrapper class. Every method
 * follows one pattern. It checks the ocx field and throws InvalidActiveXStateException naming
 * itself when that field is null. Otherwise it forwards its arguments unchanged to the member of
 * the same name on ocx and hands back any result as is. Nothing here keeps state beyond that
 * shared reference or adds validation, caching or call ordering, so every rule about ranges,
 * indexes and order belongs to the component, and a subclass can override any single call.
 */
namespace AxVideoCapture6AX {
    
    
    public partial class AxSymeTixVideoCapture6 : System.Windows.Forms.AxHost {

        /// <summary>
        /// Takes no arguments and returns nothing, so the wrapper reports nothing back about what
        /// was cleared; any effect stays inside the component.
        /// </summary>
        public virtual void Video_CaptureDevice_CrossBar_ClearConnections() {
            // This null check guards every forwarded call below. Without it, a call made while ocx
            // is null would fail with a NullReferenceException; with it, the caller gets an
            // exception that names the method.
            if ((this.ocx == null)) {
                // The first argument is the method name as text, which is how the exception
                // identifies the wrapper that was called. MethodInvoke marks the failed operation
                // as a method call rather than a property get or set.
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_ClearConnections", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_CrossBar_ClearConnections();
        }

        /// <summary>
        /// Pin names go to the component as raw strings, with no trimming, case change or null
        /// check, so whatever matching the component does applies to the exact text given;
        /// connectRelated is passed through as is.
        /// </summary>
        public virtual bool Video_CaptureDevice_CrossBar_Connect(string inputPin, string outputPin, bool connectRelated) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Connect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The boolean comes straight from the component, so what true and false mean is
            // defined there, not in this wrapper.
            return this.ocx.Video_CaptureDevice_CrossBar_Connect(inputPin, outputPin, connectRelated);
        }

        /// <summary>
        /// Returns the component's answer for a single output pin without translation; a null or
        /// empty string from the component reaches the caller untouched.
        /// </summary>
        public virtual string Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(string outputPin) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetConnectedInputForOutput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_CrossBar_GetConnectedInputForOutput(outputPin);
        }

        /// <summary>
        /// Pairs with the item method below, which takes the same outputPin plus an index. The
        /// wrapper caches nothing between the two calls, so each count and each item read is a
        /// separate trip to the component, and nothing holds the list fixed in between.
        /// </summary>
        public virtual int Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount(string outputPin) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount(outputPin);
        }

        /// <summary>
        /// The index is forwarded without a bounds check against the count. With a count of 3, an
        /// index of 5 still reaches the component, and the component alone decides the base of the
        /// indexes and what an out-of-range value does.
        /// </summary>
        public virtual string Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem(string outputPin, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem(outputPin, index);
        }

        /// <summary>
        /// Both related pins are declared ref and passed by reference into the component call, so
        /// values the component writes to them reach the caller's variables when it returns. C#
        /// requires those two arguments to be assignable variables, while inputPin and outputPin go
        /// in by value.
        /// </summary>
        public virtual void Video_CaptureDevice_CrossBar_GetRelated(string inputPin, string outputPin, ref string relatedInputPin, ref string relatedOutputPin) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_GetRelated", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_CrossBar_GetRelated(inputPin, outputPin, ref relatedInputPin, ref relatedOutputPin);
        }

        /// <summary>
        /// The result is the component's own verdict. The wrapper does not make this call a
        /// precondition of the other crossbar methods, so any order they need is enforced, if at
        /// all, by the component.
        /// </summary>
        public virtual bool Video_CaptureDevice_CrossBar_Init() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Init", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_CrossBar_Init();
        }

        /// <summary>
        /// Forms an enumeration together with the item method below. Each is a separate component
        /// call, and no count is stored here to check later indexes against.
        /// </summary>
        public virtual int Video_CaptureDevice_CrossBar_Outputs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Outputs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_CrossBar_Outputs_GetCount();
        }

        /// <summary>
        /// As with the other item reads, the index is not compared with the count before it is
        /// forwarded.
        /// </summary>
        public virtual string Video_CaptureDevice_CrossBar_Outputs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_CrossBar_Outputs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_CrossBar_Outputs_GetItem(index);
        }

        /// <summary>
        /// Returns a value of the component's own device-type enum, passed back without any
        /// mapping.
        /// </summary>
        public virtual VideoCapture6AX.SymeTixDeviceType Video_CaptureDevice_Detect_Type() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Detect_Type", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_Detect_Type();
        }

        /// <summary>
        /// Takes no arguments and returns nothing, so any effect stays inside the component. The
        /// wrapper does not require this call before the format count and item reads that follow,
        /// nor does it block those reads when it has not run.
        /// </summary>
        public virtual void Video_CaptureDevice_Formats_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Formats_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_Formats_Fill();
        }

        /// <summary>
        /// Each count read goes to the component afresh, so the value reflects the component at the
        /// moment of the call rather than a stored copy.
        /// </summary>
        public virtual int Video_CaptureDevice_Formats_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Formats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_Formats_GetCount();
        }

        /// <summary>
        /// With a count of 0, a loop from 0 to count minus 1 makes no item calls at all. With a
        /// count of 2, such a loop forwards indexes 0 and 1 exactly as given.
        /// </summary>
        public virtual string Video_CaptureDevice_Formats_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_Formats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Video_CaptureDevice_Formats_GetItem(index);
        }

        /// <summary>
        /// Like the format fill call, it takes no arguments and returns nothing, and the wrapper
        /// does nothing before or after the forward.
        /// </summary>
        public virtual void Video_CaptureDevice_FrameRates_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Video_CaptureDevice_FrameRates_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Video_CaptureDevice_FrameRates_Fill();
        }

        /// <summary>
        /// Audio capture devices are enumerated through this count and the item method below. Each
        /// is forwarded to the component, and no local list of devices is built.
        /// </summary>
        public virtual int Audio_CaptureDevices_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevices_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevices_GetCount();
        }

        /// <summary>
        /// Returns the device entry at the given index unchanged; the index is neither validated
        /// nor adjusted here.
        /// </summary>
        public virtual string Audio_CaptureDevices_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevices_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevices_GetItem(index);
        }

        /// <summary>
        /// The audio format fill, count and item calls mirror the video format trio above. The
        /// wrapper treats all three identically and enforces no order between them.
        /// </summary>
        public virtual void Audio_CaptureDevice_Formats_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Formats_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_CaptureDevice_Formats_Fill();
        }

        /// <summary>
        /// Read fresh from the component on every call; an earlier fill call is not checked for
        /// here.
        /// </summary>
        public virtual int Audio_CaptureDevice_Formats_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Formats_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevice_Formats_GetCount();
        }

        public virtual string Audio_CaptureDevice_Formats_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Formats_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevice_Formats_GetItem(index);
        }

        /// <summary>
        /// The input lines follow the same fill, count and item shape as the formats, again with no
        /// stored list and no ordering check in the wrapper.
        /// </summary>
        public virtual void Audio_CaptureDevice_Lines_Fill() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Lines_Fill", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_CaptureDevice_Lines_Fill();
        }

        public virtual int Audio_CaptureDevice_Lines_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Lines_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevice_Lines_GetCount();
        }

        /// <summary>
        /// The index is forwarded untouched, so its range and base are set by the component's own
        /// line list.
        /// </summary>
        public virtual string Audio_CaptureDevice_Lines_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_Lines_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevice_Lines_GetItem(index);
        }

        /// <summary>
        /// The exists query and the show call below are independent forwards. The wrapper does not
        /// stop the show call when this query returned false, so a caller that wants that guard
        /// must test the result itself.
        /// </summary>
        public virtual bool Audio_CaptureDevice_SettingsDialog_Exists() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_SettingsDialog_Exists", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevice_SettingsDialog_Exists();
        }

        /// <summary>
        /// Returns only after the forwarded component call returns. No result is passed back, so
        /// the caller cannot learn from this method how the dialog ended.
        /// </summary>
        public virtual void Audio_CaptureDevice_SettingsDialog_Show() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_SettingsDialog_Show", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_CaptureDevice_SettingsDialog_Show();
        }

        /// <summary>
        /// volume and autoGain reach the component unscaled and unclamped. A volume of -10 or
        /// 100000 is forwarded exactly as given, and the boolean result is the component's response
        /// to it.
        /// </summary>
        public virtual bool Audio_CaptureDevice_SetVolume(int volume, bool autoGain) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_CaptureDevice_SetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_CaptureDevice_SetVolume(volume, autoGain);
        }

        /// <summary>
        /// Codecs are listed through this count and the item method below. As elsewhere, nothing is
        /// cached between the two calls.
        /// </summary>
        public virtual int Audio_Codecs_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Codecs_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Codecs_GetCount();
        }

        public virtual string Audio_Codecs_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Codecs_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Codecs_GetItem(index);
        }

        /// <summary>
        /// name is passed as given. Callers can take it from the codec item method, but the wrapper
        /// never checks it against that list, and pageType is forwarded as the component's own
        /// enum.
        /// </summary>
        public virtual bool Audio_Codec_Has_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Codec_Has_Dialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Codec_Has_Dialog(name, pageType);
        }

        /// <summary>
        /// Separate from the has-dialog query above. The wrapper does not call that query first, so
        /// this forward runs whatever that query would have returned.
        /// </summary>
        public virtual void Audio_Codec_Show_Dialog(string name, VideoCapture6AX.SymeTixPropertyPage pageType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Codec_Show_Dialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Codec_Show_Dialog(name, pageType);
        }

        /// <summary>
        /// Adds an effect of the given type with an initial enabled flag. Because it returns
        /// nothing, no effect identifier comes back from this call, and the iD values taken by the
        /// effect methods below are not produced here.
        /// </summary>
        public virtual void Audio_Effects_Add(VideoCapture6AX.SymeTixAudioEffectType type_, bool enabled) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Add", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Add(type_, enabled);
        }

        /// <summary>
        /// This and every effect tuning method below take an iD first and forward it unchecked. The
        /// wrapper does not confirm that the iD names an added effect of the matching type; any
        /// such check belongs to the component.
        /// </summary>
        public virtual void Audio_Effects_Amplify(int iD, int volume, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Amplify", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Amplify(iD, volume, separate);
        }

        /// <summary>
        /// cutoffHigh comes before cutoffLow in both the signature and the forwarded call. A call
        /// site that swaps them still compiles and is not corrected here.
        /// </summary>
        public virtual void Audio_Effects_BandPass(int iD, double cutoffHigh, double cutoffLow, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_BandPass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_BandPass(iD, cutoffHigh, cutoffLow, separate);
        }

        /// <summary>
        /// order is a byte, so the C# type already limits it to 0 through 255. What each value
        /// selects is left to the component.
        /// </summary>
        public virtual void Audio_Effects_ChannelOrder(int iD, byte order) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_ChannelOrder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_ChannelOrder(iD, order);
        }

        /// <summary>
        /// Acts on all effects at once and takes no iD. The wrapper holds no effect list of its
        /// own, so nothing here is reset alongside the component.
        /// </summary>
        public virtual void Audio_Effects_Clear() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Clear", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Clear();
        }

        /// <summary>
        /// All five tuning values are doubles forwarded in declaration order. Their units and
        /// ranges are not checked here.
        /// </summary>
        public virtual void Audio_Effects_Compressor(int iD, double attackTime, double decayTime, double gainDB, double ratio, double threshold) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Compressor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Compressor(iD, attackTime, decayTime, gainDB, ratio, threshold);
        }

        /// <summary>
        /// Each call reads the count from the component, so it reflects adds and clears only as the
        /// component applied them.
        /// </summary>
        public virtual int Audio_Effects_Count() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Count", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Count();
        }

        /// <summary>
        /// phase is an int and waveform_Triangle a bool, while the other tuning values are doubles.
        /// Each is forwarded in signature order with no conversion.
        /// </summary>
        public virtual void Audio_Effects_DS_Chorus(int iD, double delay, double depth, double feedback, double frequency, int phase, bool waveform_Triangle, double wetDryMix) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Chorus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Chorus(iD, delay, depth, feedback, frequency, phase, waveform_Triangle, wetDryMix);
        }

        /// <summary>
        /// The order of the tuning values differs from the compressor method above: attack, gain,
        /// preDelay, ratio, release, threshold here, against attackTime, decayTime, gainDB, ratio,
        /// threshold there. Values cannot be moved between the two calls by position alone.
        /// </summary>
        public virtual void Audio_Effects_DS_Compressor(int iD, double attack, double gain, double preDelay, double ratio, double release, double threshold) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Compressor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Compressor(iD, attack, gain, preDelay, ratio, release, threshold);
        }

        /// <summary>
        /// Five doubles follow the iD in the order shown and are forwarded without any conversion.
        /// </summary>
        public virtual void Audio_Effects_DS_Distortion(int iD, double edge, double gain, double postEQBandwidth, double postEQCenterFrequency, double preLowpassCutoff) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Distortion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Distortion(iD, edge, gain, postEQBandwidth, postEQCenterFrequency, preLowpassCutoff);
        }

        /// <summary>
        /// panDelay_UseMax is a separate bool that travels next to panDelay. The wrapper does not
        /// combine the two or check one against the other.
        /// </summary>
        public virtual void Audio_Effects_DS_Echo(int iD, double feedback, double leftDelay, double rightDelay, double panDelay, bool panDelay_UseMax, double wetDryMix) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Echo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Echo(iD, feedback, leftDelay, rightDelay, panDelay, panDelay_UseMax, wetDryMix);
        }

        /// <summary>
        /// Has the same parameter shape and types as the chorus method, with the waveform flag
        /// spelled waveFormTriangle; both forward their values in order.
        /// </summary>
        public virtual void Audio_Effects_DS_Flanger(int iD, double delay, double depth, double feedback, double frequency, int phase, bool waveFormTriangle, double wetDryMix) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Flanger", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Flanger(iD, delay, depth, feedback, frequency, phase, waveFormTriangle, wetDryMix);
        }

        /// <summary>
        /// rateHz is an int, so this signature cannot carry a fractional rate to the component.
        /// </summary>
        public virtual void Audio_Effects_DS_Gargle(int iD, int rateHz, bool waveFormTriangle) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Gargle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Gargle(iD, rateHz, waveFormTriangle);
        }

        /// <summary>
        /// bandwidth, center and gain are doubles forwarded in this order, unchecked.
        /// </summary>
        public virtual void Audio_Effects_DS_ParamEQ(int iD, double bandwidth, double center, double gain) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_ParamEQ", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_ParamEQ(iD, bandwidth, center, gain);
        }

        /// <summary>
        /// This call has fifteen arguments, including a preset name string among the numeric
        /// values, all forwarded in declaration order. Several neighbours share a type: reflections
        /// and reverb are ints, reflectionsDelay and reverbDelay are doubles. A misordered argument
        /// can therefore compile without error, and named arguments at the call site keep the
        /// pairing explicit.
        /// </summary>
        public virtual void Audio_Effects_DS_Reverb(int iD, double decayHFRatio, double decayTime, double density, double diffusion, double hFReference, string preset, int quality, int reflections, double reflectionsDelay, int reverb, double reverbDelay, int room, int roomHF, double roomRolloffFactor) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_Reverb", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_Reverb(iD, decayHFRatio, decayTime, density, diffusion, hFReference, preset, quality, reflections, reflectionsDelay, reverb, reverbDelay, room, roomHF, roomRolloffFactor);
        }

        /// <summary>
        /// Four doubles are passed after the iD with no scaling or range check.
        /// </summary>
        public virtual void Audio_Effects_DS_WavesReverb(int iD, double highFreqRTRatio, double inGain, double reverbMix, double reverbTime) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DS_WavesReverb", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DS_WavesReverb(iD, highFreqRTRatio, inGain, reverbMix, reverbTime);
        }

        /// <summary>
        /// attackTime, maxAmplification and releaseTime are all ints here, unlike the double-based
        /// effects. The wrapper converts no units.
        /// </summary>
        public virtual void Audio_Effects_DynamicAmplify(int iD, int attackTime, int maxAmplification, int releaseTime) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DynamicAmplify", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_DynamicAmplify(iD, attackTime, maxAmplification, releaseTime);
        }

        /// <summary>
        /// The component's return value is not scaled or clamped here.
        /// </summary>
        public virtual double Audio_Effects_DynamicAmplify_GetCurrentAmp(int iD) {
            // Each call reads a live value from the component, so polling this from a timer costs
            // one component call per tick, with no caching in between.
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_DynamicAmplify_GetCurrentAmp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_DynamicAmplify_GetCurrentAmp(iD);
        }

        /// <summary>
        /// delay and numDelays are separate ints, and highpass and killMain are independent flags.
        /// Each is forwarded exactly as given.
        /// </summary>
        public virtual void Audio_Effects_EchoDelay(int iD, int delayAmp, int delay, bool highpass, bool killMain, int numDelays) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_EchoDelay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_EchoDelay(iD, delayAmp, delay, highpass, killMain, numDelays);
        }

        /// <summary>
        /// Takes one iD and a flag, whereas the clear call above takes no iD and covers every
        /// effect.
        /// </summary>
        public virtual void Audio_Effects_Enable(int iD, bool enable) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Enable", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Enable(iD, enable);
        }

        /// <summary>
        /// fFTSize is an enum from the component's type library. C# allows any int to be cast to an
        /// enum, and the wrapper passes the value on without checking that it is a defined member.
        /// </summary>
        public virtual void Audio_Effects_Equalizer(int iD, VideoCapture6AX.TxVFFFTSize fFTSize, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer(iD, fFTSize, separate);
        }

        /// <summary>
        /// Band get and set share iD and index. The set returns nothing, so reading a band back
        /// through this get is the way to see the value the component actually kept.
        /// </summary>
        public virtual int Audio_Effects_Equalizer_Band_Get(int iD, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Band_Get", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Equalizer_Band_Get(iD, index);
        }

        /// <summary>
        /// value is an int forwarded unclamped; any limit on band values is the component's.
        /// </summary>
        public virtual void Audio_Effects_Equalizer_Band_Set(int iD, int index, int value) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Band_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer_Band_Set(iD, index, value);
        }

        /// <summary>
        /// Presets are listed through this count and the item method below, read fresh on every
        /// call.
        /// </summary>
        public virtual int Audio_Effects_Equalizer_Presets_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Presets_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Equalizer_Presets_GetCount();
        }

        public virtual string Audio_Effects_Equalizer_Presets_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Presets_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_Effects_Equalizer_Presets_GetItem(index);
        }

        /// <summary>
        /// The preset name is forwarded as a plain string. It is not matched here against the
        /// preset item list, so a misspelled name goes to the component unchanged.
        /// </summary>
        public virtual void Audio_Effects_Equalizer_Preset_Set(int iD, string name) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Equalizer_Preset_Set", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Equalizer_Preset_Set(iD, name);
        }

        /// <summary>
        /// Takes fewer values than the DS flanger above: a delay and a frequency as doubles plus
        /// two flags. Both methods forward their arguments in order.
        /// </summary>
        public virtual void Audio_Effects_Flanger(int iD, double delay, double frequency, bool phaseInvert, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Flanger", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Flanger(iD, delay, frequency, phaseInvert, separate);
        }

        /// <summary>
        /// cutoff is an int here and in the low-pass and notch methods, while the band-pass method
        /// takes double cutoffs.
        /// </summary>
        public virtual void Audio_Effects_HighPass(int iD, int cutoff, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_HighPass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_HighPass(iD, cutoff, separate);
        }

        public virtual void Audio_Effects_LowPass(int iD, int cutoff, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_LowPass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_LowPass(iD, cutoff, separate);
        }

        /// <summary>
        /// Shares the iD, cutoff and separate shape of the two pass filters above, forwarded the
        /// same way.
        /// </summary>
        public virtual void Audio_Effects_Notch(int iD, int cutoff, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Notch", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Notch(iD, cutoff, separate);
        }

        /// <summary>
        /// frequency, gain and q are doubles. No check here stops a zero or negative q from
        /// reaching the component.
        /// </summary>
        public virtual void Audio_Effects_ParametricEQ(int iD, double frequency, double gain, double q, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_ParametricEQ", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_ParametricEQ(iD, frequency, gain, q, separate);
        }

        /// <summary>
        /// invert and separate are two independent flags, forwarded as given.
        /// </summary>
        public virtual void Audio_Effects_PhaseInvert(int iD, bool invert, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_PhaseInvert", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PhaseInvert(iD, invert, separate);
        }

        /// <summary>
        /// Mixes ints and doubles: depth, dryWetRatio, feedback and stages are ints, frequency and
        /// startPhase are doubles, and separate sits between them. Arguments must follow this
        /// signature order exactly.
        /// </summary>
        public virtual void Audio_Effects_Phaser(int iD, int depth, int dryWetRatio, int feedback, double frequency, bool separate, int stages, double startPhase) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Phaser", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Phaser(iD, depth, dryWetRatio, feedback, frequency, separate, stages, startPhase);
        }

        /// <summary>
        /// Uses the same FFT size enum as the equalizer, with the same lack of checking. pitch and
        /// quality are ints passed on unchanged.
        /// </summary>
        public virtual void Audio_Effects_PitchScale(int iD, VideoCapture6AX.TxVFFFTSize fFTSize, int pitch, int quality, bool separate) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_PitchScale", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PitchScale(iD, fFTSize, pitch, quality, separate);
        }

        /// <summary>
        /// A smaller pitch call than the scale method above, taking only the iD and an int pitch.
        /// </summary>
        public virtual void Audio_Effects_PitchShift(int iD, int pitch) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_PitchShift", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_PitchShift(iD, pitch);
        }

        /// <summary>
        /// channel is a byte, so it is limited to 0 through 255 by type; which channels exist is up
        /// to the component.
        /// </summary>
        public virtual void Audio_Effects_SetCurrentChannel(int iD, byte channel) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_SetCurrentChannel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_SetCurrentChannel(iD, channel);
        }

        public virtual void Audio_Effects_Sound3D(int iD, int volume) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Sound3D", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Sound3D(iD, volume);
        }

        /// <summary>
        /// tempo is an int forwarded as given, with no range check in the wrapper.
        /// </summary>
        public virtual void Audio_Effects_Tempo(int iD, int tempo) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_Tempo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_Tempo(iD, tempo);
        }

        /// <summary>
        /// frequency, separate and volume come in the same order as in the bass method below. Both
        /// are forwarded the same way.
        /// </summary>
        public virtual void Audio_Effects_TrebleEnhancer(int iD, int frequency, bool separate, int volume) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_TrebleEnhancer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_TrebleEnhancer(iD, frequency, separate, volume);
        }

        public virtual void Audio_Effects_TrueBass(int iD, int frequency, bool separate, int volume) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_Effects_TrueBass", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Audio_Effects_TrueBass(iD, frequency, separate, volume);
        }

        /// <summary>
        /// Output devices are enumerated through this count and the item method below. Each read
        /// goes to the component separately, with no local list kept in between.
        /// </summary>
        public virtual int Audio_OutputDevices_GetCount() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevices_GetCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_OutputDevices_GetCount();
        }

        /// <summary>
        /// The index is forwarded without a bounds check, so its valid range is whatever the
        /// component's output device list allows.
        /// </summary>
        public virtual string Audio_OutputDevices_GetItem(int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Audio_OutputDevices_GetItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Audio_OutputDevices_GetItem(index);
        }
    }
}
