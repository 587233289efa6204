/*
 * Enumerations passed to and returned from the capture component's COM interface, where each one
 * crosses as its underlying int. Every enum that has members numbers them consecutively from 0, so
 * default(T) is always the first member. Extra names are aliases that reuse an earlier value
 * rather than adding a new one. Several enums declare no members at all, so their values can only
 * come from casting an int.
 */
namespace VideoCapture6AX {
  /// <summary>
  /// One member per kind of effect Audio_Effects_Add can switch on.
  /// </summary>
  public enum SymeTixAudioEffectType {
    /// <summary>
    /// This is 0 and so the default of the enum. Audio_Effects_Add receives the number, not the
    /// name, so renumbering a member changes which effect the component switches on.
    /// </summary>
    vfaetAmplify = 0,
    vfaetEqualizer = 1,
    vfaetDynamicAmplify = 2,
    vfaetSound3D = 3,
    vfaetTrueBass = 4,
    vfaetEchoDelay = 5
  }

  public enum SymeTixChromaColor {
    /// <summary>
    /// Two names share each of these values. Enum.ToString on 0 may print either ckGreen or
    /// vfcGreen, and a switch cannot list both names as case labels because they are the same
    /// constant.
    /// </summary>
    ckGreen = 0, vfcGreen = ckGreen,
    ckBlue = 1, vfcBlue = ckBlue,
    /// <summary>
    /// ckWhite has no vfc alias and vfcUserDefined has no ck name. ChromaKey_Color accepts either
    /// spelling of green or blue.
    /// </summary>
    ckWhite = 2,
    vfcUserDefined = 3
  }

  /// <summary>
  /// This declares no members, so Video_CaptureDevice_Detect_Type can only hand back an unnamed
  /// number. Enum.IsDefined is false for every value, and ToString prints the digits.
  /// </summary>
  public enum SymeTixDeviceType {
  }

  /// <summary>
  /// The effects Video_Effect_Ex adds: lightness, saturation, contrast, darkness, greyscale and
  /// invert. The other names of an effect are aliases of it.
  /// </summary>
  public enum SymeTixEffectType {
    eftLightness = 0, etBrightness = eftLightness, vfetMapLuminanceRange = eftLightness,
    eftSaturation = 1, etSaturation = eftSaturation, vfetSaturate = eftSaturation,
    eftContrast = 2, etContrast = eftContrast, vfetContrast = eftContrast,
    /// <summary>
    /// The names cross over here: vfetBrightness is 3, the same as etGamma and eftDarkness, while
    /// etBrightness is 0 together with eftLightness. Swapping the prefix therefore changes the
    /// effect that Video_Effect_Ex applies.
    /// </summary>
    eftDarkness = 3, etGamma = eftDarkness, vfetBrightness = eftDarkness,
    eftGreyScale = 4, etGreyscale = eftGreyScale, VFEffect_Greyscale = eftGreyScale,
    eftInvert = 5, etInvert = eftInvert, VFEffect_Inversion = eftInvert
  }

  public enum SymeTixImageFormat {
    VFImage_BMPFormat = 0,
    VFImage_JPEGFormat = 1,
    VFImage_GIFFormat = 2,
    VFImage_PNGFormat = 3,
    VFImage_TIFFFormat = 4
  }

  /// <summary>
  /// This has no members. Video_AVI_Interleaving reads and writes this type, so any value it holds
  /// is a cast int with no name.
  /// </summary>
  public enum SymeTixInterleaving {
  }

  public enum SymeTixLameChannelsMode {
    MODE_STEREO = 0, cmStandardStereo = MODE_STEREO,
    MODE_JOINT_STEREO = 1, cmJointStereo = MODE_JOINT_STEREO,
    MODE_DUAL_CHANNEL = 2, cmDualChannels = MODE_DUAL_CHANNEL,
    MODE_MONO = 3, cmMono = MODE_MONO
  }

  public enum SymeTixMode {
    /// <summary>
    /// vfmPreviewAndCapture equals vfmVideoCapture (1) and is not a separate mode. Mode reports 1
    /// whichever alias set it.
    /// </summary>
    vfmVideoPreview = 0, vfmPreview = vfmVideoPreview,
    vfmVideoCapture = 1, vfmPreviewAndCapture = vfmVideoCapture,
    vfmAudioPreview = 2,
    vfmAudioCapture = 3,
    vfmScreenPreview = 4,
    vfmScreenCapture = 5, vfmScreenPreviewAndCapture = vfmScreenCapture,
    vfmIPPreview = 6,
    vfmIPCapture = 7, vfmIPPreviewAndCapture = vfmIPCapture,
    vfmLivePreview = 8,
    /// <summary>
    /// There are fourteen names but only ten values, 0 to 9. Enum.GetValues yields one element per
    /// name, so duplicates appear if it is used to fill a list.
    /// </summary>
    vfmCaptureOnly = 9
  }

