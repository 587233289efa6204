/*
 * Declares the managed side of a dual COM interface for an object that offers media capture
 * operations: device, format and codec lists, audio and video effects, overlay layers,
 * picture-in-picture sources, tuner and crossbar control, network streaming, and encoder settings.
 * No member has a body; each method and property accessor is a call the runtime forwards to the
 * COM object, so all state lives behind that object. The runtime binds each member to a vtable
 * slot by its position in the declaration, so the order here must match the native layout. DispId
 * values serve late-bound callers instead. Strings cross as BSTRs and bools as VARIANT_BOOL, and a
 * failing HRESULT from any call is raised as an exception rather than returned.
 */
namespace VideoCapture6AX
{
    /// <summary>
    /// ComImport makes the runtime treat this interface as one implemented by a COM object, with
    /// the Guid below as its interface ID. Without an InterfaceType attribute the interface counts
    /// as dual, so C# calls go through the vtable: IUnknown fills slots 0 to 2, IDispatch slots 3
    /// to 6, and the declared members follow. TypeLibType only records the dual and dispatchable
    /// flags; it does not choose the call path.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.Guid("6D83F13D-C4A8-49BE-913D-C651894BF99D")]
    public interface ISymeTixVideoCapture6
    {
        /// <summary>
        /// As the first declared member this takes vtable slot 7. Moving it, or inserting or
        /// deleting any member above another, shifts every later slot and sends calls to the wrong
        /// native function with no compile error. The count arrives as the [out, retval] of the
        /// native call, and a failing HRESULT is thrown instead of returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(201)]
        int Audio_CaptureDevices_GetCount();

        /// <summary>
        /// Slot 8. The native BSTR result is copied into a new managed string and freed by the
        /// marshaler, so the caller holds nothing unmanaged. A null BSTR arrives as null and an
        /// empty one as an empty string. Index crosses as a plain 32-bit value with no bound
        /// checked on this side, and an index the object rejects comes back as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(202)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_CaptureDevices_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Takes and returns nothing, so a caller sees only success or an exception built from a
        /// failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(203)]
        void Audio_CaptureDevice_Formats_Fill();

        /// <summary>
        /// The count and each item are separate round trips to the object. This interface offers no
        /// single call that returns a list with its count, so reading a list is count first and
        /// then one call per item.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(204)]
        int Audio_CaptureDevice_Formats_GetCount();

        /// <summary>
        /// Same shape as the device list above: an int Index goes in and a BSTR comes back as a
        /// managed string, with DispIds 203 to 205 grouping fill, count and item.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(205)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_CaptureDevice_Formats_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Parameterless and void, like Audio_CaptureDevice_Formats_Fill. It sits with its own
        /// count and item readers under consecutive DispIds 206 to 208.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(206)]
        void Audio_CaptureDevice_Lines_Fill();

        /// <summary>
        /// The int result is the retval of the native call, so no out variable is involved.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(207)]
        int Audio_CaptureDevice_Lines_GetCount();

        /// <summary>
        /// The returned text is a fresh managed string on each call, so two reads of the same Index
        /// give equal but separate string objects.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(208)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_CaptureDevice_Lines_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// The bool result crosses as a VARIANT_BOOL: zero becomes false and any other value true.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(209)]
        bool Audio_CaptureDevice_SettingsDialog_Exists();

        /// <summary>
        /// Void with no arguments. The call is synchronous, so it returns only when the native
        /// method returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(210)]
        void Audio_CaptureDevice_SettingsDialog_Show();

        /// <summary>
        /// Volume is a signed 32-bit int. AutoGain crosses as a VARIANT_BOOL, -1 for true and 0 for
        /// false. The bool result is the native [out, retval], separate from the HRESULT that
        /// reports a failed call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(211)]
        bool Audio_CaptureDevice_SetVolume([System.Runtime.InteropServices.In()] int Volume, [System.Runtime.InteropServices.In()] bool AutoGain);

        /// <summary>
        /// Count for the audio codec list, read as a separate call from its items.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(212)]
        int Audio_Codecs_GetCount();

