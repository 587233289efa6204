namespace VideoCapture6AX {
  /// <summary>
  /// One member per kind of effect Audio_Effects_Add can switch on: the six the demo offers.
  /// </summary>
  public enum SymeTixAudioEffectType {
    vfaetAmplify = 0,
    vfaetEqualizer = 1,
    vfaetDynamicAmplify = 2,
    vfaetSound3D = 3,
    vfaetTrueBass = 4,
    vfaetEchoDelay = 5
  }

  /// <summary>
  /// Slots follow the chroma key radios: green, blue, then the fallback when neither is checked,
  /// which the C# demo calls vfcUserDefined and the VB.NET demo ckWhite.
  /// </summary>
  public enum SymeTixChromaColor {
    ckGreen = 0, vfcGreen = ckGreen,
    ckBlue = 1, vfcBlue = ckBlue,
    ckWhite = 2, vfcUserDefined = ckWhite
  }

  public enum SymeTixDeviceType {
    vfdtUnknown = 0,
    vfdtWebcam = 1,
    vfdtTVTuner = 2,
    vfdtDV = 3
  }

  /// <summary>
  /// Slots are the effects the demos add under ids 11 to 16: lightness, saturation, contrast,
  /// darkness, greyscale, invert. Names follow the slot, not the word: the C# demo's etBrightness
  /// is lightness (id 11) and its etGamma darkness (id 14), while the VB.NET demo's vfetBrightness
  /// is darkness (id 14) and vfetMapLuminanceRange lightness (id 11).
  /// </summary>
  public enum SymeTixEffectType {
    eftLightness = 0, etBrightness = eftLightness, vfetMapLuminanceRange = eftLightness,
    eftSaturation = 1, etSaturation = eftSaturation, vfetSaturate = eftSaturation,
    eftContrast = 2, etContrast = eftContrast, vfetContrast = eftContrast,
    eftDarkness = 3, etGamma = eftDarkness, vfetBrightness = eftDarkness,
    eftGreyScale = 4, etGreyscale = eftGreyScale, VFEffect_Greyscale = eftGreyScale,
    eftInvert = 5, etInvert = eftInvert, VFEffect_Inversion = eftInvert
  }

  /// <summary>
  /// Values follow the items of cbImageType.
  /// </summary>
  public enum SymeTixImageFormat {
    VFImage_BMPFormat = 0,
    VFImage_JPEGFormat = 1,
    VFImage_GIFFormat = 2,
    VFImage_PNGFormat = 3,
    VFImage_TIFFFormat = 4
  }

  public enum SymeTixInterleaving {
    vfiNone = 0,
    vfiCapture = 1,
    vfiFull = 2,
    vfiNoneBuffered = 3
  }

  /// <summary>
  /// Slots follow the LAME channel radios: standard stereo, joint stereo, dual channels, and mono
  /// as the fallback.
  /// </summary>
  public enum SymeTixLameChannelsMode {
    MODE_STEREO = 0, cmStandardStereo = MODE_STEREO,
    MODE_JOINT_STEREO = 1, cmJointStereo = MODE_JOINT_STEREO,
    MODE_DUAL_CHANNEL = 2, cmDualChannels = MODE_DUAL_CHANNEL,
    MODE_MONO = 3, cmMono = MODE_MONO
  }

  /// <summary>
  /// Values are the item indices of cbMode. The C# demo names some of the same slots differently;
  /// those names are aliases of the slot, for example vfmPreviewAndCapture = vfmVideoCapture.
  /// </summary>
  public enum SymeTixMode {
    vfmVideoPreview = 0, vfmPreview = vfmVideoPreview,
    vfmVideoCapture = 1, vfmPreviewAndCapture = vfmVideoCapture,
    vfmAudioPreview = 2, vfmLivePreview = vfmAudioPreview,
    vfmAudioCapture = 3, vfmCaptureOnly = vfmAudioCapture,
    vfmScreenPreview = 4,
    vfmScreenCapture = 5, vfmScreenPreviewAndCapture = vfmScreenCapture,
    vfmIPPreview = 6,
    vfmIPCapture = 7, vfmIPPreviewAndCapture = vfmIPCapture
  }

  /// <summary>
  /// Values are the item indices of cbOutputFormat. The C# demo's ofm names are aliases of the
  /// slot they share with the VB.NET demo's vf names.
  /// </summary>
  public enum SymeTixOutputFormat {
    vfAVI = 0, ofmAVI = vfAVI,
    vfAVI_OpenDML = 1, ofmMOV = vfAVI_OpenDML,
    vfASF = 2, ofmWRITER = vfASF,
    vfDV = 3, ofmDV = vfDV,
    vfACM = 4, ofmMP4 = vfACM,
    vfMP3 = 5, ofmMPEG1 = vfMP3,
    vfWMV = 6, ofmWMV = vfWMV,
    vfCustom = 7, ofmCustom = vfCustom,
    vfImageFile = 8, ofmPLAY = vfImageFile,
    vfInternalEncoder = 9, ofmMPEG2 = vfInternalEncoder,
    vfWebM = 10, ofmWebM = vfWebM,
    vfFFMPEG = 11, ofmFFMPEG = vfFFMPEG
  }

  /// <summary>
  /// Two slots: the page a settings button tries first and the one it falls back to. Each caller
  /// spells them its own way (Config/Compression, vfppMain/vfppDecoder, PropPageDialog/Output).
  /// </summary>
  public enum SymeTixPropertyPage {
    VFPropertyPage_Config = 0, vfppMain = VFPropertyPage_Config, PropPageDialog = VFPropertyPage_Config,
    VFPropertyPage_Compression = 1, vfppDecoder = VFPropertyPage_Compression, PropPageOutput = VFPropertyPage_Compression
  }

  /// <summary>
  /// Values are the item indices of cbResizeMode; the C# demo's vfrm names alias the same slots.
  /// </summary>
  public enum SymeTixResizeMode {
    resFisheye = 0, vfrmStretchOrCrop = resFisheye,
    resHelper = 1, vfrmShrink = resHelper,
    resISRd1_2 = 2, vfrmEnlarge = resISRd1_2,
    resISRd1_4 = 3, vfrmStretch = resISRd1_4
  }

  public enum SymeTixRotateMode {
    vfrDegree0 = 0,
    vfrDegree90 = 1,
    vfrDegree180 = 2,
    vfrDegree270 = 3
  }

  public enum SymeTixSpecFilterType {
    fstVideoEncoders = 0,
    fstMPEGVideoDecoders = 1,
    fstMPEGAudioDecoders = 2
  }

  public enum SymeTixStatus {
    VFStatus_Stopped = 0,
    VFStatus_Capturing = 1,
    VFStatus_Paused = 2
  }

  /// <summary>
  /// Cast from cbTextLogoAlign.SelectedIndex, so values follow the combo's item order. The same
  /// holds for the antialiasing, draw, effect, gradient and shape enums of the text logo.
  /// </summary>
  public enum SymeTixTextAlign {
    vftaLeft = 0,
    vftaCenter = 1,
    vftaRight = 2
  }

  public enum SymeTixTextAntialiasingMode {
    vftamSystemDefault = 0,
    vftamSingleBitPerPixelGridFit = 1,
    vftamSingleBitPerPixel = 2,
    vftamAntiAliasGridFit = 3,
    vftamAntiAlias = 4,
    vftamClearTypeGridFit = 5
  }

  public enum SymeTixTextDrawMode {
    vftdmDefault = 0,
    vftdmHighSpeed = 1,
    vftdmHighQuality = 2
  }

  public enum SymeTixTextEffectMode {
    vftemNone = 0,
    vftemOutline = 1,
    vftemShadow = 2,
    vftemGlow = 3
  }

  public enum SymeTixTextFlipMode {
    vftfNone = 0,
    vftfHorizontal = 1,
    vftfVertical = 2,
    vftfHorizontalAndVertical = 3
  }

  public enum SymeTixTextGradientMode {
    vftgmHorizontal = 0,
    vftgmVertical = 1,
    vftgmForwardDiagonal = 2,
    vftgmBackwardDiagonal = 3
  }

  public enum SymeTixTextRotationMode {
    vftrDegree0 = 0,
    vftrDegree90 = 1,
    vftrDegree180 = 2,
    vftrDegree270 = 3
  }

  public enum SymeTixTextShapeType {
    vftstRectangle = 0,
    vftstRoundedRectangle = 1,
    vftstEllipse = 2
  }

  public enum SymeTixVideoCapAdjust {
    avcBrightness = 0, VFVideoCapAdjust_Brightness = avcBrightness,
    avcContrast = 1, VFVideoCapAdjust_Contrast = avcContrast,
    avcHue = 2, VFVideoCapAdjust_Hue = avcHue,
    avcSaturation = 3, VFVideoCapAdjust_Saturation = avcSaturation
  }

  /// <summary>
  /// Slots follow the renderer radios VMR9, EVR, VR and the fallback when none of them is checked.
  /// The fallback, called vrVMR7, vrOverlayMixer or VFVideoRenderer_Undefined, is 0.
  /// </summary>
  public enum SymeTixVideoRenderer {
    vrVMR7 = 0, vrOverlayMixer = vrVMR7, VFVideoRenderer_Undefined = vrVMR7,
    vrVR = 1, vrVideoRenderer = vrVR, VFVideoRenderer_VR = vrVR,
    vrVMR9 = 2, VFVideoRenderer_VMR9 = vrVMR9,
    vrEVR = 3, VFVideoRenderer_EVR = vrEVR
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
    dvPAL = 0, vfPAL = dvPAL,
    dvNTSC = 1, vfNTSC = dvNTSC
  }

  /// <summary>
  /// Slots follow the DV resolution radios; the last is the fallback (DC quarter, vfDCAM).
  /// </summary>
  public enum TxVFDVVideoResolution {
    resFull = 0, vfFull = resFull,
    resHalf = 1, vfHalf = resHalf,
    resQuarter = 2, vfQuarter = resQuarter,
    resDCQuarter = 3, vfDCAM = resDCQuarter
  }

  /// <summary>
  /// Values are the item indices of cbFFOutputFormat. The two demos put different names on the same
  /// index, so the C# demo's of names alias the slot, not the like-named ff member.
  /// </summary>
  public enum TxVFFFMPEGOutputFormat {
    ffAVI = 0, ofTS = ffAVI,
    ffFlashVideo = 1, ofPS = ffFlashVideo,
    ffMKV = 2, ofES = ffMKV,
    ffMOV = 3, ofMP4 = ffMOV,
    ffMP4 = 4, ofMOV = ffMP4,
    ffMPEG = 5, ofMP3 = ffMPEG,
    ffCustom = 6, ofAC3 = ffCustom,
    ffTS = 7, of3GP = ffTS
  }

  /// <summary>
  /// Values are the item indices of cbFFConstaint.
  /// </summary>
  public enum TxVFFFMPEGTVSystem {
    AutoDetect = 0, ttNone = AutoDetect,
    FullPAL = 1, ttPAL = FullPAL,
    FullNTSC = 2, ttNTSC = FullNTSC,
    Film = 3, ttFilm = Film
  }

  public enum TxVFFFTSize {
    fft256 = 0,
    fft512 = 1,
    fft1024 = 2,
    fft2048 = 3,
    fft4096 = 4
  }

  /// <summary>
  /// Values are the item indices of cbIPCameraType; the C# demo's ipc names alias the same slots.
  /// </summary>
  public enum TxVFIPSource {
    ipsJPEG = 0, ipcCustom = ipsJPEG,
    ipsMJPEG = 1, ipcMJPEG = ipsMJPEG,
    ipsRTSP = 2, ipcStream = ipsRTSP,
    ipsMMS = 3, ipcMotion = ipsMMS,
    ipsHTTP = 4, ipcNetCam = ipsHTTP,
    ipsFFMPEG = 5, ipcTinyCam = ipsFFMPEG
  }

  /// <summary>
  /// Cast from cbPIPMode.SelectedIndex, so values follow the combo's item order.
  /// </summary>
  public enum TxVFPIPMode {
    vfpipmCustom = 0,
    vfpipmHorizontal = 1,
    vfpipmVertical = 2,
    vfpipmMosaic = 3
  }

  public enum TxVFTVSystem {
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
  /// Values are the item indices of cbWMVVideoMode.
  /// </summary>
  public enum TxVFWMVStreamMode {
    vfwsmOneVBRFile = 0,
    vfwsmOneVBRFileAndScript = 1,
    vfwsmOneConstantBitrateFile = 2,
    vfwsmOneQualityBasedVBRFile = 3
  }

  /// <summary>
  /// Values are the item indices of cbWebMVideoEndUsageMode. The demos order the same words
  /// differently, so aliases follow the index: vp8eumCQ = EUM_CBR, vp8eumCBR = EUM_VBR,
  /// vp8eumVBR = EUM_CQ.
  /// </summary>
  public enum TxVP8EndUsageMode {
    EUM_CBR = 0, vp8eumCQ = EUM_CBR,
    EUM_VBR = 1, vp8eumCBR = EUM_VBR,
    EUM_CQ = 2, vp8eumVBR = EUM_CQ
  }

  /// <summary>
  /// Values are the item indices of cbWebMVideoQuality; as with the end-usage mode, aliases follow
  /// the index, so vp8qmBest = QM_GOOD and vp8qmGood = QM_BEST.
  /// </summary>
  public enum TxVP8QualityMode {
    QM_GOOD = 0, vp8qmBest = QM_GOOD,
    QM_BEST = 1, vp8qmGood = QM_BEST,
    QM_REALTIME = 2, vp8qmRT = QM_REALTIME
  }
}