  public enum SymeTixOutputFormat {
    vfAVI = 0, ofmAVI = vfAVI,
    vfAVI_OpenDML = 1,
    vfASF = 2,
    vfDV = 3, ofmDV = vfDV,
    vfACM = 4,
    vfMP3 = 5,
    vfWMV = 6, ofmWMV = vfWMV,
    vfCustom = 7, ofmCustom = vfCustom,
    vfImageFile = 8,
    vfInternalEncoder = 9,
    vfWebM = 10, ofmWebM = vfWebM,
    vfFFMPEG = 11, ofmFFMPEG = vfFFMPEG,
    /// <summary>
    /// From ofmMOV onward only the ofm prefix exists, while 1, 2, 4, 5, 8 and 9 carry only vf
    /// names. Neither prefix alone covers all eighteen values.
    /// </summary>
    ofmMOV = 12,
    ofmWRITER = 13,
    ofmMP4 = 14,
    ofmMPEG1 = 15,
    ofmPLAY = 16,
    ofmMPEG2 = 17
  }

  public enum SymeTixPropertyPage {
    /// <summary>
    /// VFPropertyPage_Config is 0 and so the default. The Has_Dialog and Show_Dialog calls pass the
    /// chosen value to the component unchanged.
    /// </summary>
    VFPropertyPage_Config = 0,
    VFPropertyPage_Compression = 1,
    vfppMain = 2,
    vfppDecoder = 3,
    PropPageDialog = 4,
    PropPageOutput = 5
  }

  public enum SymeTixResizeMode {
    /// <summary>
    /// resFisheye is 0, so an unset SymeTixResizeMode is resFisheye rather than any of the vfrm
    /// stretch or crop modes.
    /// </summary>
    resFisheye = 0,
    resHelper = 1,
    resISRd1_2 = 2,
    resISRd1_4 = 3,
    vfrmStretchOrCrop = 4,
    vfrmShrink = 5,
    vfrmEnlarge = 6,
    vfrmStretch = 7
  }

  /// <summary>
  /// This has no members. Video_Rotation carries only cast ints.
  /// </summary>
  public enum SymeTixRotateMode {
  }

  public enum SymeTixSpecFilterType {
    fstVideoEncoders = 0,
    fstMPEGVideoDecoders = 1,
    fstMPEGAudioDecoders = 2
  }

  public enum SymeTixStatus {
    /// <summary>
    /// Stopped is 0, so default(SymeTixStatus) reads as stopped. Status is read-only, so values of
    /// this enum only ever come back from the component.
    /// </summary>
    VFStatus_Stopped = 0,
    VFStatus_Capturing = 1,
    VFStatus_Paused = 2
  }

  /// <summary>
  /// Values are the item indices of cbTextLogoAlign.
  /// </summary>
  public enum SymeTixTextAlign {
  }

  /// <summary>
  /// Values are the item indices of cbTextLogoAntialiasing.
  /// </summary>
  public enum SymeTixTextAntialiasingMode {
  }

  /// <summary>
  /// Values are the item indices of cbTextLogoDrawMode.
  /// </summary>
  public enum SymeTixTextDrawMode {
  }

  /// <summary>
  /// Values are the item indices of cbTextLogoEffectrMode.
  /// </summary>
  public enum SymeTixTextEffectMode {
  }

  public enum SymeTixTextFlipMode {
    vftfNone = 0,
    vftfHorizontal = 1,
    vftfVertical = 2,
    vftfHorizontalAndVertical = 3
  }

  /// <summary>
  /// Values are the item indices of cbTextLogoGradMode.
  /// </summary>
  public enum SymeTixTextGradientMode {
  }

  public enum SymeTixTextRotationMode {
    vftrDegree0 = 0,
    vftrDegree90 = 1,
    vftrDegree180 = 2,
    vftrDegree270 = 3
  }

  /// <summary>
  /// Values are the item indices of cbTextLogoShapeType.
  /// </summary>
  public enum SymeTixTextShapeType {
  }

  public enum SymeTixVideoCapAdjust {
    avcBrightness = 0, VFVideoCapAdjust_Brightness = avcBrightness,
    avcContrast = 1, VFVideoCapAdjust_Contrast = avcContrast,
    avcHue = 2, VFVideoCapAdjust_Hue = avcHue,
    avcSaturation = 3, VFVideoCapAdjust_Saturation = avcSaturation
  }

  public enum SymeTixVideoRenderer {
    VFVideoRenderer_Undefined = 0,
    /// <summary>
    /// There are three names for 1, and VFVideoRenderer_Undefined takes 0. A renderer that was
    /// never chosen therefore reads as Undefined.
    /// </summary>
    vrVR = 1, vrVideoRenderer = vrVR, VFVideoRenderer_VR = vrVR,
    vrVMR9 = 2, VFVideoRenderer_VMR9 = vrVMR9,
    vrEVR = 3, VFVideoRenderer_EVR = vrEVR,
    vrVMR7 = 4,
    vrOverlayMixer = 5
  }

  public enum SymeTixVorbisMode {
    VM_QUALITY = 0, vorbisEncQuality = VM_QUALITY,
    VM_BITRATE = 1, vorbisEncManagedBitRate = VM_BITRATE
  }

  public enum TxVFBGImageDrawMode {
    vfbgidmCenter = 0,
    vfbgidmStretch = 1,
    vfbgidmTile = 2
  }