        /// <summary>
        /// Returns the codec entry at Index as a BSTR turned into a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(213)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_Codecs_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// First of the effect setters that put an int ID before their settings. ID is passed by
        /// value, and nothing on this side checks it against Audio_Effects_Count. Separate is a
        /// bool sent as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(217)]
        void Audio_Effects_Amplify([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Volume, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// CutoffHigh comes before CutoffLow and both are double, so passing them in the wrong
        /// order still compiles. Named arguments such as CutoffLow: 300.0 guard against that. An
        /// int literal such as 3000 widens to 3000.0 without a cast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(218)]
        void Audio_Effects_BandPass([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double CutoffHigh, [System.Runtime.InteropServices.In()] double CutoffLow, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Order is a byte, so its type limits it to 0 through 255. Casting an int to byte in an
        /// unchecked context wraps: 300 becomes 44 before the call is made.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(219)]
        void Audio_Effects_ChannelOrder([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] byte Order);

        /// <summary>
        /// Clears without an ID, unlike the per-effect setters, and reports nothing except through
        /// an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(220)]
        void Audio_Effects_Clear();

        /// <summary>
        /// Five doubles follow ID in the order AttackTime, DecayTime, GainDB, Ratio, Threshold. All
        /// share one type, so only position tells them apart and a reordered call compiles
        /// unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(221)]
        void Audio_Effects_Compressor([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double AttackTime, [System.Runtime.InteropServices.In()] double DecayTime, [System.Runtime.InteropServices.In()] double GainDB, [System.Runtime.InteropServices.In()] double Ratio, [System.Runtime.InteropServices.In()] double Threshold);

        /// <summary>
        /// Returns a count as the call's retval. Reading it after an add or clear is a second round
        /// trip, not part of that call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(222)]
        int Audio_Effects_Count();

        /// <summary>
        /// Eight arguments with the ID first. Phase is the one int among the doubles, so a
        /// fractional value for it fails to compile. Waveform_Triangle is a bool that crosses as
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(223)]
        void Audio_Effects_DS_Chorus([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Delay, [System.Runtime.InteropServices.In()] double Depth, [System.Runtime.InteropServices.In()] double Feedback, [System.Runtime.InteropServices.In()] double Frequency, [System.Runtime.InteropServices.In()] int Phase, [System.Runtime.InteropServices.In()] bool Waveform_Triangle, [System.Runtime.InteropServices.In()] double WetDryMix);

        /// <summary>
        /// Six doubles follow ID: Attack, Gain, PreDelay, Ratio, Release, Threshold, in that
        /// positional order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(224)]
        void Audio_Effects_DS_Compressor([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Attack, [System.Runtime.InteropServices.In()] double Gain, [System.Runtime.InteropServices.In()] double PreDelay, [System.Runtime.InteropServices.In()] double Ratio, [System.Runtime.InteropServices.In()] double Release, [System.Runtime.InteropServices.In()] double Threshold);

        /// <summary>
        /// Five double settings follow ID. Nothing on the managed side checks their range, so any
        /// double, NaN included, goes to the object as it is.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(225)]
        void Audio_Effects_DS_Distortion([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Edge, [System.Runtime.InteropServices.In()] double Gain, [System.Runtime.InteropServices.In()] double PostEQBandwidth, [System.Runtime.InteropServices.In()] double PostEQCenterFrequency, [System.Runtime.InteropServices.In()] double PreLowpassCutoff);

        /// <summary>
        /// PanDelay is a double while PanDelay_UseMax beside it is a bool. LeftDelay comes before
        /// RightDelay, and both are double.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(226)]
        void Audio_Effects_DS_Echo([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Feedback, [System.Runtime.InteropServices.In()] double LeftDelay, [System.Runtime.InteropServices.In()] double RightDelay, [System.Runtime.InteropServices.In()] double PanDelay, [System.Runtime.InteropServices.In()] bool PanDelay_UseMax, [System.Runtime.InteropServices.In()] double WetDryMix);

        /// <summary>
        /// Same argument shape as Audio_Effects_DS_Chorus (ID, four doubles, an int Phase, a bool,
        /// then WetDryMix), though its bool is named WaveFormTriangle. Both differ from
        /// Audio_Effects_Flanger below, which takes bools for phase inversion and separation.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(227)]
        void Audio_Effects_DS_Flanger([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Delay, [System.Runtime.InteropServices.In()] double Depth, [System.Runtime.InteropServices.In()] double Feedback, [System.Runtime.InteropServices.In()] double Frequency, [System.Runtime.InteropServices.In()] int Phase, [System.Runtime.InteropServices.In()] bool WaveFormTriangle, [System.Runtime.InteropServices.In()] double WetDryMix);

        /// <summary>
        /// RateHz is an int, so a fractional rate must be converted by the caller: (int)2.5
        /// truncates to 2.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(228)]
        void Audio_Effects_DS_Gargle([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int RateHz, [System.Runtime.InteropServices.In()] bool WaveFormTriangle);

        /// <summary>
        /// Three doubles follow ID, in the order Bandwidth, Center, Gain.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(229)]
        void Audio_Effects_DS_ParamEQ([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Bandwidth, [System.Runtime.InteropServices.In()] double Center, [System.Runtime.InteropServices.In()] double Gain);

        /// <summary>
        /// The widest effect signature here: fifteen arguments mixing double, int and one string.
        /// Preset sits sixth and crosses as a BSTR, so a null string is sent as a null BSTR. Int
        /// arguments such as Quality reject a double like 1.5 at compile time, while doubles such
        /// as DecayTime accept an int like 2 by widening it to 2.0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(230)]
        void Audio_Effects_DS_Reverb([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double DecayHFRatio, [System.Runtime.InteropServices.In()] double DecayTime, [System.Runtime.InteropServices.In()] double Density, [System.Runtime.InteropServices.In()] double Diffusion, [System.Runtime.InteropServices.In()] double HFReference, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Preset, [System.Runtime.InteropServices.In()] int Quality, [System.Runtime.InteropServices.In()] int Reflections, [System.Runtime.InteropServices.In()] double ReflectionsDelay, [System.Runtime.InteropServices.In()] int Reverb, [System.Runtime.InteropServices.In()] double ReverbDelay, [System.Runtime.InteropServices.In()] int Room, [System.Runtime.InteropServices.In()] int RoomHF, [System.Runtime.InteropServices.In()] double RoomRolloffFactor);

        /// <summary>
        /// Four doubles follow ID: HighFreqRTRatio, InGain, ReverbMix, ReverbTime.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(231)]
        void Audio_Effects_DS_WavesReverb([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double HighFreqRTRatio, [System.Runtime.InteropServices.In()] double InGain, [System.Runtime.InteropServices.In()] double ReverbMix, [System.Runtime.InteropServices.In()] double ReverbTime);

        /// <summary>
        /// Unlike the double-based compressors above, its three settings are all int: AttackTime,
        /// MaxAmplification, ReleaseTime.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(232)]
        void Audio_Effects_DynamicAmplify([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int AttackTime, [System.Runtime.InteropServices.In()] int MaxAmplification, [System.Runtime.InteropServices.In()] int ReleaseTime);

        /// <summary>
        /// Reads back a double for the given ID. It is a getter method rather than a property, so
        /// it has its own slot and DispId 233 instead of sharing one with a setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(233)]
        double Audio_Effects_DynamicAmplify_GetCurrentAmp([System.Runtime.InteropServices.In()] int ID);

        /// <summary>
        /// DelayAmp comes before Delay and both are int, so swapping them compiles. Highpass and
        /// KillMain are adjacent bools with the same risk, and NumDelays ends the list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(234)]
        void Audio_Effects_EchoDelay([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int DelayAmp, [System.Runtime.InteropServices.In()] int Delay, [System.Runtime.InteropServices.In()] bool Highpass, [System.Runtime.InteropServices.In()] bool KillMain, [System.Runtime.InteropServices.In()] int NumDelays);

        /// <summary>
        /// Takes the ID and one bool. The bool crosses as VARIANT_BOOL, and the call returns
        /// nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(235)]
        void Audio_Effects_Enable([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] bool Enable);

        /// <summary>
        /// Two ints in and an int out: ID picks the effect and Index the band, and neither is
        /// bounds-checked on this side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(237)]
        int Audio_Effects_Equalizer_Band_Get([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Three ints in the order ID, Index, Value. A call with Index and Value swapped compiles
        /// and reaches the object unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(238)]
        void Audio_Effects_Equalizer_Band_Set([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Index, [System.Runtime.InteropServices.In()] int Value);

        /// <summary>
        /// Preset count, read separately from the preset names.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(239)]
        int Audio_Effects_Equalizer_Presets_GetCount();

        /// <summary>
        /// Returns a preset name as a managed string built from the BSTR result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(240)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_Effects_Equalizer_Presets_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Name crosses as a BSTR, so the object receives text rather than a position in the preset
        /// list above.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(241)]
        void Audio_Effects_Equalizer_Preset_Set([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

        /// <summary>
        /// Not the same signature as Audio_Effects_DS_Flanger: two doubles, Delay and Frequency,
        /// then two bools, PhaseInvert and Separate.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(242)]
        void Audio_Effects_Flanger([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Delay, [System.Runtime.InteropServices.In()] double Frequency, [System.Runtime.InteropServices.In()] bool PhaseInvert, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Cutoff is an int here, whereas Audio_Effects_BandPass takes double cutoffs. A value such
        /// as 120.7 must be converted by the caller, and a plain cast truncates it to 120.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(243)]
        void Audio_Effects_HighPass([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Cutoff, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Same argument shape as Audio_Effects_HighPass: ID, an int Cutoff and the Separate flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(244)]
        void Audio_Effects_LowPass([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Cutoff, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Same three-argument shape as the high- and low-pass setters, with the int Cutoff in the
        /// middle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(245)]
        void Audio_Effects_Notch([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Cutoff, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Frequency, Gain and Q are all double. Separate, the last argument, is a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(246)]
        void Audio_Effects_ParametricEQ([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] double Frequency, [System.Runtime.InteropServices.In()] double Gain, [System.Runtime.InteropServices.In()] double Q, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Invert and Separate are adjacent bools, so (id, true, false) and (id, false, true) both
        /// compile. Naming the arguments keeps the intent readable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(247)]
        void Audio_Effects_PhaseInvert([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] bool Invert, [System.Runtime.InteropServices.In()] bool Separate);

        /// <summary>
        /// Eight arguments mixing int and double. Depth, DryWetRatio and Feedback are int,
        /// Frequency and StartPhase are double, and Stages is int. The bool Separate sits between
        /// Frequency and Stages.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(248)]
        void Audio_Effects_Phaser([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Depth, [System.Runtime.InteropServices.In()] int DryWetRatio, [System.Runtime.InteropServices.In()] int Feedback, [System.Runtime.InteropServices.In()] double Frequency, [System.Runtime.InteropServices.In()] bool Separate, [System.Runtime.InteropServices.In()] int Stages, [System.Runtime.InteropServices.In()] double StartPhase);

        /// <summary>
        /// Pitch is an int passed by value after ID.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(250)]
        void Audio_Effects_PitchShift([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Pitch);

        /// <summary>
        /// Channel is a byte, like Audio_Effects_ChannelOrder's Order, so its type limits it to 0
        /// through 255.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(251)]
        void Audio_Effects_SetCurrentChannel([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] byte Channel);

        /// <summary>
        /// Volume is an int after ID, with no range enforced on this side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(252)]
        void Audio_Effects_Sound3D([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Volume);

        /// <summary>
        /// Tempo is an int after ID.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(253)]
        void Audio_Effects_Tempo([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Tempo);

        /// <summary>
        /// Frequency and Volume are both int with the bool Separate between them, the same order
        /// Audio_Effects_TrueBass uses.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(254)]
        void Audio_Effects_TrebleEnhancer([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Frequency, [System.Runtime.InteropServices.In()] bool Separate, [System.Runtime.InteropServices.In()] int Volume);

        /// <summary>
        /// ID, int Frequency, bool Separate, int Volume. Positional calls must keep the bool in
        /// third place.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(255)]
        void Audio_Effects_TrueBass([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Frequency, [System.Runtime.InteropServices.In()] bool Separate, [System.Runtime.InteropServices.In()] int Volume);

        /// <summary>
        /// Count for the output-device list, DispId 256.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(256)]
        int Audio_OutputDevices_GetCount();

        /// <summary>
        /// Returns the output device at Index as a managed string copied from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(257)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Audio_OutputDevices_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Balance and volume of the output device are read and written through separate getter and
        /// setter methods rather than properties, so each direction has its own DispId (258 to 261)
        /// and its own slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(258)]
        int Audio_OutputDevice_GetBalance();

        /// <summary>
        /// Returns the volume as a plain int retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(259)]
        int Audio_OutputDevice_GetVolume();

        /// <summary>
        /// Balance goes in as a signed int, so negative values are expressible.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(260)]
        void Audio_OutputDevice_SetBalance([System.Runtime.InteropServices.In()] int Balance);

        /// <summary>
        /// Volume goes in as an int, and the call returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(261)]
        void Audio_OutputDevice_SetVolume([System.Runtime.InteropServices.In()] int Volume);

        /// <summary>
        /// Parameterless and void, at DispId 262 just before Background_Image_SetFromFile.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(262)]
        void Background_Image_Clear();

        /// <summary>
        /// Filename crosses as a BSTR. The bool retval is separate from call failures, which arrive
        /// as exceptions built from the HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(263)]
        bool Background_Image_SetFromFile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);

        /// <summary>
        /// The parameter is the lower-case filter, unlike the capitalised names elsewhere, and
        /// crosses as a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(264)]
        void DirectShow_Filters_Blacklist_Add([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string filter);

        /// <summary>
        /// Clears with no arguments and no result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(265)]
        void DirectShow_Filters_Blacklist_Clear();

        /// <summary>
        /// Count for the filter list, read as its own call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(266)]
        int DirectShow_Filters_GetCount();

        /// <summary>
        /// Returns the filter entry at Index as a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(267)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DirectShow_Filters_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Fill, count and item for the problem-filter list take consecutive DispIds 268 to 270.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(268)]
        void DirectShow_Filters_ProblemFilters_Fill();

        /// <summary>
        /// Int count retval with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(269)]
        int DirectShow_Filters_ProblemFilters_GetCount();

        /// <summary>
        /// Returns a BSTR entry for Index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(270)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DirectShow_Filters_ProblemFilters_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Looks a filter up by name and returns a signed int, so a stored value of 2^31 or more
        /// would read back negative: 0x80000000 comes back as -2147483648.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(272)]
        int DirectShow_Filter_Merit_Get([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

        /// <summary>
        /// Name and Merit go in. Merit is signed, so a value above int.MaxValue needs an unchecked
        /// cast: unchecked((int)0x90000000) is -1879048192. The bool result is the retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(273)]
        bool DirectShow_Filter_Merit_Set([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, [System.Runtime.InteropServices.In()] int Merit);

        /// <summary>
        /// Duration_Frames, Duration_Time and Duration_TimeS are three separate calls, so values
        /// read one after another can describe different moments. Get_FramesCountAndTime returns a
        /// frame count and time parts in one call instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(275)]
        int Duration_Frames();

        /// <summary>
        /// Int result, so its range ends at 2147483647.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(276)]
        int Duration_Time();

        /// <summary>
        /// A third int duration reader, DispId 277, with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(277)]
        int Duration_TimeS();

        /// <summary>
        /// Parameterless bool reader, converted from VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(278)]
        bool DV_Available();

        /// <summary>
        /// One of three parameterless bool checks with consecutive DispIds 280 to 282.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(280)]
        bool Filter_Exists_Matroska_Muxer();

        /// <summary>
        /// Parameterless bool check, DispId 281.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(281)]
        bool Filter_Supported_EVR();

        /// <summary>
        /// Parameterless bool check, DispId 282.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(282)]
        bool Filter_Supported_VMR9();

        /// <summary>
        /// Returns a uint, while Frame_GetCurrentI returns an int. The same 32 bits 0xFFFFFFFF read
        /// as 4294967295 here and -1 there.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(283)]
        uint Frame_GetCurrentH();

        /// <summary>
        /// The int counterpart of Frame_GetCurrentH: same call shape, signed result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(284)]
        int Frame_GetCurrentI();

        /// <summary>
        /// All six arguments are ref with In and Out, so C# requires each variable to be assigned
        /// before the call, and the object's values are copied back when it returns. One call fills
        /// Frames, D, H, M, S and ms together.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(286)]
        void Get_FramesCountAndTime([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int Frames, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int D, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int H, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int M, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int S, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int ms);

        /// <summary>
        /// No arguments and no result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(287)]
        void MotionDetection_Update();

        /// <summary>
        /// X and Y come from two calls, so a moving cursor can give a pair taken at different
        /// instants.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(288)]
        int Mouse_GetCursorPositionX();

        /// <summary>
        /// Y half of the cursor pair, read as its own int call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(289)]
        int Mouse_GetCursorPositionY();

        /// <summary>
        /// ScreenHandle is a 32-bit uint, so a caller holding an IntPtr must narrow it, for example
        /// (uint)handle.ToInt64(), before passing it with Width and Height.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(290)]
        void MultiScreen_AddScreen([System.Runtime.InteropServices.In()] uint ScreenHandle, [System.Runtime.InteropServices.In()] int Width, [System.Runtime.InteropServices.In()] int Height);

        /// <summary>
        /// Clears with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(291)]
        void MultiScreen_Clear();

        /// <summary>
        /// Stretch, FlipHorizontal and FlipVertical are three adjacent bools after the int ID, so
        /// positional calls are easy to misorder.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(292)]
        void MultiScreen_SetParameters([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] bool Stretch, [System.Runtime.InteropServices.In()] bool FlipHorizontal, [System.Runtime.InteropServices.In()] bool FlipVertical);

        /// <summary>
        /// ID, then Width and Height as ints, the same order MultiScreen_AddScreen uses after its
        /// handle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(293)]
        void MultiScreen_UpdateSize([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Width, [System.Runtime.InteropServices.In()] int Height);

        /// <summary>
        /// IP and Mask are adjacent BSTR strings, so swapping them compiles. Blocked is the same
        /// flag that Network_Streaming_Access_DeleteItem and Network_Streaming_Access_GetCount
        /// take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(294)]
        bool Network_Streaming_Access_AddItem([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Mask, [System.Runtime.InteropServices.In()] bool Blocked);

        /// <summary>
        /// Deletes by int Index together with the Blocked flag. The bool result is the retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(295)]
        bool Network_Streaming_Access_DeleteItem([System.Runtime.InteropServices.In()] int Index, [System.Runtime.InteropServices.In()] bool Blocked);

        /// <summary>
        /// Blocked is the only argument, so reading the count for both values of the flag takes two
        /// calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(296)]
        int Network_Streaming_Access_GetCount([System.Runtime.InteropServices.In()] bool Blocked);

        /// <summary>
        /// Parameterless count of clients.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(297)]
        int Network_Streaming_Clients_GetCount();

        /// <summary>
        /// Port, NetworkAddress and DNSName are ref In/Out: the caller's current values go in, and
        /// whatever the object writes is copied back. Each returned string is a new managed string,
        /// and a caller may start the two string variables as null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(298)]
        void Network_Streaming_Clients_GetInfo([System.Runtime.InteropServices.In()] int Index, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int Port, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NetworkAddress, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DNSName);

        /// <summary>
        /// OSD_Destroy and OSD_Init are both parameterless bool methods, declared in that order
        /// with DispIds 299 and 300.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(299)]
        bool OSD_Destroy();

        /// <summary>
        /// Parameterless bool retval, DispId 300.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(300)]
        bool OSD_Init();

        /// <summary>
        /// Takes a layer ID and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(301)]
        bool OSD_Layers_Apply([System.Runtime.InteropServices.In()] int ID);

        /// <summary>
        /// Clears all layers; takes no ID.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(302)]
        void OSD_Layers_Clear();

        /// <summary>
        /// Left_, Top_, Width_ and Height_ are four ints after ID. The trailing underscores are
        /// only part of the parameter names and do not change marshaling.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(303)]
        bool OSD_Layers_Create([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] int Width_, [System.Runtime.InteropServices.In()] int Height_);

        /// <summary>
        /// Deletes the layer named by ID and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(304)]
        bool OSD_Layers_Delete([System.Runtime.InteropServices.In()] int ID);

        /// <summary>
        /// Filename crosses as a BSTR, with Left_ and Top_ giving a position but no size.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(305)]
        bool OSD_Layers_Draw_ImageFromFile([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_);

        /// <summary>
        /// Eight int coordinates follow the file name: SrcLeft, SrcTop, SrcWidth, SrcHeight, then
        /// the four destination values in the same order. All are int, so a misplaced argument
        /// compiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(306)]
        bool OSD_Layers_Draw_ImageFromFileEx([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int SrcLeft, [System.Runtime.InteropServices.In()] int SrcTop, [System.Runtime.InteropServices.In()] int SrcWidth, [System.Runtime.InteropServices.In()] int SrcHeight, [System.Runtime.InteropServices.In()] int DestLeft, [System.Runtime.InteropServices.In()] int DestTop, [System.Runtime.InteropServices.In()] int DestWidth, [System.Runtime.InteropServices.In()] int DestHeight);

        /// <summary>
        /// ColorKey is a uint tagged with the OLE_COLOR alias. An RGB color packs as 0x00BBGGRR, so
        /// pure green is 0x0000FF00 and white 0x00FFFFFF.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(307)]
        bool OSD_Layers_Draw_ImageFromFile_Trans([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorKey);

        /// <summary>
        /// The source and destination rectangle arguments of OSD_Layers_Draw_ImageFromFileEx, with
        /// an OLE_COLOR ColorKey added at the end.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(308)]
        bool OSD_Layers_Draw_ImageFromFile_TransEx([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int SrcLeft, [System.Runtime.InteropServices.In()] int SrcTop, [System.Runtime.InteropServices.In()] int SrcWidth, [System.Runtime.InteropServices.In()] int SrcHeight, [System.Runtime.InteropServices.In()] int DestLeft, [System.Runtime.InteropServices.In()] int DestTop, [System.Runtime.InteropServices.In()] int DestWidth, [System.Runtime.InteropServices.In()] int DestHeight, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorKey);

        /// <summary>
        /// Twelve arguments. text and FontName are BSTRs, and four style bools sit together.
        /// FontColor is an OLE_COLOR uint, and FontColorAlpha travels as its own byte, limited to 0
        /// through 255.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(309)]
        bool OSD_Layers_Draw_Text([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FontName, [System.Runtime.InteropServices.In()] int FontSize, [System.Runtime.InteropServices.In()] bool FontBold, [System.Runtime.InteropServices.In()] bool FontItalic, [System.Runtime.InteropServices.In()] bool FontUnderline, [System.Runtime.InteropServices.In()] bool FontStrikeOut, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint FontColor, [System.Runtime.InteropServices.In()] byte FontColorAlpha);

        /// <summary>
        /// HBmp is a pure out argument: nothing is sent in, and C# treats it as assigned after the
        /// call. Its uint type matches the HBmp of Video_Effects_Picture_Logo_Ex.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(310)]
        bool OSD_Layers_GetHBitmap([System.Runtime.InteropServices.In()] int ID, out uint HBmp);

        /// <summary>
        /// Same call with an int out: 0x80000000 reads 2147483648 through the uint version and
        /// -2147483648 here. It matches the int HBmp of Video_Effects_Picture_Logo_ExI.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(311)]
        bool OSD_Layers_GetHBitmapI([System.Runtime.InteropServices.In()] int ID, out int HBmp);

        /// <summary>
        /// The second parameter is named param2 and is a plain int; the result is a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(312)]
        bool OSD_Layers_SetTransparency([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int param2);

        /// <summary>
        /// Filename crosses as a BSTR; the result is a bool retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(313)]
        bool OutputFilename_ChangeOnTheFly([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);

        /// <summary>
        /// Pause, Resume, Start, Stop and Test are all parameterless void calls. This interface
        /// itself enforces no order among them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(314)]
        void Pause();

        /// <summary>
        /// Nine arguments. DeviceName, Format and Input are BSTRs, UseBestFormat is a bool,
        /// FrameRate a double, and the output rectangle four ints at the end. Input comes after
        /// FrameRate, not beside the other strings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(315)]
        bool PIP_Sources_Add_VideoCaptureDevice([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DeviceName, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Format, [System.Runtime.InteropServices.In()] bool UseBestFormat, [System.Runtime.InteropServices.In()] double FrameRate, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Input, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] int Width_, [System.Runtime.InteropServices.In()] int Height_);

        /// <summary>
        /// Clears the picture-in-picture sources with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(316)]
        void PIP_Sources_Clear();

        /// <summary>
        /// Deletes by int Index; the bool is the retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(317)]
        bool PIP_Sources_Delete([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Takes a device name rather than an index, unlike the count and item methods that follow
        /// it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(318)]
        bool PIP_Sources_Device_GetCrossbar([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string DeviceName);

        /// <summary>
        /// Parameterless count, DispId 319.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(319)]
        int PIP_Sources_Device_GetCrossbar_GetCount();

        /// <summary>
        /// Returns the entry at Index as a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(320)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PIP_Sources_Device_GetCrossbar_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Index, then four ints for the source's new rectangle in Left_, Top_, Width_, Height_
        /// order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(321)]
        bool PIP_Sources_SetSourcePosition([System.Runtime.InteropServices.In()] int Index, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] int Width_, [System.Runtime.InteropServices.In()] int Height_);

        /// <summary>
        /// Color is an OLE_COLOR uint: red 0, green 128, blue 255 packs as 0x00FF8000.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(322)]
        void PIP_Background_Color_Set([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint Color);

        /// <summary>
        /// Filename crosses as a BSTR; the call returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(323)]
        void PIP_Background_Image_Set([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);

        /// <summary>
        /// No arguments; DispId 324 follows PIP_Background_Image_Set.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(324)]
        void PIP_Background_Image_Clear();

        /// <summary>
        /// Width_ then Height_, both int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(325)]
        void PIP_CustomOutputSize_Set([System.Runtime.InteropServices.In()] int Width_, [System.Runtime.InteropServices.In()] int Height_);

        /// <summary>
        /// No arguments, DispId 326.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(326)]
        void PIP_CustomOutputSize_Clear();

        /// <summary>
        /// Takes only an output rectangle, OutLeft through OutHeight. The argument list holds no
        /// address or device name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(327)]
        bool PIP_Sources_Add_IPCamera([System.Runtime.InteropServices.In()] int OutLeft, [System.Runtime.InteropServices.In()] int OutTop, [System.Runtime.InteropServices.In()] int OutWidth, [System.Runtime.InteropServices.In()] int OutHeight);

        /// <summary>
        /// Same four-int output rectangle as PIP_Sources_Add_IPCamera, with a bool result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(328)]
        bool PIP_Sources_Add_ScreenSource([System.Runtime.InteropServices.In()] int OutLeft, [System.Runtime.InteropServices.In()] int OutTop, [System.Runtime.InteropServices.In()] int OutWidth, [System.Runtime.InteropServices.In()] int OutHeight);

        /// <summary>
        /// Index, then Left_ and Top_ as ints, then GrabMouseCursor as a bool. There is no width or
        /// height argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(329)]
        bool PIP_Sources_ScreenSource_Update([System.Runtime.InteropServices.In()] int Index, [System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] bool GrabMouseCursor);

        /// <summary>
        /// Transparency is an int between Index and the two flip bools, FlipX and FlipY.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(330)]
        bool PIP_Sources_SetSourceSettings([System.Runtime.InteropServices.In()] int Index, [System.Runtime.InteropServices.In()] int Transparency, [System.Runtime.InteropServices.In()] bool FlipX, [System.Runtime.InteropServices.In()] bool FlipY);

        /// <summary>
        /// Three adjacent bools, Devices, Codecs and Filters, so RefreshLists(true, false, false)
        /// and RefreshLists(false, true, false) differ only by position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(331)]
        void RefreshLists([System.Runtime.InteropServices.In()] bool Devices, [System.Runtime.InteropServices.In()] bool Codecs, [System.Runtime.InteropServices.In()] bool Filters);

        /// <summary>
        /// Parameterless void, DispId 332.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(332)]
        void Resume();

        /// <summary>
        /// Takes only Left_, Top_ and the cursor flag. Screen_Capture_Right and
        /// Screen_Capture_Bottom are set through their own properties.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(333)]
        void Screen_Capture_UpdateParameters([System.Runtime.InteropServices.In()] int Left_, [System.Runtime.InteropServices.In()] int Top_, [System.Runtime.InteropServices.In()] bool CaptureMouseCursor);

        /// <summary>
        /// Parameterless and void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(334)]
        void Screen_Update();

        /// <summary>
        /// LicenseKey crosses as a BSTR. The method is void, so the call reports nothing except an
        /// exception on a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(335)]
        void SetLicenseKey([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string LicenseKey);

        /// <summary>
        /// Takes no filter type, while Special_Filters_GetCount and Special_Filters_GetItem take
        /// one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(336)]
        void Special_Filters_Fill();

        /// <summary>
        /// Parameterless void, DispId 339.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(339)]
        void Start();

        /// <summary>
        /// Parameterless void, DispId 340.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(340)]
        void Stop();

        /// <summary>
        /// Parameterless void, DispId 341.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(341)]
        void Test();

        /// <summary>
        /// TVTuner_Apply, TVTuner_Read and the channel-tuning start and stop calls are
        /// parameterless voids, with DispIds 342 and 350 to 352.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(342)]
        void TVTuner_Apply();

        /// <summary>
        /// Count for the country list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(343)]
        int TVTuner_Countries_GetCount();

        /// <summary>
        /// Returns the country entry at Index as a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(344)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TVTuner_Countries_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Takes a country string and returns a string, both as BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(345)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TVTuner_Countries_GetPreferredFormatForCountry([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Country);

        /// <summary>
        /// Count for the tuner-device list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(346)]
        int TVTuner_Devices_GetCount();

        /// <summary>
        /// Returns the tuner device at Index as a string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(347)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TVTuner_Devices_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Count for the tuner mode list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(348)]
        int TVTuner_Modes_GetCount();

        /// <summary>
        /// Returns the mode entry at Index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(349)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TVTuner_Modes_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Parameterless void, DispId 350.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(350)]
        void TVTuner_Read();

        /// <summary>
        /// Parameterless void. Its partner TVTuner_TuneChannels_Stop is a separate call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(351)]
        void TVTuner_TuneChannels_Start();

        /// <summary>
        /// Parameterless void, DispId 352.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(352)]
        void TVTuner_TuneChannels_Stop();

        /// <summary>
        /// Count for the TV format list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(353)]
        int TVTuner_TVFormats_GetCount();

        /// <summary>
        /// Returns the format entry at Index as a string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(354)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TVTuner_TVFormats_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Count for the video capture device list, DispId 355.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(355)]
        int Video_CaptureDevices_GetCount();

        /// <summary>
        /// Returns the device at Index as a managed string from a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(356)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevices_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Parameterless void that clears crossbar connections.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(357)]
        void Video_CaptureDevice_CrossBar_ClearConnections();

        /// <summary>
        /// InputPin and OutputPin are adjacent BSTR strings, input first. ConnectRelated is a bool,
        /// and the result is a bool retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(358)]
        bool Video_CaptureDevice_CrossBar_Connect([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string InputPin, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string OutputPin, [System.Runtime.InteropServices.In()] bool ConnectRelated);

        /// <summary>
        /// Maps an output pin name to an input pin name, a string in and a string out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(359)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_CrossBar_GetConnectedInputForOutput([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string OutputPin);

        /// <summary>
        /// The count takes an OutputPin string, and
        /// Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem takes the same string plus an
        /// index, so a caller passes the pin name to both.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(360)]
        int Video_CaptureDevice_CrossBar_GetInputsForOutput_GetCount([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string OutputPin);

        /// <summary>
        /// OutputPin string then int Index; the result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(361)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_CrossBar_GetInputsForOutput_GetItem([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string OutputPin, [System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// InputPin and OutputPin go in by value. RelatedInputPin and RelatedOutputPin are ref
        /// BSTRs that carry the caller's strings in and bring the object's strings back as new
        /// managed strings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(362)]
        void Video_CaptureDevice_CrossBar_GetRelated([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string InputPin, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string OutputPin, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RelatedInputPin, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RelatedOutputPin);

        /// <summary>
        /// Parameterless bool retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(363)]
        bool Video_CaptureDevice_CrossBar_Init();

        /// <summary>
        /// Count of crossbar outputs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(364)]
        int Video_CaptureDevice_CrossBar_Outputs_GetCount();

        /// <summary>
        /// Returns the output entry at Index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(365)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_CrossBar_Outputs_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// The video device's Formats fill, count and item calls sit at DispIds 367 to 369, and its
        /// FrameRates calls at 370 to 372.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(367)]
        void Video_CaptureDevice_Formats_Fill();

        /// <summary>
        /// Count, as a separate call from the items.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(368)]
        int Video_CaptureDevice_Formats_GetCount();

        /// <summary>
        /// Returns the format at Index as a string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(369)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_Formats_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Parameterless void, DispId 370.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(370)]
        void Video_CaptureDevice_FrameRates_Fill();

        /// <summary>
        /// Count of frame-rate entries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(371)]
        int Video_CaptureDevice_FrameRates_GetCount();

        /// <summary>
        /// Frame rates come back as strings, not doubles, so a caller that needs a number must
        /// parse the text.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(372)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_FrameRates_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Takes an int Index and returns a BSTR, with DispId 373 under the Video_CaptureDevice_
        /// group.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(373)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_GetDeviceID([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Dropped and NotDropped are ref ints, so both must be assigned before the call, and both
        /// receive the object's values after it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(374)]
        void Video_CaptureDevice_Get_DroppedFramesCountFromDevice([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int Dropped, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref int NotDropped);

        /// <summary>
        /// Parameterless bool retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(375)]
        bool Video_CaptureDevice_HasInternalAudioOutput();

        /// <summary>
        /// Parameterless void; the call returns only when the native method returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(376)]
        void Video_CaptureDevice_InternalMPEGEncoder_ShowDialog();

        /// <summary>
        /// Parameterless bool check, DispId 377.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(377)]
        bool Video_CaptureDevice_SettingsDialog_Exists();

        /// <summary>
        /// Void with no arguments, DispId 378.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(378)]
        void Video_CaptureDevice_SettingsDialog_Show();

        /// <summary>
        /// Parameterless bool, DispId 379.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(379)]
        bool Video_CaptureDevice_SignalPresent();

        /// <summary>
        /// Returns a string with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(380)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_CaptureDevice_TV_Tuner_Name();

        /// <summary>
        /// Count for the video codec list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(387)]
        int Video_Codecs_GetCount();

        /// <summary>
        /// Returns the codec at Index as a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(388)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_Codecs_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Clears all video effects with no ID, unlike Video_Effects_Remove, which takes one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(391)]
        void Video_Effects_Clear();

        /// <summary>
        /// The deinterlace and denoise setters share a leading group of ID, StartTime, StopTime and
        /// Enabled (int, int, int, bool). This one adds two int thresholds and two double
        /// constants.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(392)]
        void Video_Effects_Deinterlace_Blend([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int Threshold1, [System.Runtime.InteropServices.In()] int Threshold2, [System.Runtime.InteropServices.In()] double Constants1, [System.Runtime.InteropServices.In()] double Constants2);

        /// <summary>
        /// The shared four-argument lead, plus one int Threshold.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(393)]
        void Video_Effects_Deinterlace_CAVT([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int Threshold);

        /// <summary>
        /// Only the shared ID, StartTime, StopTime and Enabled group, with no further settings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(394)]
        void Video_Effects_Denoise_Mosquito([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled);

        /// <summary>
        /// The shared lead plus one int Weight.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(395)]
        void Video_Effects_Deinterlace_Triangle([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int Weight);

        /// <summary>
        /// The shared lead plus Threshold and BlurMode, both int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(396)]
        void Video_Effects_Denoise_Adaptive([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int Threshold, [System.Runtime.InteropServices.In()] int BlurMode);

        /// <summary>
        /// Only the shared four-argument group. Its tuning values go through
        /// Video_Effects_Denoise_CAST_Params.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(397)]
        void Video_Effects_Denoise_CAST([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled);

        /// <summary>
        /// Ten int tuning values, TemporalDifferenceThreshold through HistoryWeight, follow ID. All
        /// are int, so only position separates them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(398)]
        void Video_Effects_Denoise_CAST_Params([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int TemporalDifferenceThreshold, [System.Runtime.InteropServices.In()] int NumberOfMotionPixelsThreshold, [System.Runtime.InteropServices.In()] int StrongEdgeThreshold, [System.Runtime.InteropServices.In()] int BlockWidth, [System.Runtime.InteropServices.In()] int BlockHeight, [System.Runtime.InteropServices.In()] int EdgePixelWeight, [System.Runtime.InteropServices.In()] int NonEdgePixelWeight, [System.Runtime.InteropServices.In()] int GaussianThresholdY, [System.Runtime.InteropServices.In()] int GaussianThresholdUV, [System.Runtime.InteropServices.In()] int HistoryWeight);

        /// <summary>
        /// Filename comes first and ID second here, the reverse of the ID-first order the other
        /// video effect calls use. x and y are lower-case ints at the end.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(399)]
        void Video_Effects_Picture_Logo([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y);

        /// <summary>
        /// HBmp is a uint and ColorKey an OLE_COLOR uint, both 32-bit. TranspLevel is an int, and
        /// UseColorKey is the closing bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(400)]
        void Video_Effects_Picture_Logo_Ex([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y, [System.Runtime.InteropServices.In()] uint HBmp, [System.Runtime.InteropServices.In()] int TranspLevel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorKey, [System.Runtime.InteropServices.In()] bool UseColorKey);

        /// <summary>
        /// Identical to Video_Effects_Picture_Logo_Ex except that HBmp is an int, matching the int
        /// handle from OSD_Layers_GetHBitmapI.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(401)]
        void Video_Effects_Picture_Logo_ExI([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename, [System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y, [System.Runtime.InteropServices.In()] int HBmp, [System.Runtime.InteropServices.In()] int TranspLevel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorKey, [System.Runtime.InteropServices.In()] bool UseColorKey);

        /// <summary>
        /// Removes one effect by ID; the call returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(402)]
        void Video_Effects_Remove([System.Runtime.InteropServices.In()] int ID);

        /// <summary>
        /// Seventeen arguments. FontColor and BGColor are OLE_COLOR uints, so black on white is
        /// FontColor 0x00000000 and BGColor 0x00FFFFFF. FontHeight and FontWidth are separate ints,
        /// and four style bools sit between them and the colors.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(403)]
        void Video_Effects_Text_Logo([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y, [System.Runtime.InteropServices.In()] bool TransparentBG, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FontName, [System.Runtime.InteropServices.In()] int FontHeight, [System.Runtime.InteropServices.In()] int FontWidth, [System.Runtime.InteropServices.In()] bool FontBold, [System.Runtime.InteropServices.In()] bool FontItalic, [System.Runtime.InteropServices.In()] bool FontUnderline, [System.Runtime.InteropServices.In()] bool FontStrikeOut, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint FontColor, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint BGColor);

        /// <summary>
        /// Unlike Video_Effects_Text_Logo, it takes a single FontSize and a signed int FontColor
        /// with no OLE_COLOR alias. A color with the high bit set, such as 0x80000005, must be
        /// passed as unchecked((int)0x80000005), which is -2147483643.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(404)]
        void Video_Effects_Text_Logo_Plus([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int StartTime, [System.Runtime.InteropServices.In()] int StopTime, [System.Runtime.InteropServices.In()] bool Enabled, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string text, [System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FontName, [System.Runtime.InteropServices.In()] int FontSize, [System.Runtime.InteropServices.In()] bool FontBold, [System.Runtime.InteropServices.In()] bool FontItalic, [System.Runtime.InteropServices.In()] bool FontUnderline, [System.Runtime.InteropServices.In()] bool FontStrikeOut, [System.Runtime.InteropServices.In()] int FontColor);

        /// <summary>
        /// RectEnabled is a bool, followed by RectWidth and RectHeight as ints.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(407)]
        void Video_Effects_Text_Logo_Plus_Parameters_Rect([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] bool RectEnabled, [System.Runtime.InteropServices.In()] int RectWidth, [System.Runtime.InteropServices.In()] int RectHeight);

        /// <summary>
        /// ID and an int Transparency, nothing more.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(411)]
        void Video_Effects_Text_Logo_Plus_Parameters_Transparency([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] int Transparency);

        /// <summary>
        /// The bool parameter is named enabled_, and the BSTR Mask follows it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(412)]
        void Video_Effects_Text_Logo_Plus_Params_DateTimeMode([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] bool enabled_, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Mask);

        /// <summary>
        /// ID and an Enabled bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(413)]
        void Video_Effects_Text_Logo_Plus_Parameters_Update([System.Runtime.InteropServices.In()] int ID, [System.Runtime.InteropServices.In()] bool Enabled);

        /// <summary>
        /// Adds by Name and returns a bool retval. Video_Filters_Delete also keys on a name string,
        /// not an index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(415)]
        bool Video_Filters_Add([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

        /// <summary>
        /// Clears with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(416)]
        void Video_Filters_Clear();

        /// <summary>
        /// Name crosses as a BSTR; the result is a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(417)]
        bool Video_Filters_Delete([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

        /// <summary>
        /// Parameterless void, DispId 418.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(418)]
        void Video_Renderer_Deinterlace_Modes_Fill();

        /// <summary>
        /// Count of deinterlace modes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(419)]
        int Video_Renderer_Deinterlace_Modes_GetCount();

        /// <summary>
        /// Returns the mode entry at Index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(420)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Video_Renderer_Deinterlace_Modes_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Count of custom audio codecs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(421)]
        int WMV_Custom_Audio_Codecs_GetCount();

        /// <summary>
        /// Returns the codec at Index as a string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(422)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Custom_Audio_Codecs_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Takes a CodecName, so each codec's format list needs its own count call.
        /// WMV_Custom_Audio_Formats_GetItem takes the same name plus an index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(423)]
        int WMV_Custom_Audio_Formats_GetCount([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodecName);

        /// <summary>
        /// CodecName and Index go in, and a BSTR comes out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(424)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Custom_Audio_Formats_GetItem([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodecName, [System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Filename crosses as a BSTR; the call is void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(425)]
        void WMV_Custom_Profile_Save_To_File([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Filename);

        /// <summary>
        /// Count of custom video codecs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(426)]
        int WMV_Custom_Video_Codecs_GetCount();

        /// <summary>
        /// Returns the video codec at Index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(427)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Custom_Video_Codecs_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Count of internal profiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(428)]
        int WMV_Internal_Profiles_GetCount();

        /// <summary>
        /// Returns the profile at Index.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(429)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_Internal_Profiles_GetItem([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Count of V8 profiles.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(430)]
        int WMV_V8_Profiles_GetCount();

        /// <summary>
        /// A profile's description and name come from two methods taking the same int Index, so
        /// reading both costs two round trips per profile.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(431)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_V8_Profiles_GetDescription([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Name counterpart of WMV_V8_Profiles_GetDescription.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(432)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WMV_V8_Profiles_GetName([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// Value is a single bool; DispId 655 sits among the properties' numbers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(655)]
        void SetDesignVisible([System.Runtime.InteropServices.In()] bool Value);

        /// <summary>
        /// Returns an int with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(661)]
        int DrawTextBiDiModeFlagsReadingOnly();

        /// <summary>
        /// Parameterless void, DispId 662.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(662)]
        void InitiateAction();

        /// <summary>
        /// Parameterless bool, one of three at DispIds 663 to 665.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(663)]
        bool IsRightToLeft();

        /// <summary>
        /// Parameterless bool, DispId 664.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(664)]
        bool UseRightToLeftReading();

        /// <summary>
        /// Parameterless bool, DispId 665.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(665)]
        bool UseRightToLeftScrollBar();

        /// <summary>
        /// IsSubComponent is a bool; the call is void.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(673)]
        void SetSubComponent([System.Runtime.InteropServices.In()] bool IsSubComponent);

        /// <summary>
        /// A property has one DispId that both accessors share, but the vtable gives the getter and
        /// the setter a slot each, in declaration order with the getter first. The enum value
        /// crosses as its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(499)]
        VideoCapture6AX.TxVFDVVideoResolution DV_Decoder_Video_Resolution
        {
            // The getter returns the native propget's retval.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Assignment in C# becomes the native propput call, so a failing HRESULT makes the
            // assignment itself throw.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// FFMPEG_AspectRatioH and FFMPEG_AspectRatioW are separate properties, so updating both
        /// takes two calls, and a read between them can see one old and one new value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(500)]
        int FFMPEG_AspectRatioH
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 501, the W half of the pair above.
        /// </summary>
        [System.Runtime.InteropServices.DispId(501)]
        int FFMPEG_AspectRatioW
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 502.
        /// </summary>
        [System.Runtime.InteropServices.DispId(502)]
        int FFMPEG_AudioBitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 503.
        /// </summary>
        [System.Runtime.InteropServices.DispId(503)]
        int FFMPEG_AudioChannels
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 504.
        /// </summary>
        [System.Runtime.InteropServices.DispId(504)]
        int FFMPEG_AudioSampleRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property; both accessors cross as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(505)]
        bool FFMPEG_Interlace
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, exchanged as its integer value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(506)]
        TxVFFFMPEGOutputFormat FFMPEG_OutputFormat
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 507.
        /// </summary>
        [System.Runtime.InteropServices.DispId(507)]
        TxVFFFMPEGTVSystem FFMPEG_TVSystem
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 508.
        /// </summary>
        [System.Runtime.InteropServices.DispId(508)]
        int FFMPEG_VideoBitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 509.
        /// </summary>
        [System.Runtime.InteropServices.DispId(509)]
        int FFMPEG_VideoBufferSize
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// FFMPEG_VideoHeight and FFMPEG_VideoWidth are independent int properties, each set by its
        /// own call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(510)]
        int FFMPEG_VideoHeight
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// FFMPEG_VideoMaxBitrate and FFMPEG_VideoMinBitrate are independent ints, and nothing on
        /// this side keeps the minimum at or below the maximum.
        /// </summary>
        [System.Runtime.InteropServices.DispId(511)]
        int FFMPEG_VideoMaxBitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Minimum half of the bitrate pair, DispId 512.
        /// </summary>
        [System.Runtime.InteropServices.DispId(512)]
        int FFMPEG_VideoMinBitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Width half of the size pair, DispId 513.
        /// </summary>
        [System.Runtime.InteropServices.DispId(513)]
        int FFMPEG_VideoWidth
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool switch; Frame_Save_Resize_Height and Frame_Save_Resize_Width below are separate int
        /// properties.
        /// </summary>
        [System.Runtime.InteropServices.DispId(514)]
        bool Frame_Save_Resize
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 515.
        /// </summary>
        [System.Runtime.InteropServices.DispId(515)]
        int Frame_Save_Resize_Height
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 516.
        /// </summary>
        [System.Runtime.InteropServices.DispId(516)]
        int Frame_Save_Resize_Width
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A double, so a fractional ratio such as 1.5 is set directly with no scaling.
        /// </summary>
        [System.Runtime.InteropServices.DispId(517)]
        double Frame_Save_ZoomRatio
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 518.
        /// </summary>
        [System.Runtime.InteropServices.DispId(518)]
        bool IP_Camera_Audio_Capture
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 519.
        /// </summary>
        [System.Runtime.InteropServices.DispId(519)]
        bool IP_Camera_FFMPEG_Capture
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 520.
        /// </summary>
        [System.Runtime.InteropServices.DispId(520)]
        int IP_Camera_Height
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property: the setter sends a BSTR, and the getter returns a new managed string
        /// each read.
        /// </summary>
        [System.Runtime.InteropServices.DispId(521)]
        string IP_Camera_Login
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 522, marshalled as BSTR in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispId(522)]
        string IP_Camera_Password
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 523.
        /// </summary>
        [System.Runtime.InteropServices.DispId(523)]
        TxVFIPSource IP_Camera_Type
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 524.
        /// </summary>
        [System.Runtime.InteropServices.DispId(524)]
        string IP_Camera_URL
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 525.
        /// </summary>
        [System.Runtime.InteropServices.DispId(525)]
        int IP_Camera_Width
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 526.
        /// </summary>
        [System.Runtime.InteropServices.DispId(526)]
        SymeTixMode Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// One of four bool switches, Blue, Green, Greyscale and Red, with DispIds 527 to 530, each
        /// set by its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(527)]
        bool MotionDetection_Compare_Blue
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 528.
        /// </summary>
        [System.Runtime.InteropServices.DispId(528)]
        bool MotionDetection_Compare_Green
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 529.
        /// </summary>
        [System.Runtime.InteropServices.DispId(529)]
        bool MotionDetection_Compare_Greyscale
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 530.
        /// </summary>
        [System.Runtime.InteropServices.DispId(530)]
        bool MotionDetection_Compare_Red
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool switch paired by name with the int threshold below; the two are set independently.
        /// </summary>
        [System.Runtime.InteropServices.DispId(531)]
        bool MotionDetection_DropFrames_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 532.
        /// </summary>
        [System.Runtime.InteropServices.DispId(532)]
        int MotionDetection_DropFrames_Threshold
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 533.
        /// </summary>
        [System.Runtime.InteropServices.DispId(533)]
        bool MotionDetection_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 534.
        /// </summary>
        [System.Runtime.InteropServices.DispId(534)]
        int MotionDetection_FrameInterval
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// DispIds here do not follow declaration order: after 534 they jump to 611, and later
        /// return to 465 and then 433. Only declaration order sets vtable slots, so these numbers
        /// can be out of sequence without affecting C# calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(611)]
        bool Video_Use_Compression
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 612.
        /// </summary>
        [System.Runtime.InteropServices.DispId(612)]
        bool Video_Use_Compression_DecodeUncompressedToRGB
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// WebM_Audio_AvgBitRate, WebM_Audio_MaxBitRate and WebM_Audio_MinBitRate are three
        /// independent ints, and nothing on this side orders them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(613)]
        int WebM_Audio_AvgBitRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 614.
        /// </summary>
        [System.Runtime.InteropServices.DispId(614)]
        int WebM_Audio_MaxBitRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 615.
        /// </summary>
        [System.Runtime.InteropServices.DispId(615)]
        int WebM_Audio_MinBitRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, exchanged as its integer value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(616)]
        VideoCapture6AX.SymeTixVorbisMode WebM_Audio_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 617.
        /// </summary>
        [System.Runtime.InteropServices.DispId(617)]
        int WebM_Audio_Quality
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 618.
        /// </summary>
        [System.Runtime.InteropServices.DispId(618)]
        int WebM_Video_Bitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 619.
        /// </summary>
        [System.Runtime.InteropServices.DispId(619)]
        VideoCapture6AX.TxVP8EndUsageMode WebM_Video_EndUsage
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 620.
        /// </summary>
        [System.Runtime.InteropServices.DispId(620)]
        VideoCapture6AX.TxVP8QualityMode WebM_Video_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 621.
        /// </summary>
        [System.Runtime.InteropServices.DispId(621)]
        int WebM_Video_ThreadCount
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property: a codec name goes in and out as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(622)]
        string WMV_Custom_Audio_Codec
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 623.
        /// </summary>
        [System.Runtime.InteropServices.DispId(623)]
        string WMV_Custom_Audio_Format
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Shares its enum type with WMV_Custom_Video_Mode.
        /// </summary>
        [System.Runtime.InteropServices.DispId(624)]
        VideoCapture6AX.TxVFWMVStreamMode WMV_Custom_Audio_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 625.
        /// </summary>
        [System.Runtime.InteropServices.DispId(625)]
        int WMV_Custom_Audio_PeakBitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A byte property, limited to 0 through 255. Assigning an int needs a cast, and
        /// unchecked((byte)256) is 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(626)]
        byte WMV_Custom_Audio_PeakBufferSize
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 627, as it stands by name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(627)]
        string WMV_Custom_Audio_rfc1766langID
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 628.
        /// </summary>
        [System.Runtime.InteropServices.DispId(628)]
        bool WMV_Custom_Audio_StreamPresent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 629.
        /// </summary>
        [System.Runtime.InteropServices.DispId(629)]
        string WMV_Custom_Profile_Description
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 630.
        /// </summary>
        [System.Runtime.InteropServices.DispId(630)]
        string WMV_Custom_Profile_Language
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 631.
        /// </summary>
        [System.Runtime.InteropServices.DispId(631)]
        string WMV_Custom_Profile_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 632.
        /// </summary>
        [System.Runtime.InteropServices.DispId(632)]
        int WMV_Custom_Video_Bitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property; WMV_Custom_Video_Buffer_UseDefault below is a separate bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(633)]
        int WMV_Custom_Video_Buffer_Size
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 634.
        /// </summary>
        [System.Runtime.InteropServices.DispId(634)]
        bool WMV_Custom_Video_Buffer_UseDefault
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 635.
        /// </summary>
        [System.Runtime.InteropServices.DispId(635)]
        string WMV_Custom_Video_Codec
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A double, so a rate such as 29.97 is set directly without conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispId(636)]
        double WMV_Custom_Video_FrameRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property; its width partner, WMV_Custom_Video_Width, is declared much later with
        /// DispId 647.
        /// </summary>
        [System.Runtime.InteropServices.DispId(637)]
        int WMV_Custom_Video_Height
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A byte, so the interval is limited to 0 through 255 by its type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(638)]
        byte WMV_Custom_Video_KeyFrameInterval
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property sharing its type with WMV_Custom_Audio_Mode.
        /// </summary>
        [System.Runtime.InteropServices.DispId(639)]
        VideoCapture6AX.TxVFWMVStreamMode WMV_Custom_Video_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 640.
        /// </summary>
        [System.Runtime.InteropServices.DispId(640)]
        int WMV_Custom_Video_PeakBitRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A byte, so it is limited to 255; a larger int needs a cast that wraps, so 300 becomes
        /// 44.
        /// </summary>
        [System.Runtime.InteropServices.DispId(641)]
        byte WMV_Custom_Video_PeakBufferSizeSeconds
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A byte property, DispId 642.
        /// </summary>
        [System.Runtime.InteropServices.DispId(642)]
        byte WMV_Custom_Video_Quality
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 643.
        /// </summary>
        [System.Runtime.InteropServices.DispId(643)]
        bool WMV_Custom_Video_SizeSameAsInput
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A byte property, DispId 644.
        /// </summary>
        [System.Runtime.InteropServices.DispId(644)]
        byte WMV_Custom_Video_Smoothness
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 645.
        /// </summary>
        [System.Runtime.InteropServices.DispId(645)]
        bool WMV_Custom_Video_StreamPresent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// DispIds drop back to 465 here, though declaration order, not DispId, still sets the
        /// slots.
        /// </summary>
        [System.Runtime.InteropServices.DispId(465)]
        int Audio_Codec_SampleRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 466.
        /// </summary>
        [System.Runtime.InteropServices.DispId(466)]
        bool Audio_Use_Compression
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 467.
        /// </summary>
        [System.Runtime.InteropServices.DispId(467)]
        bool Audio_VU_Meters_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// The meter colors are plain uints with no OLE_COLOR alias, unlike the color parameters of
        /// the drawing methods.
        /// </summary>
        [System.Runtime.InteropServices.DispId(468)]
        uint Audio_VU_Meters_Style1_BackColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Uint color property, DispId 469.
        /// </summary>
        [System.Runtime.InteropServices.DispId(469)]
        uint Audio_VU_Meters_Style1_MainColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Uint color property, DispId 470.
        /// </summary>
        [System.Runtime.InteropServices.DispId(470)]
        uint Audio_VU_Meters_Style2_BackColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Uint color property, DispId 471.
        /// </summary>
        [System.Runtime.InteropServices.DispId(471)]
        uint Audio_VU_Meters_Style2_BackColor2
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Uint color property, DispId 472.
        /// </summary>
        [System.Runtime.InteropServices.DispId(472)]
        uint Audio_VU_Meters_Style2_FadeColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 473.
        /// </summary>
        [System.Runtime.InteropServices.DispId(473)]
        int Audio_VU_Meters_Style2_Falloff
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 474.
        /// </summary>
        [System.Runtime.InteropServices.DispId(474)]
        int Audio_VU_Meters_Style2_Height
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Uint color property, DispId 475.
        /// </summary>
        [System.Runtime.InteropServices.DispId(475)]
        uint Audio_VU_Meters_Style2_MainColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 476.
        /// </summary>
        [System.Runtime.InteropServices.DispId(476)]
        int Audio_VU_Meters_Style2_Width
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A uint, so a color value with the high bit set stays positive, such as 0x80000005 =
        /// 2147483653, unlike the int color parameters elsewhere.
        /// </summary>
        [System.Runtime.InteropServices.DispId(477)]
        uint Background_Color
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 478.
        /// </summary>
        [System.Runtime.InteropServices.DispId(478)]
        VideoCapture6AX.TxVFBGImageDrawMode Background_Image_DrawMode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 479; its low partner is a separate property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(479)]
        int ChromaKey_ContrastHigh
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 480.
        /// </summary>
        [System.Runtime.InteropServices.DispId(480)]
        int ChromaKey_ContrastLow
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 481.
        /// </summary>
        [System.Runtime.InteropServices.DispId(481)]
        bool ChromaKey_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 482.
        /// </summary>
        [System.Runtime.InteropServices.DispId(482)]
        VideoCapture6AX.SymeTixChromaColor ChromaKey_Color
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 483.
        /// </summary>
        [System.Runtime.InteropServices.DispId(483)]
        string ChromaKey_ImageFilename
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only: only a getter is declared, so it takes a single slot, and assigning to it is
        /// a compile error.
        /// </summary>
        [System.Runtime.InteropServices.DispId(484)]
        string Control_Version
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// String property, DispId 485.
        /// </summary>
        [System.Runtime.InteropServices.DispId(485)]
        string Custom_Output_Audio_Codec
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 486.
        /// </summary>
        [System.Runtime.InteropServices.DispId(486)]
        bool Custom_Output_Audio_Codec_Use_Filters_Category
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 487.
        /// </summary>
        [System.Runtime.InteropServices.DispId(487)]
        bool Custom_Output_Mux_Filter_Is_Encoder
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 488.
        /// </summary>
        [System.Runtime.InteropServices.DispId(488)]
        string Custom_Output_Mux_Filter_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 489.
        /// </summary>
        [System.Runtime.InteropServices.DispId(489)]
        string Custom_Output_Special_FileWriter_Filter_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 490.
        /// </summary>
        [System.Runtime.InteropServices.DispId(490)]
        bool Custom_Output_Special_FileWriter_Needed
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 491.
        /// </summary>
        [System.Runtime.InteropServices.DispId(491)]
        string Custom_Output_Video_Codec
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 492.
        /// </summary>
        [System.Runtime.InteropServices.DispId(492)]
        bool Custom_Output_Video_Codec_Use_Filters_Category
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property; Debug_Mode below is a separate bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(493)]
        string Debug_Dir
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 494.
        /// </summary>
        [System.Runtime.InteropServices.DispId(494)]
        bool Debug_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 495.
        /// </summary>
        [System.Runtime.InteropServices.DispId(495)]
        int DV_Capture_Audio_Channels
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 496.
        /// </summary>
        [System.Runtime.InteropServices.DispId(496)]
        int DV_Capture_Audio_SampleRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 497.
        /// </summary>
        [System.Runtime.InteropServices.DispId(497)]
        bool DV_Capture_Type2
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 498.
        /// </summary>
        [System.Runtime.InteropServices.DispId(498)]
        VideoCapture6AX.TxVFDVVideoFormat DV_Capture_Video_Format
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// DispIds restart at 433 for this run of audio properties.
        /// </summary>
        [System.Runtime.InteropServices.DispId(433)]
        int Audio_Codec_BPS
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 434.
        /// </summary>
        [System.Runtime.InteropServices.DispId(434)]
        string Audio_CaptureDevice
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 435.
        /// </summary>
        [System.Runtime.InteropServices.DispId(435)]
        string Audio_CaptureFormat
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 436.
        /// </summary>
        [System.Runtime.InteropServices.DispId(436)]
        bool Audio_CaptureFormat_UseBest
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 437.
        /// </summary>
        [System.Runtime.InteropServices.DispId(437)]
        string Audio_CaptureLine
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 438.
        /// </summary>
        [System.Runtime.InteropServices.DispId(438)]
        int Audio_Codec_Channels
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 439.
        /// </summary>
        [System.Runtime.InteropServices.DispId(439)]
        string Audio_Codec_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 440.
        /// </summary>
        [System.Runtime.InteropServices.DispId(440)]
        bool Audio_Effects_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 441.
        /// </summary>
        [System.Runtime.InteropServices.DispId(441)]
        bool Audio_Frame_Capture_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 442.
        /// </summary>
        [System.Runtime.InteropServices.DispId(442)]
        int Audio_LAME_CBR_Bitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 443.
        /// </summary>
        [System.Runtime.InteropServices.DispId(443)]
        VideoCapture6AX.SymeTixLameChannelsMode Audio_LAME_Channels_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 444.
        /// </summary>
        [System.Runtime.InteropServices.DispId(444)]
        bool Audio_LAME_Copyright
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 445.
        /// </summary>
        [System.Runtime.InteropServices.DispId(445)]
        bool Audio_LAME_CRC_Protected
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 446.
        /// </summary>
        [System.Runtime.InteropServices.DispId(446)]
        bool Audio_LAME_Disable_Short_Blocks
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 447.
        /// </summary>
        [System.Runtime.InteropServices.DispId(447)]
        bool Audio_LAME_Enable_Xing_VBR_Tag
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 448.
        /// </summary>
        [System.Runtime.InteropServices.DispId(448)]
        int Audio_LAME_Encoding_Quality
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 449.
        /// </summary>
        [System.Runtime.InteropServices.DispId(449)]
        bool Audio_LAME_Force_Mono
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 450.
        /// </summary>
        [System.Runtime.InteropServices.DispId(450)]
        bool Audio_LAME_Keep_All_Frequencies
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 451.
        /// </summary>
        [System.Runtime.InteropServices.DispId(451)]
        bool Audio_LAME_Mode_Fixed
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 452.
        /// </summary>
        [System.Runtime.InteropServices.DispId(452)]
        bool Audio_LAME_Original
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 453.
        /// </summary>
        [System.Runtime.InteropServices.DispId(453)]
        int Audio_LAME_Sample_Rate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 454.
        /// </summary>
        [System.Runtime.InteropServices.DispId(454)]
        bool Audio_LAME_Strictly_Enforce_VBR_Min_Bitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 455; the name is used as it stands.
        /// </summary>
        [System.Runtime.InteropServices.DispId(455)]
        bool Audio_LAME_Strict_ISO_Compilance
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 456.
        /// </summary>
        [System.Runtime.InteropServices.DispId(456)]
        bool Audio_LAME_UseInAVI
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Audio_LAME_VBR_Max_Bitrate and Audio_LAME_VBR_Min_Bitrate are independent ints, and
        /// nothing on this side keeps min at or below max.
        /// </summary>
        [System.Runtime.InteropServices.DispId(457)]
        int Audio_LAME_VBR_Max_Bitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 458.
        /// </summary>
        [System.Runtime.InteropServices.DispId(458)]
        int Audio_LAME_VBR_Min_Bitrate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 459.
        /// </summary>
        [System.Runtime.InteropServices.DispId(459)]
        bool Audio_LAME_VBR_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 460.
        /// </summary>
        [System.Runtime.InteropServices.DispId(460)]
        int Audio_LAME_VBR_Quality
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 461.
        /// </summary>
        [System.Runtime.InteropServices.DispId(461)]
        bool Audio_LAME_Voice_Encoding_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 462.
        /// </summary>
        [System.Runtime.InteropServices.DispId(462)]
        string Audio_OutputDevice
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 463.
        /// </summary>
        [System.Runtime.InteropServices.DispId(463)]
        bool Audio_PlayAudio
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 464.
        /// </summary>
        [System.Runtime.InteropServices.DispId(464)]
        bool Audio_RecordAudio
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only int, so it takes one slot. TVTuner_Channel at the end of the interface is the
        /// writable channel property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(573)]
        int TVTuner_ChannelMin
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// String property, DispId 574.
        /// </summary>
        [System.Runtime.InteropServices.DispId(574)]
        string TVTuner_Country
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// TVTuner_FM_Tuning_StartFrequency, TVTuner_FM_Tuning_Step and
        /// TVTuner_FM_Tuning_StopFrequency are three independent ints, each set by its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(575)]
        int TVTuner_FM_Tuning_StartFrequency
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 576.
        /// </summary>
        [System.Runtime.InteropServices.DispId(576)]
        int TVTuner_FM_Tuning_Step
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 577.
        /// </summary>
        [System.Runtime.InteropServices.DispId(577)]
        int TVTuner_FM_Tuning_StopFrequency
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Writable int, unlike the read-only TVTuner_VideoFrequency and TVTuner_AudioFrequency.
        /// </summary>
        [System.Runtime.InteropServices.DispId(578)]
        int TVTuner_Frequency
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 579.
        /// </summary>
        [System.Runtime.InteropServices.DispId(579)]
        string TVTuner_InputType
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 580.
        /// </summary>
        [System.Runtime.InteropServices.DispId(580)]
        string TVTuner_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 581.
        /// </summary>
        [System.Runtime.InteropServices.DispId(581)]
        string TVTuner_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only bool with a single getter slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(582)]
        bool TVTuner_Signal
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// String property, DispId 583.
        /// </summary>
        [System.Runtime.InteropServices.DispId(583)]
        string TVTuner_TVFormat
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only int, DispId 584.
        /// </summary>
        [System.Runtime.InteropServices.DispId(584)]
        int TVTuner_VideoFrequency
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int, DispId 585.
        /// </summary>
        [System.Runtime.InteropServices.DispId(585)]
        int TVTuner_VideoSubChannel
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Bool property, DispId 586; the name is used as it stands.
        /// </summary>
        [System.Runtime.InteropServices.DispId(586)]
        bool Video_AVI_10_Compability
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 587.
        /// </summary>
        [System.Runtime.InteropServices.DispId(587)]
        VideoCapture6AX.SymeTixInterleaving Video_AVI_Interleaving
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property holding a device name, DispId 588.
        /// </summary>
        [System.Runtime.InteropServices.DispId(588)]
        string Video_CaptureDevice
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 589.
        /// </summary>
        [System.Runtime.InteropServices.DispId(589)]
        string Video_CaptureDevice_InternalMPEGEncoder_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 590.
        /// </summary>
        [System.Runtime.InteropServices.DispId(590)]
        bool Video_CaptureDevice_IsAudioSource
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 591.
        /// </summary>
        [System.Runtime.InteropServices.DispId(591)]
        string Video_CaptureFormat
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 592.
        /// </summary>
        [System.Runtime.InteropServices.DispId(592)]
        bool Video_CaptureFormat_UseBest
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 593.
        /// </summary>
        [System.Runtime.InteropServices.DispId(593)]
        int Video_Changed_Frame_Difference_Value
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 594.
        /// </summary>
        [System.Runtime.InteropServices.DispId(594)]
        bool Video_Changed_Frame_Get_Differential_Frame
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 595.
        /// </summary>
        [System.Runtime.InteropServices.DispId(595)]
        string Video_Codec
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Video_Crop_Bottom, Video_Crop_Left, Video_Crop_Right and Video_Crop_Top are four
        /// separate ints, so setting a crop takes four calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(596)]
        int Video_Crop_Bottom
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 597.
        /// </summary>
        [System.Runtime.InteropServices.DispId(597)]
        int Video_Crop_Left
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 598.
        /// </summary>
        [System.Runtime.InteropServices.DispId(598)]
        int Video_Crop_Right
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 599.
        /// </summary>
        [System.Runtime.InteropServices.DispId(599)]
        int Video_Crop_Top
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A double, as are Screen_Capture_FrameRate and WMV_Custom_Video_FrameRate, while
        /// frame-rate list entries come back as strings.
        /// </summary>
        [System.Runtime.InteropServices.DispId(600)]
        double Video_FrameRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 601.
        /// </summary>
        [System.Runtime.InteropServices.DispId(601)]
        VideoCapture6AX.SymeTixVideoRenderer Video_Renderer
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property; Video_Renderer_Deinterlace_UseDefault below is a separate bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(602)]
        string Video_Renderer_Deinterlace_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 603.
        /// </summary>
        [System.Runtime.InteropServices.DispId(603)]
        bool Video_Renderer_Deinterlace_UseDefault
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 604.
        /// </summary>
        [System.Runtime.InteropServices.DispId(604)]
        bool Video_ResizeOrCrop_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 605.
        /// </summary>
        [System.Runtime.InteropServices.DispId(605)]
        bool Video_Resize_LetterBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 606.
        /// </summary>
        [System.Runtime.InteropServices.DispId(606)]
        VideoCapture6AX.SymeTixResizeMode Video_Resize_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Video_Resize_NewHeight and Video_Resize_NewWidth are separate int properties.
        /// </summary>
        [System.Runtime.InteropServices.DispId(607)]
        int Video_Resize_NewHeight
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 608.
        /// </summary>
        [System.Runtime.InteropServices.DispId(608)]
        int Video_Resize_NewWidth
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 609.
        /// </summary>
        [System.Runtime.InteropServices.DispId(609)]
        VideoCapture6AX.SymeTixRotateMode Video_Rotation
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 610.
        /// </summary>
        [System.Runtime.InteropServices.DispId(610)]
        bool Video_Effects_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// DispIds resume at 646 here, continuing the WMV custom video run that stopped at 645.
        /// </summary>
        [System.Runtime.InteropServices.DispId(646)]
        VideoCapture6AX.TxVFTVSystem WMV_Custom_Video_TVSystem
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property, DispId 647.
        /// </summary>
        [System.Runtime.InteropServices.DispId(647)]
        int WMV_Custom_Video_Width
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 648.
        /// </summary>
        [System.Runtime.InteropServices.DispId(648)]
        string WMV_External_Profile_File_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 649.
        /// </summary>
        [System.Runtime.InteropServices.DispId(649)]
        string WMV_Internal_Profile_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property, DispId 650.
        /// </summary>
        [System.Runtime.InteropServices.DispId(650)]
        VideoCapture6AX.TxVFWMVMode WMV_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property, DispId 651.
        /// </summary>
        [System.Runtime.InteropServices.DispId(651)]
        string WMV_V8_Profile_Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 652.
        /// </summary>
        [System.Runtime.InteropServices.DispId(652)]
        bool ParentBackground
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 653.
        /// </summary>
        [System.Runtime.InteropServices.DispId(653)]
        bool DockSite
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 654.
        /// </summary>
        [System.Runtime.InteropServices.DispId(654)]
        bool DoubleBuffered
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only bool, DispId 656.
        /// </summary>
        [System.Runtime.InteropServices.DispId(656)]
        bool AlignDisabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only bool, DispId 657.
        /// </summary>
        [System.Runtime.InteropServices.DispId(657)]
        bool MouseInClient
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int, DispId 658.
        /// </summary>
        [System.Runtime.InteropServices.DispId(658)]
        int VisibleDockClientCount
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Bool property, DispId 659.
        /// </summary>
        [System.Runtime.InteropServices.DispId(659)]
        bool ParentDoubleBuffered
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 660.
        /// </summary>
        [System.Runtime.InteropServices.DispId(660)]
        bool UseDockManager
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// -514 is the standard dispatch ID for an OLE control's Enabled property, and it is the
        /// only negative DispId in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-514)]
        bool Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// ExplicitLeft, ExplicitTop, ExplicitWidth and ExplicitHeight are read-only ints with one
        /// getter slot each.
        /// </summary>
        [System.Runtime.InteropServices.DispId(666)]
        int ExplicitLeft
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int, DispId 667.
        /// </summary>
        [System.Runtime.InteropServices.DispId(667)]
        int ExplicitTop
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int, DispId 668.
        /// </summary>
        [System.Runtime.InteropServices.DispId(668)]
        int ExplicitWidth
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int, DispId 669.
        /// </summary>
        [System.Runtime.InteropServices.DispId(669)]
        int ExplicitHeight
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Bool property, DispId 671.
        /// </summary>
        [System.Runtime.InteropServices.DispId(671)]
        bool AlignWithMargins
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property, DispId 672.
        /// </summary>
        [System.Runtime.InteropServices.DispId(672)]
        bool ParentCustomHint
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Video_CaptureDevice_VideoAdjust_GetRanges([System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int min, out int max, out int steppingDelta, out int @default, out bool auto);

        /// <summary>
        /// Keyed by deviceName. A string without MarshalAs still crosses as a BSTR, the default for
        /// strings in COM interface calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PIP_Video_CaptureDevice_VideoAdjust_GetRanges([System.Runtime.InteropServices.In()] string deviceName, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int min, out int max, out int steppingDelta, out int @default, out bool auto);

        /// <summary>
        /// param2 and auto are both outs: the value and its flag come back together in one call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Video_CaptureDevice_VideoAdjust_GetValue([System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int param2, out bool auto);

        /// <summary>
        /// deviceName variant; param3 is the out value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PIP_Video_CaptureDevice_VideoAdjust_GetValue([System.Runtime.InteropServices.In()] string deviceName, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixVideoCapAdjust adjustType, out int param3, out bool auto);

        /// <summary>
        /// Sends param2 and auto by value and returns a bool retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Video_CaptureDevice_VideoAdjust_SetValue([System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixVideoCapAdjust adjustType, [System.Runtime.InteropServices.In()] int param2, [System.Runtime.InteropServices.In()] bool auto);

        /// <summary>
        /// deviceName variant of the setter above, with param3 as the value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PIP_Video_CaptureDevice_VideoAdjust_SetValue([System.Runtime.InteropServices.In()] string deviceName, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixVideoCapAdjust adjustType, [System.Runtime.InteropServices.In()] int param3, [System.Runtime.InteropServices.In()] bool auto);

        /// <summary>
        /// Takes a name string and an enum page type and returns a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Video_Codec_Has_Dialog([System.Runtime.InteropServices.In()] string name, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixPropertyPage pageType);

        /// <summary>
        /// Void counterpart of Video_Codec_Has_Dialog, with the same two arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Codec_Show_Dialog([System.Runtime.InteropServices.In()] string name, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixPropertyPage pageType);

        /// <summary>
        /// innerColor and outerColor are signed ints with no OLE_COLOR alias, as in
        /// Video_Effects_Text_Logo_Plus. innerSize and outerSize are ints at the end.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Effects_Text_Logo_Plus_Parameters_Effect([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextEffectMode mode, [System.Runtime.InteropServices.In()] int innerColor, [System.Runtime.InteropServices.In()] int outerColor, [System.Runtime.InteropServices.In()] int innerSize, [System.Runtime.InteropServices.In()] int outerSize);

        /// <summary>
        /// gradientEnabled is a bool, mode an enum, and color1 and color2 signed ints.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Effects_Text_Logo_Plus_Parameters_Gradient([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] bool gradientEnabled, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextGradientMode mode, [System.Runtime.InteropServices.In()] int color1, [System.Runtime.InteropServices.In()] int color2);

        /// <summary>
        /// Two enum arguments after iD: a rotation mode, then a flip mode.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Effects_Text_Logo_Plus_Parameters_Rotate([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextRotationMode rotationMode, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextFlipMode flipMode);

        /// <summary>
        /// Eight arguments: a bool, an enum, then x, y, width, height and color, all int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Effects_Text_Logo_Plus_Parameters_Shape([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] bool shape_Enabled, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextShapeType type_, [System.Runtime.InteropServices.In()] int x, [System.Runtime.InteropServices.In()] int y, [System.Runtime.InteropServices.In()] int width, [System.Runtime.InteropServices.In()] int height, [System.Runtime.InteropServices.In()] int color);

        /// <summary>
        /// bGTransparent and bGColor come first, then vertical and rightToLeft as bools, then three
        /// enum arguments for align, antialiasing and drawMode.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Effects_Text_Logo_Plus_Parameters_Text([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] bool bGTransparent, [System.Runtime.InteropServices.In()] int bGColor, [System.Runtime.InteropServices.In()] bool vertical, [System.Runtime.InteropServices.In()] bool rightToLeft, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextAlign align, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextAntialiasingMode antialiasing, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixTextDrawMode drawMode);

        /// <summary>
        /// An enum picks the effect, amount is a double, and additionalParams is a BSTR string in
        /// the last position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Video_Effect_Ex([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] int startTime, [System.Runtime.InteropServices.In()] int stopTime, [System.Runtime.InteropServices.In()] bool enabled, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixEffectType effect, [System.Runtime.InteropServices.In()] double amount, [System.Runtime.InteropServices.In()] string additionalParams);

        /// <summary>
        /// Takes the filter type that Special_Filters_Fill lacks, so each type's count is its own
        /// call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Special_Filters_GetCount([System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixSpecFilterType filterType);

        /// <summary>
        /// filterType and index go in, and a BSTR comes out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Special_Filters_GetItem([System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixSpecFilterType filterType, [System.Runtime.InteropServices.In()] int index);

        /// <summary>
        /// Returns an enum value as the retval, with no arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        VideoCapture6AX.SymeTixDeviceType Video_CaptureDevice_Detect_Type();

        /// <summary>
        /// Audio counterpart of Video_Codec_Has_Dialog.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Audio_Codec_Has_Dialog([System.Runtime.InteropServices.In()] string name, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixPropertyPage pageType);

        /// <summary>
        /// Audio counterpart of Video_Codec_Show_Dialog.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Audio_Codec_Show_Dialog([System.Runtime.InteropServices.In()] string name, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixPropertyPage pageType);

        /// <summary>
        /// Takes an effect type and an enabled flag but no ID, and returns void, so the call hands
        /// back no ID; Audio_Effects_Count is a separate call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Audio_Effects_Add([System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixAudioEffectType type_, [System.Runtime.InteropServices.In()] bool enabled);

        /// <summary>
        /// fFTSize is an enum and separate the trailing bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Audio_Effects_Equalizer([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] VideoCapture6AX.TxVFFFTSize fFTSize, [System.Runtime.InteropServices.In()] bool separate);

        /// <summary>
        /// pitch and quality are ints between the enum fFTSize and the bool separate.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Audio_Effects_PitchScale([System.Runtime.InteropServices.In()] int iD, [System.Runtime.InteropServices.In()] VideoCapture6AX.TxVFFFTSize fFTSize, [System.Runtime.InteropServices.In()] int pitch, [System.Runtime.InteropServices.In()] int quality, [System.Runtime.InteropServices.In()] bool separate);

        /// <summary>
        /// Name and page type in, bool out, in the same shape as the codec dialog checks.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool DirectShow_Filter_Has_Dialog([System.Runtime.InteropServices.In()] string name, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixPropertyPage pageType);

        /// <summary>
        /// Void counterpart of DirectShow_Filter_Has_Dialog.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DirectShow_Filter_Show_Dialog([System.Runtime.InteropServices.In()] string name, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixPropertyPage pageType);

        /// <summary>
        /// Sends an enum command and returns a bool retval.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool DV_SendCommand([System.Runtime.InteropServices.In()] VideoCapture6AX.TxVFDVCommand cmdID);

        /// <summary>
        /// filename is a BSTR, format an enum and quality an int, and nothing on this side bounds
        /// quality.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Frame_Save([System.Runtime.InteropServices.In()] string filename, [System.Runtime.InteropServices.In()] VideoCapture6AX.SymeTixImageFormat format, [System.Runtime.InteropServices.In()] int quality);

        /// <summary>
        /// Visible has DispId 670 but is declared after the methods without DispIds, so its slots
        /// come after theirs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(670)]
        bool Visible
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// From here the properties carry no DispId, so C# reaches them through vtable slots alone.
        /// </summary>
        string MPEG_Audio_Decoder
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property with getter and setter slots.
        /// </summary>
        string MPEG_Video_Decoder
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A signed int, unlike the uint Background_Color, so a color value with the top bit set
        /// reads back negative.
        /// </summary>
        int MotionDetection_Highlight_Color
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property with two slots.
        /// </summary>
        bool MotionDetection_Highlight_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int MotionDetection_Highlight_Threshold
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// MotionDetection_Matrix_Height and MotionDetection_Matrix_Width are separate int
        /// properties.
        /// </summary>
        int MotionDetection_Matrix_Height
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int MotionDetection_Matrix_Width
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool MultiScreen_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Network_Streaming_Audio_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Network_Streaming_Enabled
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Network_Streaming_Maximum_Clients
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// An int, so it holds any port number from 0 to 65535 with room to spare, and nothing on
        /// this side checks the range.
        /// </summary>
        int Network_Streaming_Network_Port
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only string: a single getter slot.
        /// </summary>
        string Network_Streaming_URL
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Network_Streaming_UseMain_WMV_Settings
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// String property.
        /// </summary>
        string Network_Streaming_WMV_Profile_Filename
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Writable string property. OutputFilename_ChangeOnTheFly is a separate method that also
        /// takes a file name.
        /// </summary>
        string Output_Filename
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property.
        /// </summary>
        VideoCapture6AX.SymeTixOutputFormat Output_Format
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Enum property.
        /// </summary>
        VideoCapture6AX.TxVFPIPMode PIP_Mode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Screen_Capture_Bottom, Screen_Capture_Left, Screen_Capture_Right and Screen_Capture_Top
        /// are four separate ints, so setting the area takes four calls.
        /// </summary>
        int Screen_Capture_Bottom
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Capture_Display_Index
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A double, matching Video_FrameRate.
        /// </summary>
        double Screen_Capture_FrameRate
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Screen_Capture_FullScreen
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Screen_Capture_Grab_Mouse_Cursor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Capture_Left
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Capture_Right
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Capture_Top
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Screen_Flip_Horizontal
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Screen_Flip_Vertical
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Bool property.
        /// </summary>
        bool Screen_Stretch
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Zoom_Ratio
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Zoom_ShiftX
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Int property.
        /// </summary>
        int Screen_Zoom_ShiftY
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Read-only enum with a single getter slot.
        /// </summary>
        VideoCapture6AX.SymeTixStatus Status
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Read-only int.
        /// </summary>
        int TVTuner_AudioFrequency
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Writable int with getter and setter slots, the last members in declaration order and so
        /// the last vtable slots.
        /// </summary>
        int TVTuner_Channel
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
    }
}