  public enum TxVFDVCommand {
    VFDVComm_Stop = 0,
    VFDVComm_Play = 1,
    VFDVComm_Pause = 2,
    VFDVComm_FF = 3,
    VFDVComm_Rew = 4,
    VFDVComm_StepFWD = 5,
    VFDVComm_StepREV = 6
  }

  public enum TxVFDVVideoFormat {
    /// <summary>
    /// dvPAL and vfPAL are both 0, the value that default(TxVFDVVideoFormat) produces.
    /// </summary>
    dvPAL = 0, vfPAL = dvPAL,
    dvNTSC = 1, vfNTSC = dvNTSC
  }

  /// <summary>
  /// DV decoder resolutions: full, half, quarter and DC.
  /// </summary>
  public enum TxVFDVVideoResolution {
    resFull = 0, vfFull = resFull,
    resHalf = 1, vfHalf = resHalf,
    resQuarter = 2, vfQuarter = resQuarter,
    /// <summary>
    /// resDCQuarter and vfDCAM name the same value 3 despite their unrelated spellings.
    /// </summary>
    resDCQuarter = 3, vfDCAM = resDCQuarter
  }

  public enum TxVFFFMPEGOutputFormat {
    ffAVI = 0,
    ffFlashVideo = 1,
    ffMKV = 2,
    ffMOV = 3, ofMOV = ffMOV,
    ffMP4 = 4, ofMP4 = ffMP4,
    ffMPEG = 5,
    ffCustom = 6,
    ffTS = 7, ofTS = ffTS,
    /// <summary>
    /// ofPS through of3GP exist only with the of prefix. ffAVI, ffFlashVideo, ffMKV, ffMPEG and
    /// ffCustom exist only with ff.
    /// </summary>
    ofPS = 8,
    ofES = 9,
    ofMP3 = 10,
    ofAC3 = 11,
    of3GP = 12
  }

  public enum TxVFFFMPEGTVSystem {
    /// <summary>
    /// AutoDetect is 0 and has no tt alias. ttNone is 4, so "none" is not the default.
    /// </summary>
    AutoDetect = 0,
    FullPAL = 1, ttPAL = FullPAL,
    FullNTSC = 2, ttNTSC = FullNTSC,
    Film = 3, ttFilm = Film,
    ttNone = 4
  }

  /// <summary>
  /// This has no members. Audio_Effects_Equalizer and Audio_Effects_PitchScale take this type, so
  /// callers pass cast ints.
  /// </summary>
  public enum TxVFFFTSize {
  }

  public enum TxVFIPSource {
    ipsJPEG = 0,
    /// <summary>
    /// ipcMJPEG is an alias of ipsMJPEG (1). From 6 on, only ipc names exist.
    /// </summary>
    ipsMJPEG = 1, ipcMJPEG = ipsMJPEG,
    ipsRTSP = 2,
    ipsMMS = 3,
    ipsHTTP = 4,
    ipsFFMPEG = 5,
    ipcCustom = 6,
    ipcStream = 7,
    ipcMotion = 8,
    ipcNetCam = 9,
    ipcTinyCam = 10
  }

  /// <summary>
  /// Values are the item indices of cbPIPMode.
  /// </summary>
  public enum TxVFPIPMode {
  }

  /// <summary>
  /// Values are the item indices of cbWMVTVFormat.
  /// </summary>
  public enum TxVFTVSystem {
    /// <summary>
    /// vftvsNone is 0, so default(TxVFTVSystem) is the None entry.
    /// </summary>
    vftvsNone = 0,
    vftvsPAL = 1,
    vftvsNTSC = 2
  }

  public enum TxVFWMVMode {
    vfwmExternalProfile = 0,
    vfwmInternalProfileV9 = 1,
    vfwmInternalProfileV8 = 2,
    vfwmCustomSettings = 3
  }

  /// <summary>
  /// Values are the item indices of cbWMVVideoMode and cbWMVAudioMode.
  /// </summary>
  public enum TxVFWMVStreamMode {
    /// <summary>
    /// vfwsmOneVBRFile is 0. WMV_Custom_Audio_Mode and WMV_Custom_Video_Mode both use this type.
    /// </summary>
    vfwsmOneVBRFile = 0,
    vfwsmOneVBRFileAndScript = 1,
    vfwsmOneConstantBitrateFile = 2,
    vfwsmOneQualityBasedVBRFile = 3
  }

  public enum TxVP8EndUsageMode {
    EUM_CBR = 0, vp8eumCBR = EUM_CBR,
    EUM_VBR = 1, vp8eumVBR = EUM_VBR,
    EUM_CQ = 2, vp8eumCQ = EUM_CQ
  }

  public enum TxVP8QualityMode {
    /// <summary>
    /// QM_GOOD is 0 and the default. vp8qmRT spells the same 2 as QM_REALTIME.
    /// </summary>
    QM_GOOD = 0, vp8qmGood = QM_GOOD,
    QM_BEST = 1, vp8qmBest = QM_BEST,
    QM_REALTIME = 2, vp8qmRT = QM_REALTIME
  }
}
