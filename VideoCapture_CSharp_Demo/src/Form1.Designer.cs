using System.Drawing;
using System.Windows.Forms;

namespace VideoCapture_CSharp_Demo
{
   partial class Form1 {
      private System.ComponentModel.IContainer components = null;

      protected override void Dispose(bool disposing)
      {
         if (disposing && (components != null))
         {
            components.Dispose();
         }
         base.Dispose(disposing);
      }

      #region Windows Form Designer generated code

      private void InitializeComponent()
      {
         this.VideoCapture1 = new AxVideoCapture6AX.AxSymeTixVideoCapture6();
         this.btStart = new Button();
         this.mmLog = new TextBox();
         this.fontDialog1 = new FontDialog();
         this.tabControl1 = new TabControl();
         this.tabPage1 = new TabPage();
         this.groupBox1 = new GroupBox();
         this.groupBox2 = new GroupBox();
         this.groupBox3 = new GroupBox();
         this.groupBox4 = new GroupBox();
         this.tabPage2 = new TabPage();
         this.groupBox5 = new GroupBox();
         this.groupBox6 = new GroupBox();
         this.tabPage3 = new TabPage();
         this.groupBox7 = new GroupBox();
         this.groupBox8 = new GroupBox();
         this.groupBox9 = new GroupBox();
         this.groupBox10 = new GroupBox();
         this.groupBox11 = new GroupBox();
         this.groupBox12 = new GroupBox();
         this.groupBox13 = new GroupBox();
         this.tabPage4 = new TabPage();
         this.groupBox14 = new GroupBox();
         this.groupBox15 = new GroupBox();
         this.groupBox16 = new GroupBox();
         this.tabPage5 = new TabPage();
         this.groupBox17 = new GroupBox();
         this.groupBox18 = new GroupBox();
         this.groupBox19 = new GroupBox();
         this.groupBox20 = new GroupBox();
         this.tabPage6 = new TabPage();
         this.groupBox21 = new GroupBox();
         this.groupBox22 = new GroupBox();
         this.tabPage7 = new TabPage();
         this.groupBox23 = new GroupBox();
         this.groupBox24 = new GroupBox();
         this.groupBox25 = new GroupBox();
         this.tabPage8 = new TabPage();
         this.groupBox26 = new GroupBox();
         this.groupBox27 = new GroupBox();
         this.groupBox28 = new GroupBox();
         this.tabPage9 = new TabPage();
         this.groupBox29 = new GroupBox();
         this.groupBox30 = new GroupBox();
         this.tabPage10 = new TabPage();
         this.groupBox31 = new GroupBox();
         this.groupBox32 = new GroupBox();
         this.groupBox33 = new GroupBox();
         this.groupBox34 = new GroupBox();
         this.tabPage11 = new TabPage();
         this.groupBox35 = new GroupBox();
         this.groupBox36 = new GroupBox();
         this.groupBox37 = new GroupBox();
         this.groupBox38 = new GroupBox();
         this.groupBox39 = new GroupBox();
         this.groupBox40 = new GroupBox();
         this.groupBox41 = new GroupBox();
         this.tabPage12 = new TabPage();
         this.groupBox42 = new GroupBox();
         this.groupBox43 = new GroupBox();
         this.tabPage13 = new TabPage();
         this.groupBox44 = new GroupBox();
         this.groupBox45 = new GroupBox();
         this.groupBox46 = new GroupBox();
         this.groupBox47 = new GroupBox();
         this.groupBox48 = new GroupBox();
         this.groupBox49 = new GroupBox();
         this.label1 = new Label();
         this.cbMode = new ComboBox();
         this.cbDebugMode = new CheckBox();
         this.label2 = new Label();
         this.cbVideoInputDevice = new ComboBox();
         this.label3 = new Label();
         this.cbFramerate = new ComboBox();
         this.cbUseBestVideoInputFormat = new CheckBox();
         this.cbCrossBarAvailable = new CheckBox();
         this.rbCrossbarSimple = new RadioButton();
         this.rbCrossbarAdvanced = new RadioButton();
         this.label4 = new Label();
         this.cbCrossbarVideoInput = new ComboBox();
         this.label5 = new Label();
         this.cbAudioInputDevice = new ComboBox();
         this.label6 = new Label();
         this.cbAudioInputFormat = new ComboBox();
         this.label7 = new Label();
         this.cbAudioInputLine = new ComboBox();
         this.label8 = new Label();
         this.cbAudioOutputDevice = new ComboBox();
         this.cbUseAudioInputFromVideoCaptureDevice = new CheckBox();
         this.cbUseBestAudioInputFormat = new CheckBox();
         this.cbRecordAudio = new CheckBox();
         this.cbPlayAudio = new CheckBox();
         this.cbVUMeters = new CheckBox();
         this.label9 = new Label();
         this.edScreenFrameRate = new TextBox();
         this.rbScreenFullScreen = new RadioButton();
         this.rbScreenCustomArea = new RadioButton();
         this.label10 = new Label();
         this.edScreenLeft = new TextBox();
         this.label11 = new Label();
         this.edScreenTop = new TextBox();
         this.label12 = new Label();
         this.edScreenRight = new TextBox();
         this.label13 = new Label();
         this.edScreenBottom = new TextBox();
         this.label14 = new Label();
         this.cbScreenCaptureDisplayIndex = new ComboBox();
         this.cbScreenCapture_GrabMouseCursor = new CheckBox();
         this.label15 = new Label();
         this.edIPUrl = new TextBox();
         this.label16 = new Label();
         this.cbIPCameraType = new ComboBox();
         this.label17 = new Label();
         this.edIPLogin = new TextBox();
         this.label18 = new Label();
         this.edIPPassword = new TextBox();
         this.label19 = new Label();
         this.edIPWidth = new TextBox();
         this.label20 = new Label();
         this.edIPHeight = new TextBox();
         this.cbIPAudioCapture = new CheckBox();
         this.cbIPFFMPEGDecoding = new CheckBox();
         this.label21 = new Label();
         this.cbOutputFormat = new ComboBox();
         this.label22 = new Label();
         this.edOutput = new TextBox();
         this.label23 = new Label();
         this.cbVideoCodecs = new ComboBox();
         this.label24 = new Label();
         this.cbAudioCodecs = new ComboBox();
         this.label25 = new Label();
         this.cbChannels = new ComboBox();
         this.label26 = new Label();
         this.cbBPS = new ComboBox();
         this.label27 = new Label();
         this.cbSampleRate = new ComboBox();
         this.cbUseLameInAVI = new CheckBox();
         this.cbUncVideo = new CheckBox();
         this.cbDecodeToRGB = new CheckBox();
         this.cbUncAudio = new CheckBox();
         this.label28 = new Label();
         this.cbAudioCodecs2 = new ComboBox();
         this.label29 = new Label();
         this.cbChannels2 = new ComboBox();
         this.label30 = new Label();
         this.cbBPS2 = new ComboBox();
         this.label31 = new Label();
         this.cbSampleRate2 = new ComboBox();
         this.label32 = new Label();
         this.cbDVChannels = new ComboBox();
         this.label33 = new Label();
         this.cbDVSampleRate = new ComboBox();
         this.rbDVPAL = new RadioButton();
         this.rbDVNTSC = new RadioButton();
         this.rbDVType1 = new RadioButton();
         this.rbDVType2 = new RadioButton();
         this.label34 = new Label();
         this.cbMPEGEncoder = new ComboBox();
         this.rbCustomUseVideoCodecsCat = new RadioButton();
         this.label35 = new Label();
         this.cbCustomVideoCodecs = new ComboBox();
         this.rbCustomUseVideoDSFiltersCat = new RadioButton();
         this.label36 = new Label();
         this.cbCustomDSFilterV = new ComboBox();
         this.rbCustomUseAudioCodecsCat = new RadioButton();
         this.label37 = new Label();
         this.cbCustomAudioCodecs = new ComboBox();
         this.rbCustomUseAudioDSFiltersCat = new RadioButton();
         this.label38 = new Label();
         this.cbCustomDSFilterA = new ComboBox();
         this.label39 = new Label();
         this.cbCustomMuxer = new ComboBox();
         this.cbCustomMuxFilterIsEncoder = new CheckBox();
         this.cbUseSpecialFilewriter = new CheckBox();
         this.label40 = new Label();
         this.cbCustomFilewriter = new ComboBox();
         this.label41 = new Label();
         this.cbLameCBRBitrate = new ComboBox();
         this.label42 = new Label();
         this.cbLameVBRMin = new ComboBox();
         this.label43 = new Label();
         this.cbLameVBRMax = new ComboBox();
         this.label44 = new Label();
         this.cbLameSampleRate = new ComboBox();
         this.label45 = new Label();
         this.tbLameVBRQuality = new TrackBar();
         this.label46 = new Label();
         this.tbLameEncodingQuality = new TrackBar();
         this.rbLameCBR = new RadioButton();
         this.rbLameVBR = new RadioButton();
         this.rbLameStandardStereo = new RadioButton();
         this.rbLameJointStereo = new RadioButton();
         this.rbLameDualChannels = new RadioButton();
         this.rbLameMono = new RadioButton();
         this.cbLameCopyright = new CheckBox();
         this.cbLameOriginal = new CheckBox();
         this.cbLameCRCProtected = new CheckBox();
         this.cbLameForceMono = new CheckBox();
         this.cbLameStrictlyEnforceVBRMinBitrate = new CheckBox();
         this.cbLameVoiceEncodingMode = new CheckBox();
         this.cbLameKeepAllFrequences = new CheckBox();
         this.cbLameStrictISOCompilance = new CheckBox();
         this.cbLameDisableShortBlocks = new CheckBox();
         this.cbLameEnableXingVBRTag = new CheckBox();
         this.cbLameModeFixed = new CheckBox();
         this.label47 = new Label();
         this.edWebMVideoBitrate = new TextBox();
         this.label48 = new Label();
         this.edWebMVideoThreadCount = new TextBox();
         this.label49 = new Label();
         this.cbWebMVideoEndUsageMode = new ComboBox();
         this.label50 = new Label();
         this.cbWebMVideoQuality = new ComboBox();
         this.rbWebMAudioQuality = new RadioButton();
         this.rbWebMAudioBitrate = new RadioButton();
         this.label51 = new Label();
         this.edWebMAudioQuality = new TextBox();
         this.label52 = new Label();
         this.cbWebMAudioMinimum = new ComboBox();
         this.label53 = new Label();
         this.cbWebMAudioAverage = new ComboBox();
         this.label54 = new Label();
         this.cbWebMAudioMaximum = new ComboBox();
         this.label55 = new Label();
         this.cbFFOutputFormat = new ComboBox();
         this.label56 = new Label();
         this.cbFFAspectRatio = new ComboBox();
         this.label57 = new Label();
         this.cbFFConstaint = new ComboBox();
         this.label58 = new Label();
         this.edFFVideoWidth = new TextBox();
         this.label59 = new Label();
         this.edFFVideoHeight = new TextBox();
         this.label60 = new Label();
         this.edFFTargetBitrate = new TextBox();
         this.label61 = new Label();
         this.edFFVideoBitrateMax = new TextBox();
         this.label62 = new Label();
         this.edFFVideoBitrateMin = new TextBox();
         this.label63 = new Label();
         this.edFFVBVBufferSize = new TextBox();
         this.label64 = new Label();
         this.cbFFAudioChannels = new ComboBox();
         this.label65 = new Label();
         this.cbFFAudioSampleRate = new ComboBox();
         this.label66 = new Label();
         this.cbFFAudioBitrate = new ComboBox();
         this.cbFFVideoInterlace = new CheckBox();
         this.rbWMVInternal9 = new RadioButton();
         this.label67 = new Label();
         this.cbWMVInternalProfile9 = new ComboBox();
         this.rbWMVInternal8 = new RadioButton();
         this.label68 = new Label();
         this.cbWMVInternalProfile8 = new ComboBox();
         this.rbWMVExternal = new RadioButton();
         this.label69 = new Label();
         this.edWMVProfile = new TextBox();
         this.rbWMVCustom = new RadioButton();
         this.cbWMVAudioEnabled = new CheckBox();
         this.label70 = new Label();
         this.cbWMVAudioMode = new ComboBox();
         this.label71 = new Label();
         this.cbWMVAudioCodec = new ComboBox();
         this.label72 = new Label();
         this.cbWMVAudioFormat = new ComboBox();
         this.label73 = new Label();
         this.edWMVAudioPeakBitrate = new TextBox();
         this.cbWMVVideoEnabled = new CheckBox();
         this.label74 = new Label();
         this.cbWMVVideoMode = new ComboBox();
         this.label75 = new Label();
         this.cbWMVVideoCodec = new ComboBox();
         this.label76 = new Label();
         this.edWMVVideoBitrate = new TextBox();
         this.label77 = new Label();
         this.edWMVVideoPeakBitrate = new TextBox();
         this.label78 = new Label();
         this.edWMVVideoQuality = new TextBox();
         this.cbWMVSizeSameAsInput = new CheckBox();
         this.label79 = new Label();
         this.edWMVWidth = new TextBox();
         this.label80 = new Label();
         this.edWMVHeight = new TextBox();
         this.label81 = new Label();
         this.edWMVFrameRate = new TextBox();
         this.label82 = new Label();
         this.edWMVKeyFrameInterval = new TextBox();
         this.label83 = new Label();
         this.cbWMVTVFormat = new ComboBox();
         this.cbEffects = new CheckBox();
         this.label84 = new Label();
         this.tbLightness = new TrackBar();
         this.label85 = new Label();
         this.tbSaturation = new TrackBar();
         this.label86 = new Label();
         this.tbContrast = new TrackBar();
         this.label87 = new Label();
         this.tbDarkness = new TrackBar();
         this.cbGreyscale = new CheckBox();
         this.cbInvert = new CheckBox();
         this.cbDeinterlace = new CheckBox();
         this.rbDeintBlendEnabled = new RadioButton();
         this.label88 = new Label();
         this.edDeintBlendThreshold1 = new TextBox();
         this.label89 = new Label();
         this.edDeintBlendThreshold2 = new TextBox();
         this.label90 = new Label();
         this.edDeintBlendConstants1 = new TextBox();
         this.label91 = new Label();
         this.edDeintBlendConstants2 = new TextBox();
         this.rbDeintCAVTEnabled = new RadioButton();
         this.label92 = new Label();
         this.edDeintCAVTThreshold = new TextBox();
         this.rbDeintTriangleEnabled = new RadioButton();
         this.label93 = new Label();
         this.edDeintTriangleWeight = new TextBox();
         this.cbDenoise = new CheckBox();
         this.rbDenoiseCAST = new RadioButton();
         this.rbDenoiseMosquito = new RadioButton();
         this.cbGraphicLogo = new CheckBox();
         this.label94 = new Label();
         this.edGraphicLogoFilename = new TextBox();
         this.label95 = new Label();
         this.edGraphicLogoLeft = new TextBox();
         this.label96 = new Label();
         this.edGraphicLogoTop = new TextBox();
         this.cbGraphicLogoShowAlways = new CheckBox();
         this.label97 = new Label();
         this.edGraphicLogoStartTime = new TextBox();
         this.label98 = new Label();
         this.edGraphicLogoStopTime = new TextBox();
         this.label99 = new Label();
         this.tbGraphicLogoTransp = new TrackBar();
         this.cbGraphicLogoUseColorKey = new CheckBox();
         this.label100 = new Label();
         this.pnGraphicLogoColorKey = new Panel();
         this.cbChromaKeyEnabled = new CheckBox();
         this.label101 = new Label();
         this.tbChromaKeyContrastLow = new TrackBar();
         this.label102 = new Label();
         this.tbChromaKeyContrastHigh = new TrackBar();
         this.label103 = new Label();
         this.edChromaKeyImage = new TextBox();
         this.rbChromaKeyGreen = new RadioButton();
         this.rbChromaKeyBlue = new RadioButton();
         this.rbChromaKeyUserDefined = new RadioButton();
         this.cbTextLogo = new CheckBox();
         this.label104 = new Label();
         this.edTextLogo = new TextBox();
         this.label105 = new Label();
         this.edTextLogoLeft = new TextBox();
         this.label106 = new Label();
         this.edTextLogoTop = new TextBox();
         this.cbTextLogoTranspBG = new CheckBox();
         this.label107 = new Label();
         this.pnTextLogoBGColor = new Panel();
         this.cbTextLogoVertical = new CheckBox();
         this.cbTextLogoRightToLeft = new CheckBox();
         this.label108 = new Label();
         this.cbTextLogoAlign = new ComboBox();
         this.label109 = new Label();
         this.cbTextLogoAntialiasing = new ComboBox();
         this.label110 = new Label();
         this.cbTextLogoDrawMode = new ComboBox();
         this.cbTextLogoUseRect = new CheckBox();
         this.label111 = new Label();
         this.edTextLogoWidth = new TextBox();
         this.label112 = new Label();
         this.edTextLogoHeight = new TextBox();
         this.label113 = new Label();
         this.tbTextLogoTransp = new TrackBar();
         this.rbTextLogoDegree0 = new RadioButton();
         this.rbTextLogoDegree90 = new RadioButton();
         this.rbTextLogoDegree180 = new RadioButton();
         this.rbTextLogoDegree270 = new RadioButton();
         this.rbTextLogoFlipNone = new RadioButton();
         this.rbTextLogoFlipX = new RadioButton();
         this.rbTextLogoFlipY = new RadioButton();
         this.rbTextLogoFlipXY = new RadioButton();
         this.cbTextLogoGradientEnabled = new CheckBox();
         this.label114 = new Label();
         this.cbTextLogoGradMode = new ComboBox();
         this.label115 = new Label();
         this.pnTextLogoGradColor1 = new Panel();
         this.label116 = new Label();
         this.pnTextLogoGradColor2 = new Panel();
         this.label117 = new Label();
         this.cbTextLogoEffectrMode = new ComboBox();
         this.label118 = new Label();
         this.pnTextLogoInnerColor = new Panel();
         this.label119 = new Label();
         this.pnTextLogoOuterColor = new Panel();
         this.label120 = new Label();
         this.edTextLogoInnerSize = new TextBox();
         this.label121 = new Label();
         this.edTextLogoOuterSize = new TextBox();
         this.cbTextLogoShapeEnabled = new CheckBox();
         this.label122 = new Label();
         this.cbTextLogoShapeType = new ComboBox();
         this.label123 = new Label();
         this.edTextLogoShapeLeft = new TextBox();
         this.label124 = new Label();
         this.edTextLogoShapeTop = new TextBox();
         this.label125 = new Label();
         this.edTextLogoShapeWidth = new TextBox();
         this.label126 = new Label();
         this.edTextLogoShapeHeight = new TextBox();
         this.label127 = new Label();
         this.pnTextLogoShapeColor = new Panel();
         this.btTextLogoUpdateParams = new Button();
         this.rbVMR9 = new RadioButton();
         this.rbEVR = new RadioButton();
         this.rbVR = new RadioButton();
         this.rbOverlayMixer = new RadioButton();
         this.cbStretch = new CheckBox();
         this.cbDeinterlaceUseDefault = new CheckBox();
         this.label128 = new Label();
         this.cbDeinterlaceModes = new ComboBox();
         this.label129 = new Label();
         this.cbPIPMode = new ComboBox();
         this.cbUseAdditionalScreens = new CheckBox();
         this.pnScreen1 = new Panel();
         this.pnScreen2 = new Panel();
         this.pnScreen3 = new Panel();
         this.cbResize = new CheckBox();
         this.label130 = new Label();
         this.edResizeWidth = new TextBox();
         this.label131 = new Label();
         this.edResizeHeight = new TextBox();
         this.label132 = new Label();
         this.cbResizeMode = new ComboBox();
         this.cbResizeLetterbox = new CheckBox();
         this.cbCrop = new CheckBox();
         this.label133 = new Label();
         this.edCropLeft = new TextBox();
         this.label134 = new Label();
         this.edCropTop = new TextBox();
         this.label135 = new Label();
         this.edCropRight = new TextBox();
         this.label136 = new Label();
         this.edCropBottom = new TextBox();
         this.label137 = new Label();
         this.cbMPEGVideoDecoder = new ComboBox();
         this.label138 = new Label();
         this.cbMPEGAudioDecoder = new ComboBox();
         this.rbDVResFull = new RadioButton();
         this.rbDVResHalf = new RadioButton();
         this.rbDVResQuarter = new RadioButton();
         this.rbDVResDCAM = new RadioButton();
         this.cbNetworkStreaming = new CheckBox();
         this.rbNetworkStreamingUseMainWMVSettings = new RadioButton();
         this.rbNetworkStreamingUseExternalProfile = new RadioButton();
         this.label139 = new Label();
         this.edNetworkStreamingWMVProfile = new TextBox();
         this.label140 = new Label();
         this.edMaximumClients = new TextBox();
         this.label141 = new Label();
         this.edNetworkPort = new TextBox();
         this.cbNetworkStreamingAudioEnabled = new CheckBox();
         this.label142 = new Label();
         this.edNetworkURL = new TextBox();
         this.cbMotDetEnabled = new CheckBox();
         this.cbCompareRed = new CheckBox();
         this.cbCompareGreen = new CheckBox();
         this.cbCompareBlue = new CheckBox();
         this.cbCompareGreyscale = new CheckBox();
         this.cbMotDetHLEnabled = new CheckBox();
         this.label143 = new Label();
         this.cbMotDetHLColor = new ComboBox();
         this.label144 = new Label();
         this.tbMotDetHLThreshold = new TrackBar();
         this.label145 = new Label();
         this.edMotDetFrameInterval = new TextBox();
         this.label146 = new Label();
         this.edMotDetMatrixWidth = new TextBox();
         this.label147 = new Label();
         this.edMotDetMatrixHeight = new TextBox();
         this.cbMotDetDropFramesEnabled = new CheckBox();
         this.label148 = new Label();
         this.tbMotDetDropFramesThreshold = new TrackBar();
         this.btMotDetUpdateSettings = new Button();
         this.cbAudioEffectsEnabled = new CheckBox();
         this.cbAudAmplifyEnabled = new CheckBox();
         this.label149 = new Label();
         this.tbAudAmplifyAmp = new TrackBar();
         this.cbAudDynamicAmplifyEnabled = new CheckBox();
         this.label150 = new Label();
         this.tbAudDynAmp = new TrackBar();
         this.label151 = new Label();
         this.tbAudAttack = new TrackBar();
         this.label152 = new Label();
         this.tbAudRelease = new TrackBar();
         this.cbAudSound3DEnabled = new CheckBox();
         this.label153 = new Label();
         this.tbAud3DSound = new TrackBar();
         this.cbAudTrueBassEnabled = new CheckBox();
         this.label154 = new Label();
         this.tbAudTrueBass = new TrackBar();
         this.cbAudEqualizerEnabled = new CheckBox();
         this.label155 = new Label();
         this.tbAudEq0 = new TrackBar();
         this.label156 = new Label();
         this.tbAudEq1 = new TrackBar();
         this.label157 = new Label();
         this.tbAudEq2 = new TrackBar();
         this.label158 = new Label();
         this.tbAudEq3 = new TrackBar();
         this.label159 = new Label();
         this.tbAudEq4 = new TrackBar();
         this.label160 = new Label();
         this.tbAudEq5 = new TrackBar();
         this.label161 = new Label();
         this.tbAudEq6 = new TrackBar();
         this.label162 = new Label();
         this.tbAudEq7 = new TrackBar();
         this.label163 = new Label();
         this.tbAudEq8 = new TrackBar();
         this.label164 = new Label();
         this.tbAudEq9 = new TrackBar();
         this.cbAudEchoEnabled = new CheckBox();
         this.label165 = new Label();
         this.tbAudDelay = new TrackBar();
         this.label166 = new Label();
         this.tbAudDelayGain = new TrackBar();
         this.label167 = new Label();
         this.edAudNumEchos = new TextBox();
         this.cbAudEchoHighPass = new CheckBox();
         this.cbAudKillMain = new CheckBox();
         ((System.ComponentModel.ISupportInitialize)(this.VideoCapture1)).BeginInit();
         this.tabControl1.SuspendLayout();
         this.SuspendLayout();
         // 
         // VideoCapture1
         // 
         this.VideoCapture1.Location = new Point(730, 12);
         this.VideoCapture1.Name = "VideoCapture1";
         this.VideoCapture1.Size = new Size(320, 240);
         // 
         // btStart
         // 
         this.btStart.Location = new Point(730, 264);
         this.btStart.Name = "btStart";
         this.btStart.Size = new Size(100, 25);
         this.btStart.Text = "Start";
         this.btStart.Click += new System.EventHandler(this.btStart_Click);
         // 
         // mmLog
         // 
         this.mmLog.Location = new Point(730, 300);
         this.mmLog.Multiline = true;
         this.mmLog.Name = "mmLog";
         this.mmLog.ScrollBars = ScrollBars.Vertical;
         this.mmLog.Size = new Size(320, 365);
         // 
         // fontDialog1
         // 
         this.fontDialog1.ShowColor = true;
         // 
         // tabControl1
         // 
         this.tabControl1.Controls.AddRange(new Control[] {
            this.tabPage1,
            this.tabPage2,
            this.tabPage3,
            this.tabPage4,
            this.tabPage5,
            this.tabPage6,
            this.tabPage7,
            this.tabPage8,
            this.tabPage9,
            this.tabPage10,
            this.tabPage11,
            this.tabPage12,
            this.tabPage13});
         this.tabControl1.Location = new Point(12, 12);
         this.tabControl1.Name = "tabControl1";
         this.tabControl1.SelectedIndex = 0;
         this.tabControl1.Size = new Size(706, 653);
         // 
         // tabPage1
         // 
         this.tabPage1.Controls.AddRange(new Control[] {
            this.groupBox1,
            this.groupBox2,
            this.groupBox3,
            this.groupBox4});
         this.tabPage1.Name = "tabPage1";
         this.tabPage1.Text = "Source";
         // 
         // groupBox1
         // 
         this.groupBox1.Controls.AddRange(new Control[] {
            this.label1,
            this.cbMode,
            this.cbDebugMode});
         this.groupBox1.Location = new Point(6, 6);
         this.groupBox1.Name = "groupBox1";
         this.groupBox1.Size = new Size(340, 80);
         this.groupBox1.Text = "Mode";
         this.label1.Location = new Point(8, 23);
         this.label1.Text = "Mode";
         this.cbMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbMode.Items.AddRange(new object[] { "Preview", "Preview and capture", "Live preview", "Capture only", "Screen preview", "Screen preview and capture", "IP camera preview", "IP camera preview and capture" });
         this.cbMode.Location = new Point(128, 20);
         this.cbMode.Name = "cbMode";
         this.cbMode.Size = new Size(200, 21);
         this.cbDebugMode.AutoSize = true;
         this.cbDebugMode.Location = new Point(8, 47);
         this.cbDebugMode.Name = "cbDebugMode";
         this.cbDebugMode.Text = "Debug mode";
         // 
         // groupBox2
         // 
         this.groupBox2.Controls.AddRange(new Control[] {
            this.label2,
            this.cbVideoInputDevice,
            this.label3,
            this.cbFramerate,
            this.cbUseBestVideoInputFormat});
         this.groupBox2.Location = new Point(6, 92);
         this.groupBox2.Name = "groupBox2";
         this.groupBox2.Size = new Size(340, 107);
         this.groupBox2.Text = "Video input";
         this.label2.Location = new Point(8, 23);
         this.label2.Text = "Video device";
         this.cbVideoInputDevice.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbVideoInputDevice.Location = new Point(128, 20);
         this.cbVideoInputDevice.Name = "cbVideoInputDevice";
         this.cbVideoInputDevice.Size = new Size(200, 21);
         this.label3.Location = new Point(8, 50);
         this.label3.Text = "Frame rate";
         this.cbFramerate.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbFramerate.Location = new Point(128, 47);
         this.cbFramerate.Name = "cbFramerate";
         this.cbFramerate.Size = new Size(200, 21);
         this.cbUseBestVideoInputFormat.AutoSize = true;
         this.cbUseBestVideoInputFormat.Location = new Point(8, 74);
         this.cbUseBestVideoInputFormat.Name = "cbUseBestVideoInputFormat";
         this.cbUseBestVideoInputFormat.Text = "Use best video input format";
         // 
         // groupBox3
         // 
         this.groupBox3.Controls.AddRange(new Control[] {
            this.cbCrossBarAvailable,
            this.rbCrossbarSimple,
            this.rbCrossbarAdvanced,
            this.label4,
            this.cbCrossbarVideoInput});
         this.groupBox3.Location = new Point(6, 205);
         this.groupBox3.Name = "groupBox3";
         this.groupBox3.Size = new Size(340, 134);
         this.groupBox3.Text = "Crossbar";
         this.cbCrossBarAvailable.AutoSize = true;
         this.cbCrossBarAvailable.Location = new Point(8, 20);
         this.cbCrossBarAvailable.Name = "cbCrossBarAvailable";
         this.cbCrossBarAvailable.Text = "Crossbar available";
         this.rbCrossbarSimple.AutoSize = true;
         this.rbCrossbarSimple.Checked = true;
         this.rbCrossbarSimple.Location = new Point(8, 47);
         this.rbCrossbarSimple.Name = "rbCrossbarSimple";
         this.rbCrossbarSimple.Text = "Simple";
         this.rbCrossbarAdvanced.AutoSize = true;
         this.rbCrossbarAdvanced.Location = new Point(8, 74);
         this.rbCrossbarAdvanced.Name = "rbCrossbarAdvanced";
         this.rbCrossbarAdvanced.Text = "Advanced";
         this.label4.Location = new Point(8, 104);
         this.label4.Text = "Video input";
         this.cbCrossbarVideoInput.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCrossbarVideoInput.Location = new Point(128, 101);
         this.cbCrossbarVideoInput.Name = "cbCrossbarVideoInput";
         this.cbCrossbarVideoInput.Size = new Size(200, 21);
         // 
         // groupBox4
         // 
         this.groupBox4.Controls.AddRange(new Control[] {
            this.label5,
            this.cbAudioInputDevice,
            this.label6,
            this.cbAudioInputFormat,
            this.label7,
            this.cbAudioInputLine,
            this.label8,
            this.cbAudioOutputDevice,
            this.cbUseAudioInputFromVideoCaptureDevice,
            this.cbUseBestAudioInputFormat,
            this.cbRecordAudio,
            this.cbPlayAudio,
            this.cbVUMeters});
         this.groupBox4.Location = new Point(352, 6);
         this.groupBox4.Name = "groupBox4";
         this.groupBox4.Size = new Size(340, 269);
         this.groupBox4.Text = "Audio input and output";
         this.label5.Location = new Point(8, 23);
         this.label5.Text = "Audio device";
         this.cbAudioInputDevice.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbAudioInputDevice.Location = new Point(128, 20);
         this.cbAudioInputDevice.Name = "cbAudioInputDevice";
         this.cbAudioInputDevice.Size = new Size(200, 21);
         this.label6.Location = new Point(8, 50);
         this.label6.Text = "Audio format";
         this.cbAudioInputFormat.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbAudioInputFormat.Location = new Point(128, 47);
         this.cbAudioInputFormat.Name = "cbAudioInputFormat";
         this.cbAudioInputFormat.Size = new Size(200, 21);
         this.label7.Location = new Point(8, 77);
         this.label7.Text = "Audio line";
         this.cbAudioInputLine.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbAudioInputLine.Location = new Point(128, 74);
         this.cbAudioInputLine.Name = "cbAudioInputLine";
         this.cbAudioInputLine.Size = new Size(200, 21);
         this.label8.Location = new Point(8, 104);
         this.label8.Text = "Audio output";
         this.cbAudioOutputDevice.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbAudioOutputDevice.Location = new Point(128, 101);
         this.cbAudioOutputDevice.Name = "cbAudioOutputDevice";
         this.cbAudioOutputDevice.Size = new Size(200, 21);
         this.cbUseAudioInputFromVideoCaptureDevice.AutoSize = true;
         this.cbUseAudioInputFromVideoCaptureDevice.Location = new Point(8, 128);
         this.cbUseAudioInputFromVideoCaptureDevice.Name = "cbUseAudioInputFromVideoCaptureDevice";
         this.cbUseAudioInputFromVideoCaptureDevice.Text = "Use audio from video capture device";
         this.cbUseBestAudioInputFormat.AutoSize = true;
         this.cbUseBestAudioInputFormat.Location = new Point(8, 155);
         this.cbUseBestAudioInputFormat.Name = "cbUseBestAudioInputFormat";
         this.cbUseBestAudioInputFormat.Text = "Use best audio input format";
         this.cbRecordAudio.AutoSize = true;
         this.cbRecordAudio.Checked = true;
         this.cbRecordAudio.Location = new Point(8, 182);
         this.cbRecordAudio.Name = "cbRecordAudio";
         this.cbRecordAudio.Text = "Record audio";
         this.cbPlayAudio.AutoSize = true;
         this.cbPlayAudio.Checked = true;
         this.cbPlayAudio.Location = new Point(8, 209);
         this.cbPlayAudio.Name = "cbPlayAudio";
         this.cbPlayAudio.Text = "Play audio";
         this.cbVUMeters.AutoSize = true;
         this.cbVUMeters.Location = new Point(8, 236);
         this.cbVUMeters.Name = "cbVUMeters";
         this.cbVUMeters.Text = "VU meters";
         // 
         // tabPage2
         // 
         this.tabPage2.Controls.AddRange(new Control[] {
            this.groupBox5,
            this.groupBox6});
         this.tabPage2.Name = "tabPage2";
         this.tabPage2.Text = "Screen, IP camera";
         // 
         // groupBox5
         // 
         this.groupBox5.Controls.AddRange(new Control[] {
            this.label9,
            this.edScreenFrameRate,
            this.rbScreenFullScreen,
            this.rbScreenCustomArea,
            this.label10,
            this.edScreenLeft,
            this.label11,
            this.edScreenTop,
            this.label12,
            this.edScreenRight,
            this.label13,
            this.edScreenBottom,
            this.label14,
            this.cbScreenCaptureDisplayIndex,
            this.cbScreenCapture_GrabMouseCursor});
         this.groupBox5.Location = new Point(6, 6);
         this.groupBox5.Name = "groupBox5";
         this.groupBox5.Size = new Size(340, 269);
         this.groupBox5.Text = "Screen capture";
         this.label9.Location = new Point(8, 23);
         this.label9.Text = "Frame rate";
         this.edScreenFrameRate.Location = new Point(128, 20);
         this.edScreenFrameRate.Name = "edScreenFrameRate";
         this.edScreenFrameRate.Text = "5";
         this.rbScreenFullScreen.AutoSize = true;
         this.rbScreenFullScreen.Checked = true;
         this.rbScreenFullScreen.Location = new Point(8, 47);
         this.rbScreenFullScreen.Name = "rbScreenFullScreen";
         this.rbScreenFullScreen.Text = "Full screen";
         this.rbScreenCustomArea.AutoSize = true;
         this.rbScreenCustomArea.Location = new Point(8, 74);
         this.rbScreenCustomArea.Name = "rbScreenCustomArea";
         this.rbScreenCustomArea.Text = "Area below";
         this.label10.Location = new Point(8, 104);
         this.label10.Text = "Left";
         this.edScreenLeft.Location = new Point(128, 101);
         this.edScreenLeft.Name = "edScreenLeft";
         this.edScreenLeft.Text = "0";
         this.label11.Location = new Point(8, 131);
         this.label11.Text = "Top";
         this.edScreenTop.Location = new Point(128, 128);
         this.edScreenTop.Name = "edScreenTop";
         this.edScreenTop.Text = "0";
         this.label12.Location = new Point(8, 158);
         this.label12.Text = "Right";
         this.edScreenRight.Location = new Point(128, 155);
         this.edScreenRight.Name = "edScreenRight";
         this.edScreenRight.Text = "640";
         this.label13.Location = new Point(8, 185);
         this.label13.Text = "Bottom";
         this.edScreenBottom.Location = new Point(128, 182);
         this.edScreenBottom.Name = "edScreenBottom";
         this.edScreenBottom.Text = "480";
         this.label14.Location = new Point(8, 212);
         this.label14.Text = "Display index";
         this.cbScreenCaptureDisplayIndex.Items.AddRange(new object[] { "0", "1", "2", "3" });
         this.cbScreenCaptureDisplayIndex.Location = new Point(128, 209);
         this.cbScreenCaptureDisplayIndex.Name = "cbScreenCaptureDisplayIndex";
         this.cbScreenCapture_GrabMouseCursor.AutoSize = true;
         this.cbScreenCapture_GrabMouseCursor.Checked = true;
         this.cbScreenCapture_GrabMouseCursor.Location = new Point(8, 236);
         this.cbScreenCapture_GrabMouseCursor.Name = "cbScreenCapture_GrabMouseCursor";
         this.cbScreenCapture_GrabMouseCursor.Text = "Grab mouse cursor";
         // 
         // groupBox6
         // 
         this.groupBox6.Controls.AddRange(new Control[] {
            this.label15,
            this.edIPUrl,
            this.label16,
            this.cbIPCameraType,
            this.label17,
            this.edIPLogin,
            this.label18,
            this.edIPPassword,
            this.label19,
            this.edIPWidth,
            this.label20,
            this.edIPHeight,
            this.cbIPAudioCapture,
            this.cbIPFFMPEGDecoding});
         this.groupBox6.Location = new Point(352, 6);
         this.groupBox6.Name = "groupBox6";
         this.groupBox6.Size = new Size(340, 242);
         this.groupBox6.Text = "IP camera";
         this.label15.Location = new Point(8, 23);
         this.label15.Text = "URL";
         this.edIPUrl.Location = new Point(128, 20);
         this.edIPUrl.Name = "edIPUrl";
         this.edIPUrl.Size = new Size(200, 20);
         this.edIPUrl.Text = "http://";
         this.label16.Location = new Point(8, 50);
         this.label16.Text = "Camera type";
         this.cbIPCameraType.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbIPCameraType.Items.AddRange(new object[] { "Custom", "MJPEG", "Stream", "Motion", "NetCam", "TinyCam" });
         this.cbIPCameraType.Location = new Point(128, 47);
         this.cbIPCameraType.Name = "cbIPCameraType";
         this.cbIPCameraType.Size = new Size(200, 21);
         this.label17.Location = new Point(8, 77);
         this.label17.Text = "Login";
         this.edIPLogin.Location = new Point(128, 74);
         this.edIPLogin.Name = "edIPLogin";
         this.edIPLogin.Size = new Size(200, 20);
         this.label18.Location = new Point(8, 104);
         this.label18.Text = "Password";
         this.edIPPassword.Location = new Point(128, 101);
         this.edIPPassword.Name = "edIPPassword";
         this.edIPPassword.Size = new Size(200, 20);
         this.label19.Location = new Point(8, 131);
         this.label19.Text = "Width";
         this.edIPWidth.Location = new Point(128, 128);
         this.edIPWidth.Name = "edIPWidth";
         this.edIPWidth.Text = "640";
         this.label20.Location = new Point(8, 158);
         this.label20.Text = "Height";
         this.edIPHeight.Location = new Point(128, 155);
         this.edIPHeight.Name = "edIPHeight";
         this.edIPHeight.Text = "480";
         this.cbIPAudioCapture.AutoSize = true;
         this.cbIPAudioCapture.Location = new Point(8, 182);
         this.cbIPAudioCapture.Name = "cbIPAudioCapture";
         this.cbIPAudioCapture.Text = "Capture audio";
         this.cbIPFFMPEGDecoding.AutoSize = true;
         this.cbIPFFMPEGDecoding.Location = new Point(8, 209);
         this.cbIPFFMPEGDecoding.Name = "cbIPFFMPEGDecoding";
         this.cbIPFFMPEGDecoding.Text = "FFMPEG decoding";
         // 
         // tabPage3
         // 
         this.tabPage3.Controls.AddRange(new Control[] {
            this.groupBox7,
            this.groupBox8,
            this.groupBox9,
            this.groupBox10,
            this.groupBox11,
            this.groupBox12,
            this.groupBox13});
         this.tabPage3.Name = "tabPage3";
         this.tabPage3.Text = "Output";
         // 
         // groupBox7
         // 
         this.groupBox7.Controls.AddRange(new Control[] {
            this.label21,
            this.cbOutputFormat,
            this.label22,
            this.edOutput});
         this.groupBox7.Location = new Point(6, 6);
         this.groupBox7.Name = "groupBox7";
         this.groupBox7.Size = new Size(340, 80);
         this.groupBox7.Text = "Output";
         this.label21.Location = new Point(8, 23);
         this.label21.Text = "Format";
         this.cbOutputFormat.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbOutputFormat.Items.AddRange(new object[] { "AVI", "MOV", "WM Writer", "DV", "MP4", "MPEG-1", "WMV", "Custom", "Play", "MPEG-2", "WebM", "FFMPEG" });
         this.cbOutputFormat.Location = new Point(128, 20);
         this.cbOutputFormat.Name = "cbOutputFormat";
         this.cbOutputFormat.Size = new Size(200, 21);
         this.label22.Location = new Point(8, 50);
         this.label22.Text = "File name";
         this.edOutput.Location = new Point(128, 47);
         this.edOutput.Name = "edOutput";
         this.edOutput.Size = new Size(200, 20);
         // 
         // groupBox8
         // 
         this.groupBox8.Controls.AddRange(new Control[] {
            this.label23,
            this.cbVideoCodecs,
            this.label24,
            this.cbAudioCodecs,
            this.label25,
            this.cbChannels,
            this.label26,
            this.cbBPS,
            this.label27,
            this.cbSampleRate,
            this.cbUseLameInAVI,
            this.cbUncVideo,
            this.cbDecodeToRGB,
            this.cbUncAudio});
         this.groupBox8.Location = new Point(6, 92);
         this.groupBox8.Name = "groupBox8";
         this.groupBox8.Size = new Size(340, 269);
         this.groupBox8.Text = "AVI / MOV";
         this.label23.Location = new Point(8, 23);
         this.label23.Text = "Video codec";
         this.cbVideoCodecs.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbVideoCodecs.Location = new Point(128, 20);
         this.cbVideoCodecs.Name = "cbVideoCodecs";
         this.cbVideoCodecs.Size = new Size(200, 21);
         this.label24.Location = new Point(8, 50);
         this.label24.Text = "Audio codec";
         this.cbAudioCodecs.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbAudioCodecs.Location = new Point(128, 47);
         this.cbAudioCodecs.Name = "cbAudioCodecs";
         this.cbAudioCodecs.Size = new Size(200, 21);
         this.label25.Location = new Point(8, 77);
         this.label25.Text = "Channels";
         this.cbChannels.Items.AddRange(new object[] { "2", "1" });
         this.cbChannels.Location = new Point(128, 74);
         this.cbChannels.Name = "cbChannels";
         this.label26.Location = new Point(8, 104);
         this.label26.Text = "Bits per sample";
         this.cbBPS.Items.AddRange(new object[] { "16", "8" });
         this.cbBPS.Location = new Point(128, 101);
         this.cbBPS.Name = "cbBPS";
         this.label27.Location = new Point(8, 131);
         this.label27.Text = "Sample rate";
         this.cbSampleRate.Items.AddRange(new object[] { "44100", "48000", "32000", "22050", "11025", "8000" });
         this.cbSampleRate.Location = new Point(128, 128);
         this.cbSampleRate.Name = "cbSampleRate";
         this.cbUseLameInAVI.AutoSize = true;
         this.cbUseLameInAVI.Location = new Point(8, 155);
         this.cbUseLameInAVI.Name = "cbUseLameInAVI";
         this.cbUseLameInAVI.Text = "Use LAME (MP3) in AVI";
         this.cbUncVideo.AutoSize = true;
         this.cbUncVideo.Location = new Point(8, 182);
         this.cbUncVideo.Name = "cbUncVideo";
         this.cbUncVideo.Text = "Uncompressed video";
         this.cbDecodeToRGB.AutoSize = true;
         this.cbDecodeToRGB.Location = new Point(8, 209);
         this.cbDecodeToRGB.Name = "cbDecodeToRGB";
         this.cbDecodeToRGB.Text = "Decode uncompressed to RGB";
         this.cbUncAudio.AutoSize = true;
         this.cbUncAudio.Location = new Point(8, 236);
         this.cbUncAudio.Name = "cbUncAudio";
         this.cbUncAudio.Text = "Uncompressed audio";
         // 
         // groupBox9
         // 
         this.groupBox9.Controls.AddRange(new Control[] {
            this.label28,
            this.cbAudioCodecs2,
            this.label29,
            this.cbChannels2,
            this.label30,
            this.cbBPS2,
            this.label31,
            this.cbSampleRate2});
         this.groupBox9.Location = new Point(352, 6);
         this.groupBox9.Name = "groupBox9";
         this.groupBox9.Size = new Size(340, 134);
         this.groupBox9.Text = "MP4";
         this.label28.Location = new Point(8, 23);
         this.label28.Text = "Audio codec";
         this.cbAudioCodecs2.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbAudioCodecs2.Location = new Point(128, 20);
         this.cbAudioCodecs2.Name = "cbAudioCodecs2";
         this.cbAudioCodecs2.Size = new Size(200, 21);
         this.label29.Location = new Point(8, 50);
         this.label29.Text = "Channels";
         this.cbChannels2.Items.AddRange(new object[] { "2", "1" });
         this.cbChannels2.Location = new Point(128, 47);
         this.cbChannels2.Name = "cbChannels2";
         this.label30.Location = new Point(8, 77);
         this.label30.Text = "Bits per sample";
         this.cbBPS2.Items.AddRange(new object[] { "16", "8" });
         this.cbBPS2.Location = new Point(128, 74);
         this.cbBPS2.Name = "cbBPS2";
         this.label31.Location = new Point(8, 104);
         this.label31.Text = "Sample rate";
         this.cbSampleRate2.Items.AddRange(new object[] { "44100", "48000", "32000", "22050", "11025", "8000" });
         this.cbSampleRate2.Location = new Point(128, 101);
         this.cbSampleRate2.Name = "cbSampleRate2";
         // 
         // groupBox10
         // 
         this.groupBox10.Controls.AddRange(new Control[] {
            this.label32,
            this.cbDVChannels,
            this.label33,
            this.cbDVSampleRate});
         this.groupBox10.Location = new Point(352, 146);
         this.groupBox10.Name = "groupBox10";
         this.groupBox10.Size = new Size(340, 80);
         this.groupBox10.Text = "DV";
         this.label32.Location = new Point(8, 23);
         this.label32.Text = "Channels";
         this.cbDVChannels.Items.AddRange(new object[] { "2", "1" });
         this.cbDVChannels.Location = new Point(128, 20);
         this.cbDVChannels.Name = "cbDVChannels";
         this.label33.Location = new Point(8, 50);
         this.label33.Text = "Sample rate";
         this.cbDVSampleRate.Items.AddRange(new object[] { "48000", "44100", "32000" });
         this.cbDVSampleRate.Location = new Point(128, 47);
         this.cbDVSampleRate.Name = "cbDVSampleRate";
         // 
         // groupBox11
         // 
         this.groupBox11.Controls.AddRange(new Control[] {
            this.rbDVPAL,
            this.rbDVNTSC});
         this.groupBox11.Location = new Point(352, 232);
         this.groupBox11.Name = "groupBox11";
         this.groupBox11.Size = new Size(340, 53);
         this.groupBox11.Text = "DV video format";
         this.rbDVPAL.AutoSize = true;
         this.rbDVPAL.Checked = true;
         this.rbDVPAL.Location = new Point(8, 20);
         this.rbDVPAL.Name = "rbDVPAL";
         this.rbDVPAL.Text = "PAL";
         this.rbDVNTSC.AutoSize = true;
         this.rbDVNTSC.Location = new Point(172, 20);
         this.rbDVNTSC.Name = "rbDVNTSC";
         this.rbDVNTSC.Text = "NTSC";
         // 
         // groupBox12
         // 
         this.groupBox12.Controls.AddRange(new Control[] {
            this.rbDVType1,
            this.rbDVType2});
         this.groupBox12.Location = new Point(352, 291);
         this.groupBox12.Name = "groupBox12";
         this.groupBox12.Size = new Size(340, 53);
         this.groupBox12.Text = "DV type";
         this.rbDVType1.AutoSize = true;
         this.rbDVType1.Location = new Point(8, 20);
         this.rbDVType1.Name = "rbDVType1";
         this.rbDVType1.Text = "Type 1";
         this.rbDVType2.AutoSize = true;
         this.rbDVType2.Checked = true;
         this.rbDVType2.Location = new Point(172, 20);
         this.rbDVType2.Name = "rbDVType2";
         this.rbDVType2.Text = "Type 2";
         // 
         // groupBox13
         // 
         this.groupBox13.Controls.AddRange(new Control[] {
            this.label34,
            this.cbMPEGEncoder});
         this.groupBox13.Location = new Point(352, 350);
         this.groupBox13.Name = "groupBox13";
         this.groupBox13.Size = new Size(340, 53);
         this.groupBox13.Text = "MPEG-2";
         this.label34.Location = new Point(8, 23);
         this.label34.Text = "Encoder";
         this.cbMPEGEncoder.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbMPEGEncoder.Location = new Point(128, 20);
         this.cbMPEGEncoder.Name = "cbMPEGEncoder";
         this.cbMPEGEncoder.Size = new Size(200, 21);
         // 
         // tabPage4
         // 
         this.tabPage4.Controls.AddRange(new Control[] {
            this.groupBox14,
            this.groupBox15,
            this.groupBox16});
         this.tabPage4.Name = "tabPage4";
         this.tabPage4.Text = "Custom output";
         // 
         // groupBox14
         // 
         this.groupBox14.Controls.AddRange(new Control[] {
            this.rbCustomUseVideoCodecsCat,
            this.label35,
            this.cbCustomVideoCodecs,
            this.rbCustomUseVideoDSFiltersCat,
            this.label36,
            this.cbCustomDSFilterV});
         this.groupBox14.Location = new Point(6, 6);
         this.groupBox14.Name = "groupBox14";
         this.groupBox14.Size = new Size(340, 134);
         this.groupBox14.Text = "Video codec";
         this.rbCustomUseVideoCodecsCat.AutoSize = true;
         this.rbCustomUseVideoCodecsCat.Checked = true;
         this.rbCustomUseVideoCodecsCat.Location = new Point(8, 20);
         this.rbCustomUseVideoCodecsCat.Name = "rbCustomUseVideoCodecsCat";
         this.rbCustomUseVideoCodecsCat.Text = "From video codecs";
         this.label35.Location = new Point(8, 50);
         this.label35.Text = "Video codec";
         this.cbCustomVideoCodecs.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCustomVideoCodecs.Location = new Point(128, 47);
         this.cbCustomVideoCodecs.Name = "cbCustomVideoCodecs";
         this.cbCustomVideoCodecs.Size = new Size(200, 21);
         this.rbCustomUseVideoDSFiltersCat.AutoSize = true;
         this.rbCustomUseVideoDSFiltersCat.Location = new Point(8, 74);
         this.rbCustomUseVideoDSFiltersCat.Name = "rbCustomUseVideoDSFiltersCat";
         this.rbCustomUseVideoDSFiltersCat.Text = "From DirectShow filters";
         this.label36.Location = new Point(8, 104);
         this.label36.Text = "Video filter";
         this.cbCustomDSFilterV.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCustomDSFilterV.Location = new Point(128, 101);
         this.cbCustomDSFilterV.Name = "cbCustomDSFilterV";
         this.cbCustomDSFilterV.Size = new Size(200, 21);
         // 
         // groupBox15
         // 
         this.groupBox15.Controls.AddRange(new Control[] {
            this.rbCustomUseAudioCodecsCat,
            this.label37,
            this.cbCustomAudioCodecs,
            this.rbCustomUseAudioDSFiltersCat,
            this.label38,
            this.cbCustomDSFilterA});
         this.groupBox15.Location = new Point(6, 146);
         this.groupBox15.Name = "groupBox15";
         this.groupBox15.Size = new Size(340, 134);
         this.groupBox15.Text = "Audio codec";
         this.rbCustomUseAudioCodecsCat.AutoSize = true;
         this.rbCustomUseAudioCodecsCat.Checked = true;
         this.rbCustomUseAudioCodecsCat.Location = new Point(8, 20);
         this.rbCustomUseAudioCodecsCat.Name = "rbCustomUseAudioCodecsCat";
         this.rbCustomUseAudioCodecsCat.Text = "From audio codecs";
         this.label37.Location = new Point(8, 50);
         this.label37.Text = "Audio codec";
         this.cbCustomAudioCodecs.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCustomAudioCodecs.Location = new Point(128, 47);
         this.cbCustomAudioCodecs.Name = "cbCustomAudioCodecs";
         this.cbCustomAudioCodecs.Size = new Size(200, 21);
         this.rbCustomUseAudioDSFiltersCat.AutoSize = true;
         this.rbCustomUseAudioDSFiltersCat.Location = new Point(8, 74);
         this.rbCustomUseAudioDSFiltersCat.Name = "rbCustomUseAudioDSFiltersCat";
         this.rbCustomUseAudioDSFiltersCat.Text = "From DirectShow filters";
         this.label38.Location = new Point(8, 104);
         this.label38.Text = "Audio filter";
         this.cbCustomDSFilterA.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCustomDSFilterA.Location = new Point(128, 101);
         this.cbCustomDSFilterA.Name = "cbCustomDSFilterA";
         this.cbCustomDSFilterA.Size = new Size(200, 21);
         // 
         // groupBox16
         // 
         this.groupBox16.Controls.AddRange(new Control[] {
            this.label39,
            this.cbCustomMuxer,
            this.cbCustomMuxFilterIsEncoder,
            this.cbUseSpecialFilewriter,
            this.label40,
            this.cbCustomFilewriter});
         this.groupBox16.Location = new Point(352, 6);
         this.groupBox16.Name = "groupBox16";
         this.groupBox16.Size = new Size(340, 134);
         this.groupBox16.Text = "Multiplexer and file writer";
         this.label39.Location = new Point(8, 23);
         this.label39.Text = "Multiplexer";
         this.cbCustomMuxer.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCustomMuxer.Location = new Point(128, 20);
         this.cbCustomMuxer.Name = "cbCustomMuxer";
         this.cbCustomMuxer.Size = new Size(200, 21);
         this.cbCustomMuxFilterIsEncoder.AutoSize = true;
         this.cbCustomMuxFilterIsEncoder.Location = new Point(8, 47);
         this.cbCustomMuxFilterIsEncoder.Name = "cbCustomMuxFilterIsEncoder";
         this.cbCustomMuxFilterIsEncoder.Text = "Multiplexer is an encoder";
         this.cbUseSpecialFilewriter.AutoSize = true;
         this.cbUseSpecialFilewriter.Location = new Point(8, 74);
         this.cbUseSpecialFilewriter.Name = "cbUseSpecialFilewriter";
         this.cbUseSpecialFilewriter.Text = "Use special file writer";
         this.label40.Location = new Point(8, 104);
         this.label40.Text = "File writer";
         this.cbCustomFilewriter.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbCustomFilewriter.Location = new Point(128, 101);
         this.cbCustomFilewriter.Name = "cbCustomFilewriter";
         this.cbCustomFilewriter.Size = new Size(200, 21);
         // 
         // tabPage5
         // 
         this.tabPage5.Controls.AddRange(new Control[] {
            this.groupBox17,
            this.groupBox18,
            this.groupBox19,
            this.groupBox20});
         this.tabPage5.Name = "tabPage5";
         this.tabPage5.Text = "MP3";
         // 
         // groupBox17
         // 
         this.groupBox17.Controls.AddRange(new Control[] {
            this.label41,
            this.cbLameCBRBitrate,
            this.label42,
            this.cbLameVBRMin,
            this.label43,
            this.cbLameVBRMax,
            this.label44,
            this.cbLameSampleRate,
            this.label45,
            this.tbLameVBRQuality,
            this.label46,
            this.tbLameEncodingQuality});
         this.groupBox17.Location = new Point(6, 6);
         this.groupBox17.Name = "groupBox17";
         this.groupBox17.Size = new Size(340, 224);
         this.groupBox17.Text = "Bitrate and quality";
         this.label41.Location = new Point(8, 23);
         this.label41.Text = "CBR bitrate";
         this.cbLameCBRBitrate.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbLameCBRBitrate.Location = new Point(128, 20);
         this.cbLameCBRBitrate.Name = "cbLameCBRBitrate";
         this.label42.Location = new Point(8, 50);
         this.label42.Text = "VBR minimum";
         this.cbLameVBRMin.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbLameVBRMin.Location = new Point(128, 47);
         this.cbLameVBRMin.Name = "cbLameVBRMin";
         this.label43.Location = new Point(8, 77);
         this.label43.Text = "VBR maximum";
         this.cbLameVBRMax.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbLameVBRMax.Location = new Point(128, 74);
         this.cbLameVBRMax.Name = "cbLameVBRMax";
         this.label44.Location = new Point(8, 104);
         this.label44.Text = "Sample rate";
         this.cbLameSampleRate.Items.AddRange(new object[] { "44100", "48000", "32000", "22050", "11025", "8000" });
         this.cbLameSampleRate.Location = new Point(128, 101);
         this.cbLameSampleRate.Name = "cbLameSampleRate";
         this.label45.Location = new Point(8, 131);
         this.label45.Text = "VBR quality";
         this.tbLameVBRQuality.Location = new Point(128, 128);
         this.tbLameVBRQuality.Maximum = 9;
         this.tbLameVBRQuality.Name = "tbLameVBRQuality";
         this.tbLameVBRQuality.Value = 5;
         this.label46.Location = new Point(8, 176);
         this.label46.Text = "Encoding quality";
         this.tbLameEncodingQuality.Location = new Point(128, 173);
         this.tbLameEncodingQuality.Maximum = 9;
         this.tbLameEncodingQuality.Name = "tbLameEncodingQuality";
         this.tbLameEncodingQuality.Value = 5;
         // 
         // groupBox18
         // 
         this.groupBox18.Controls.AddRange(new Control[] {
            this.rbLameCBR,
            this.rbLameVBR});
         this.groupBox18.Location = new Point(6, 236);
         this.groupBox18.Name = "groupBox18";
         this.groupBox18.Size = new Size(340, 53);
         this.groupBox18.Text = "Bitrate mode";
         this.rbLameCBR.AutoSize = true;
         this.rbLameCBR.Checked = true;
         this.rbLameCBR.Location = new Point(8, 20);
         this.rbLameCBR.Name = "rbLameCBR";
         this.rbLameCBR.Text = "CBR";
         this.rbLameVBR.AutoSize = true;
         this.rbLameVBR.Location = new Point(172, 20);
         this.rbLameVBR.Name = "rbLameVBR";
         this.rbLameVBR.Text = "VBR";
         // 
         // groupBox19
         // 
         this.groupBox19.Controls.AddRange(new Control[] {
            this.rbLameStandardStereo,
            this.rbLameJointStereo,
            this.rbLameDualChannels,
            this.rbLameMono});
         this.groupBox19.Location = new Point(352, 6);
         this.groupBox19.Name = "groupBox19";
         this.groupBox19.Size = new Size(340, 80);
         this.groupBox19.Text = "Channels";
         this.rbLameStandardStereo.AutoSize = true;
         this.rbLameStandardStereo.Checked = true;
         this.rbLameStandardStereo.Location = new Point(8, 20);
         this.rbLameStandardStereo.Name = "rbLameStandardStereo";
         this.rbLameStandardStereo.Text = "Standard stereo";
         this.rbLameJointStereo.AutoSize = true;
         this.rbLameJointStereo.Location = new Point(172, 20);
         this.rbLameJointStereo.Name = "rbLameJointStereo";
         this.rbLameJointStereo.Text = "Joint stereo";
         this.rbLameDualChannels.AutoSize = true;
         this.rbLameDualChannels.Location = new Point(8, 47);
         this.rbLameDualChannels.Name = "rbLameDualChannels";
         this.rbLameDualChannels.Text = "Dual channels";
         this.rbLameMono.AutoSize = true;
         this.rbLameMono.Location = new Point(172, 47);
         this.rbLameMono.Name = "rbLameMono";
         this.rbLameMono.Text = "Mono";
         // 
         // groupBox20
         // 
         this.groupBox20.Controls.AddRange(new Control[] {
            this.cbLameCopyright,
            this.cbLameOriginal,
            this.cbLameCRCProtected,
            this.cbLameForceMono,
            this.cbLameStrictlyEnforceVBRMinBitrate,
            this.cbLameVoiceEncodingMode,
            this.cbLameKeepAllFrequences,
            this.cbLameStrictISOCompilance,
            this.cbLameDisableShortBlocks,
            this.cbLameEnableXingVBRTag,
            this.cbLameModeFixed});
         this.groupBox20.Location = new Point(352, 92);
         this.groupBox20.Name = "groupBox20";
         this.groupBox20.Size = new Size(340, 323);
         this.groupBox20.Text = "Options";
         this.cbLameCopyright.AutoSize = true;
         this.cbLameCopyright.Location = new Point(8, 20);
         this.cbLameCopyright.Name = "cbLameCopyright";
         this.cbLameCopyright.Text = "Copyright";
         this.cbLameOriginal.AutoSize = true;
         this.cbLameOriginal.Checked = true;
         this.cbLameOriginal.Location = new Point(8, 47);
         this.cbLameOriginal.Name = "cbLameOriginal";
         this.cbLameOriginal.Text = "Original";
         this.cbLameCRCProtected.AutoSize = true;
         this.cbLameCRCProtected.Location = new Point(8, 74);
         this.cbLameCRCProtected.Name = "cbLameCRCProtected";
         this.cbLameCRCProtected.Text = "CRC protected";
         this.cbLameForceMono.AutoSize = true;
         this.cbLameForceMono.Location = new Point(8, 101);
         this.cbLameForceMono.Name = "cbLameForceMono";
         this.cbLameForceMono.Text = "Force mono";
         this.cbLameStrictlyEnforceVBRMinBitrate.AutoSize = true;
         this.cbLameStrictlyEnforceVBRMinBitrate.Location = new Point(8, 128);
         this.cbLameStrictlyEnforceVBRMinBitrate.Name = "cbLameStrictlyEnforceVBRMinBitrate";
         this.cbLameStrictlyEnforceVBRMinBitrate.Text = "Strictly enforce VBR minimum bitrate";
         this.cbLameVoiceEncodingMode.AutoSize = true;
         this.cbLameVoiceEncodingMode.Location = new Point(8, 155);
         this.cbLameVoiceEncodingMode.Name = "cbLameVoiceEncodingMode";
         this.cbLameVoiceEncodingMode.Text = "Voice encoding mode";
         this.cbLameKeepAllFrequences.AutoSize = true;
         this.cbLameKeepAllFrequences.Location = new Point(8, 182);
         this.cbLameKeepAllFrequences.Name = "cbLameKeepAllFrequences";
         this.cbLameKeepAllFrequences.Text = "Keep all frequencies";
         this.cbLameStrictISOCompilance.AutoSize = true;
         this.cbLameStrictISOCompilance.Location = new Point(8, 209);
         this.cbLameStrictISOCompilance.Name = "cbLameStrictISOCompilance";
         this.cbLameStrictISOCompilance.Text = "Strict ISO compliance";
         this.cbLameDisableShortBlocks.AutoSize = true;
         this.cbLameDisableShortBlocks.Location = new Point(8, 236);
         this.cbLameDisableShortBlocks.Name = "cbLameDisableShortBlocks";
         this.cbLameDisableShortBlocks.Text = "Disable short blocks";
         this.cbLameEnableXingVBRTag.AutoSize = true;
         this.cbLameEnableXingVBRTag.Location = new Point(8, 263);
         this.cbLameEnableXingVBRTag.Name = "cbLameEnableXingVBRTag";
         this.cbLameEnableXingVBRTag.Text = "Enable Xing VBR tag";
         this.cbLameModeFixed.AutoSize = true;
         this.cbLameModeFixed.Location = new Point(8, 290);
         this.cbLameModeFixed.Name = "cbLameModeFixed";
         this.cbLameModeFixed.Text = "Mode fixed";
         // 
         // tabPage6
         // 
         this.tabPage6.Controls.AddRange(new Control[] {
            this.groupBox21,
            this.groupBox22});
         this.tabPage6.Name = "tabPage6";
         this.tabPage6.Text = "WebM, FFMPEG";
         // 
         // groupBox21
         // 
         this.groupBox21.Controls.AddRange(new Control[] {
            this.label47,
            this.edWebMVideoBitrate,
            this.label48,
            this.edWebMVideoThreadCount,
            this.label49,
            this.cbWebMVideoEndUsageMode,
            this.label50,
            this.cbWebMVideoQuality,
            this.rbWebMAudioQuality,
            this.rbWebMAudioBitrate,
            this.label51,
            this.edWebMAudioQuality,
            this.label52,
            this.cbWebMAudioMinimum,
            this.label53,
            this.cbWebMAudioAverage,
            this.label54,
            this.cbWebMAudioMaximum});
         this.groupBox21.Location = new Point(6, 6);
         this.groupBox21.Name = "groupBox21";
         this.groupBox21.Size = new Size(340, 296);
         this.groupBox21.Text = "WebM";
         this.label47.Location = new Point(8, 23);
         this.label47.Text = "Video bitrate";
         this.edWebMVideoBitrate.Location = new Point(128, 20);
         this.edWebMVideoBitrate.Name = "edWebMVideoBitrate";
         this.edWebMVideoBitrate.Text = "2000";
         this.label48.Location = new Point(8, 50);
         this.label48.Text = "Video threads";
         this.edWebMVideoThreadCount.Location = new Point(128, 47);
         this.edWebMVideoThreadCount.Name = "edWebMVideoThreadCount";
         this.edWebMVideoThreadCount.Text = "1";
         this.label49.Location = new Point(8, 77);
         this.label49.Text = "End usage mode";
         this.cbWebMVideoEndUsageMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWebMVideoEndUsageMode.Items.AddRange(new object[] { "CQ", "CBR", "VBR" });
         this.cbWebMVideoEndUsageMode.Location = new Point(128, 74);
         this.cbWebMVideoEndUsageMode.Name = "cbWebMVideoEndUsageMode";
         this.cbWebMVideoEndUsageMode.Size = new Size(200, 21);
         this.label50.Location = new Point(8, 104);
         this.label50.Text = "Video quality";
         this.cbWebMVideoQuality.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWebMVideoQuality.Items.AddRange(new object[] { "Best", "Good", "Realtime" });
         this.cbWebMVideoQuality.Location = new Point(128, 101);
         this.cbWebMVideoQuality.Name = "cbWebMVideoQuality";
         this.cbWebMVideoQuality.Size = new Size(200, 21);
         this.rbWebMAudioQuality.AutoSize = true;
         this.rbWebMAudioQuality.Checked = true;
         this.rbWebMAudioQuality.Location = new Point(8, 128);
         this.rbWebMAudioQuality.Name = "rbWebMAudioQuality";
         this.rbWebMAudioQuality.Text = "Audio by quality";
         this.rbWebMAudioBitrate.AutoSize = true;
         this.rbWebMAudioBitrate.Location = new Point(8, 155);
         this.rbWebMAudioBitrate.Name = "rbWebMAudioBitrate";
         this.rbWebMAudioBitrate.Text = "Audio by bitrate";
         this.label51.Location = new Point(8, 185);
         this.label51.Text = "Audio quality";
         this.edWebMAudioQuality.Location = new Point(128, 182);
         this.edWebMAudioQuality.Name = "edWebMAudioQuality";
         this.edWebMAudioQuality.Text = "80";
         this.label52.Location = new Point(8, 212);
         this.label52.Text = "Audio minimum";
         this.cbWebMAudioMinimum.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbWebMAudioMinimum.Location = new Point(128, 209);
         this.cbWebMAudioMinimum.Name = "cbWebMAudioMinimum";
         this.label53.Location = new Point(8, 239);
         this.label53.Text = "Audio average";
         this.cbWebMAudioAverage.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbWebMAudioAverage.Location = new Point(128, 236);
         this.cbWebMAudioAverage.Name = "cbWebMAudioAverage";
         this.label54.Location = new Point(8, 266);
         this.label54.Text = "Audio maximum";
         this.cbWebMAudioMaximum.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbWebMAudioMaximum.Location = new Point(128, 263);
         this.cbWebMAudioMaximum.Name = "cbWebMAudioMaximum";
         // 
         // groupBox22
         // 
         this.groupBox22.Controls.AddRange(new Control[] {
            this.label55,
            this.cbFFOutputFormat,
            this.label56,
            this.cbFFAspectRatio,
            this.label57,
            this.cbFFConstaint,
            this.label58,
            this.edFFVideoWidth,
            this.label59,
            this.edFFVideoHeight,
            this.label60,
            this.edFFTargetBitrate,
            this.label61,
            this.edFFVideoBitrateMax,
            this.label62,
            this.edFFVideoBitrateMin,
            this.label63,
            this.edFFVBVBufferSize,
            this.label64,
            this.cbFFAudioChannels,
            this.label65,
            this.cbFFAudioSampleRate,
            this.label66,
            this.cbFFAudioBitrate,
            this.cbFFVideoInterlace});
         this.groupBox22.Location = new Point(352, 6);
         this.groupBox22.Name = "groupBox22";
         this.groupBox22.Size = new Size(340, 377);
         this.groupBox22.Text = "FFMPEG";
         this.label55.Location = new Point(8, 23);
         this.label55.Text = "Output format";
         this.cbFFOutputFormat.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbFFOutputFormat.Items.AddRange(new object[] { "TS", "PS", "ES", "MP4", "MOV", "MP3", "AC3", "3GP" });
         this.cbFFOutputFormat.Location = new Point(128, 20);
         this.cbFFOutputFormat.Name = "cbFFOutputFormat";
         this.cbFFOutputFormat.Size = new Size(200, 21);
         this.label56.Location = new Point(8, 50);
         this.label56.Text = "Aspect ratio";
         this.cbFFAspectRatio.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbFFAspectRatio.Items.AddRange(new object[] { "Auto", "1:1", "4:3", "16:9" });
         this.cbFFAspectRatio.Location = new Point(128, 47);
         this.cbFFAspectRatio.Name = "cbFFAspectRatio";
         this.cbFFAspectRatio.Size = new Size(200, 21);
         this.label57.Location = new Point(8, 77);
         this.label57.Text = "TV system";
         this.cbFFConstaint.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbFFConstaint.Items.AddRange(new object[] { "None", "PAL", "NTSC", "Film" });
         this.cbFFConstaint.Location = new Point(128, 74);
         this.cbFFConstaint.Name = "cbFFConstaint";
         this.cbFFConstaint.Size = new Size(200, 21);
         this.label58.Location = new Point(8, 104);
         this.label58.Text = "Video width";
         this.edFFVideoWidth.Location = new Point(128, 101);
         this.edFFVideoWidth.Name = "edFFVideoWidth";
         this.edFFVideoWidth.Text = "640";
         this.label59.Location = new Point(8, 131);
         this.label59.Text = "Video height";
         this.edFFVideoHeight.Location = new Point(128, 128);
         this.edFFVideoHeight.Name = "edFFVideoHeight";
         this.edFFVideoHeight.Text = "480";
         this.label60.Location = new Point(8, 158);
         this.label60.Text = "Bitrate (kbps)";
         this.edFFTargetBitrate.Location = new Point(128, 155);
         this.edFFTargetBitrate.Name = "edFFTargetBitrate";
         this.edFFTargetBitrate.Text = "2000";
         this.label61.Location = new Point(8, 185);
         this.label61.Text = "Maximum (kbps)";
         this.edFFVideoBitrateMax.Location = new Point(128, 182);
         this.edFFVideoBitrateMax.Name = "edFFVideoBitrateMax";
         this.edFFVideoBitrateMax.Text = "4000";
         this.label62.Location = new Point(8, 212);
         this.label62.Text = "Minimum (kbps)";
         this.edFFVideoBitrateMin.Location = new Point(128, 209);
         this.edFFVideoBitrateMin.Name = "edFFVideoBitrateMin";
         this.edFFVideoBitrateMin.Text = "0";
         this.label63.Location = new Point(8, 239);
         this.label63.Text = "VBV buffer size";
         this.edFFVBVBufferSize.Location = new Point(128, 236);
         this.edFFVBVBufferSize.Name = "edFFVBVBufferSize";
         this.edFFVBVBufferSize.Text = "0";
         this.label64.Location = new Point(8, 266);
         this.label64.Text = "Audio channels";
         this.cbFFAudioChannels.Items.AddRange(new object[] { "2", "1" });
         this.cbFFAudioChannels.Location = new Point(128, 263);
         this.cbFFAudioChannels.Name = "cbFFAudioChannels";
         this.label65.Location = new Point(8, 293);
         this.label65.Text = "Audio sample rate";
         this.cbFFAudioSampleRate.Items.AddRange(new object[] { "44100", "48000", "32000", "22050", "11025", "8000" });
         this.cbFFAudioSampleRate.Location = new Point(128, 290);
         this.cbFFAudioSampleRate.Name = "cbFFAudioSampleRate";
         this.label66.Location = new Point(8, 320);
         this.label66.Text = "Audio kbps";
         this.cbFFAudioBitrate.Items.AddRange(new object[] { "32", "48", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320" });
         this.cbFFAudioBitrate.Location = new Point(128, 317);
         this.cbFFAudioBitrate.Name = "cbFFAudioBitrate";
         this.cbFFVideoInterlace.AutoSize = true;
         this.cbFFVideoInterlace.Location = new Point(8, 344);
         this.cbFFVideoInterlace.Name = "cbFFVideoInterlace";
         this.cbFFVideoInterlace.Text = "Interlace";
         // 
         // tabPage7
         // 
         this.tabPage7.Controls.AddRange(new Control[] {
            this.groupBox23,
            this.groupBox24,
            this.groupBox25});
         this.tabPage7.Name = "tabPage7";
         this.tabPage7.Text = "WMV";
         // 
         // groupBox23
         // 
         this.groupBox23.Controls.AddRange(new Control[] {
            this.rbWMVInternal9,
            this.label67,
            this.cbWMVInternalProfile9,
            this.rbWMVInternal8,
            this.label68,
            this.cbWMVInternalProfile8,
            this.rbWMVExternal,
            this.label69,
            this.edWMVProfile,
            this.rbWMVCustom});
         this.groupBox23.Location = new Point(6, 6);
         this.groupBox23.Name = "groupBox23";
         this.groupBox23.Size = new Size(340, 215);
         this.groupBox23.Text = "Profile";
         this.rbWMVInternal9.AutoSize = true;
         this.rbWMVInternal9.Checked = true;
         this.rbWMVInternal9.Location = new Point(8, 20);
         this.rbWMVInternal9.Name = "rbWMVInternal9";
         this.rbWMVInternal9.Text = "Internal profile (version 9)";
         this.label67.Location = new Point(8, 50);
         this.label67.Text = "Profile";
         this.cbWMVInternalProfile9.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVInternalProfile9.Location = new Point(128, 47);
         this.cbWMVInternalProfile9.Name = "cbWMVInternalProfile9";
         this.cbWMVInternalProfile9.Size = new Size(200, 21);
         this.rbWMVInternal8.AutoSize = true;
         this.rbWMVInternal8.Location = new Point(8, 74);
         this.rbWMVInternal8.Name = "rbWMVInternal8";
         this.rbWMVInternal8.Text = "Internal profile (version 8)";
         this.label68.Location = new Point(8, 104);
         this.label68.Text = "Profile";
         this.cbWMVInternalProfile8.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVInternalProfile8.Location = new Point(128, 101);
         this.cbWMVInternalProfile8.Name = "cbWMVInternalProfile8";
         this.cbWMVInternalProfile8.Size = new Size(200, 21);
         this.rbWMVExternal.AutoSize = true;
         this.rbWMVExternal.Location = new Point(8, 128);
         this.rbWMVExternal.Name = "rbWMVExternal";
         this.rbWMVExternal.Text = "External profile file";
         this.label69.Location = new Point(8, 158);
         this.label69.Text = "File name";
         this.edWMVProfile.Location = new Point(128, 155);
         this.edWMVProfile.Name = "edWMVProfile";
         this.edWMVProfile.Size = new Size(200, 20);
         this.rbWMVCustom.AutoSize = true;
         this.rbWMVCustom.Location = new Point(8, 182);
         this.rbWMVCustom.Name = "rbWMVCustom";
         this.rbWMVCustom.Text = "Custom settings";
         // 
         // groupBox24
         // 
         this.groupBox24.Controls.AddRange(new Control[] {
            this.cbWMVAudioEnabled,
            this.label70,
            this.cbWMVAudioMode,
            this.label71,
            this.cbWMVAudioCodec,
            this.label72,
            this.cbWMVAudioFormat,
            this.label73,
            this.edWMVAudioPeakBitrate});
         this.groupBox24.Location = new Point(6, 227);
         this.groupBox24.Name = "groupBox24";
         this.groupBox24.Size = new Size(340, 161);
         this.groupBox24.Text = "Custom audio";
         this.cbWMVAudioEnabled.AutoSize = true;
         this.cbWMVAudioEnabled.Checked = true;
         this.cbWMVAudioEnabled.Location = new Point(8, 20);
         this.cbWMVAudioEnabled.Name = "cbWMVAudioEnabled";
         this.cbWMVAudioEnabled.Text = "Audio stream";
         this.label70.Location = new Point(8, 50);
         this.label70.Text = "Mode";
         this.cbWMVAudioMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVAudioMode.Items.AddRange(new object[] { "One VBR file", "One VBR file and script", "Constant bitrate", "Quality-based VBR" });
         this.cbWMVAudioMode.Location = new Point(128, 47);
         this.cbWMVAudioMode.Name = "cbWMVAudioMode";
         this.cbWMVAudioMode.Size = new Size(200, 21);
         this.label71.Location = new Point(8, 77);
         this.label71.Text = "Codec";
         this.cbWMVAudioCodec.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVAudioCodec.Location = new Point(128, 74);
         this.cbWMVAudioCodec.Name = "cbWMVAudioCodec";
         this.cbWMVAudioCodec.Size = new Size(200, 21);
         this.label72.Location = new Point(8, 104);
         this.label72.Text = "Format";
         this.cbWMVAudioFormat.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVAudioFormat.Location = new Point(128, 101);
         this.cbWMVAudioFormat.Name = "cbWMVAudioFormat";
         this.cbWMVAudioFormat.Size = new Size(200, 21);
         this.label73.Location = new Point(8, 131);
         this.label73.Text = "Peak bitrate";
         this.edWMVAudioPeakBitrate.Location = new Point(128, 128);
         this.edWMVAudioPeakBitrate.Name = "edWMVAudioPeakBitrate";
         this.edWMVAudioPeakBitrate.Text = "128000";
         // 
         // groupBox25
         // 
         this.groupBox25.Controls.AddRange(new Control[] {
            this.cbWMVVideoEnabled,
            this.label74,
            this.cbWMVVideoMode,
            this.label75,
            this.cbWMVVideoCodec,
            this.label76,
            this.edWMVVideoBitrate,
            this.label77,
            this.edWMVVideoPeakBitrate,
            this.label78,
            this.edWMVVideoQuality,
            this.cbWMVSizeSameAsInput,
            this.label79,
            this.edWMVWidth,
            this.label80,
            this.edWMVHeight,
            this.label81,
            this.edWMVFrameRate,
            this.label82,
            this.edWMVKeyFrameInterval,
            this.label83,
            this.cbWMVTVFormat});
         this.groupBox25.Location = new Point(352, 6);
         this.groupBox25.Name = "groupBox25";
         this.groupBox25.Size = new Size(340, 350);
         this.groupBox25.Text = "Custom video";
         this.cbWMVVideoEnabled.AutoSize = true;
         this.cbWMVVideoEnabled.Checked = true;
         this.cbWMVVideoEnabled.Location = new Point(8, 20);
         this.cbWMVVideoEnabled.Name = "cbWMVVideoEnabled";
         this.cbWMVVideoEnabled.Text = "Video stream";
         this.label74.Location = new Point(8, 50);
         this.label74.Text = "Mode";
         this.cbWMVVideoMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVVideoMode.Items.AddRange(new object[] { "One VBR file", "One VBR file and script", "Constant bitrate", "Quality-based VBR" });
         this.cbWMVVideoMode.Location = new Point(128, 47);
         this.cbWMVVideoMode.Name = "cbWMVVideoMode";
         this.cbWMVVideoMode.Size = new Size(200, 21);
         this.label75.Location = new Point(8, 77);
         this.label75.Text = "Codec";
         this.cbWMVVideoCodec.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVVideoCodec.Location = new Point(128, 74);
         this.cbWMVVideoCodec.Name = "cbWMVVideoCodec";
         this.cbWMVVideoCodec.Size = new Size(200, 21);
         this.label76.Location = new Point(8, 104);
         this.label76.Text = "Bitrate";
         this.edWMVVideoBitrate.Location = new Point(128, 101);
         this.edWMVVideoBitrate.Name = "edWMVVideoBitrate";
         this.edWMVVideoBitrate.Text = "2000000";
         this.label77.Location = new Point(8, 131);
         this.label77.Text = "Peak bitrate";
         this.edWMVVideoPeakBitrate.Location = new Point(128, 128);
         this.edWMVVideoPeakBitrate.Name = "edWMVVideoPeakBitrate";
         this.edWMVVideoPeakBitrate.Text = "3000000";
         this.label78.Location = new Point(8, 158);
         this.label78.Text = "Quality";
         this.edWMVVideoQuality.Location = new Point(128, 155);
         this.edWMVVideoQuality.Name = "edWMVVideoQuality";
         this.edWMVVideoQuality.Text = "85";
         this.cbWMVSizeSameAsInput.AutoSize = true;
         this.cbWMVSizeSameAsInput.Checked = true;
         this.cbWMVSizeSameAsInput.Location = new Point(8, 182);
         this.cbWMVSizeSameAsInput.Name = "cbWMVSizeSameAsInput";
         this.cbWMVSizeSameAsInput.Text = "Size same as input";
         this.label79.Location = new Point(8, 212);
         this.label79.Text = "Width";
         this.edWMVWidth.Location = new Point(128, 209);
         this.edWMVWidth.Name = "edWMVWidth";
         this.edWMVWidth.Text = "640";
         this.label80.Location = new Point(8, 239);
         this.label80.Text = "Height";
         this.edWMVHeight.Location = new Point(128, 236);
         this.edWMVHeight.Name = "edWMVHeight";
         this.edWMVHeight.Text = "480";
         this.label81.Location = new Point(8, 266);
         this.label81.Text = "Frame rate";
         this.edWMVFrameRate.Location = new Point(128, 263);
         this.edWMVFrameRate.Name = "edWMVFrameRate";
         this.edWMVFrameRate.Text = "25";
         this.label82.Location = new Point(8, 293);
         this.label82.Text = "Key frames (s)";
         this.edWMVKeyFrameInterval.Location = new Point(128, 290);
         this.edWMVKeyFrameInterval.Name = "edWMVKeyFrameInterval";
         this.edWMVKeyFrameInterval.Text = "3";
         this.label83.Location = new Point(8, 320);
         this.label83.Text = "TV system";
         this.cbWMVTVFormat.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbWMVTVFormat.Items.AddRange(new object[] { "None", "PAL", "NTSC" });
         this.cbWMVTVFormat.Location = new Point(128, 317);
         this.cbWMVTVFormat.Name = "cbWMVTVFormat";
         this.cbWMVTVFormat.Size = new Size(200, 21);
         // 
         // tabPage8
         // 
         this.tabPage8.Controls.AddRange(new Control[] {
            this.groupBox26,
            this.groupBox27,
            this.groupBox28});
         this.tabPage8.Name = "tabPage8";
         this.tabPage8.Text = "Video effects";
         // 
         // groupBox26
         // 
         this.groupBox26.Controls.AddRange(new Control[] {
            this.cbEffects,
            this.label84,
            this.tbLightness,
            this.label85,
            this.tbSaturation,
            this.label86,
            this.tbContrast,
            this.label87,
            this.tbDarkness,
            this.cbGreyscale,
            this.cbInvert});
         this.groupBox26.Location = new Point(6, 6);
         this.groupBox26.Name = "groupBox26";
         this.groupBox26.Size = new Size(340, 287);
         this.groupBox26.Text = "Effects";
         this.cbEffects.AutoSize = true;
         this.cbEffects.Checked = true;
         this.cbEffects.Location = new Point(8, 20);
         this.cbEffects.Name = "cbEffects";
         this.cbEffects.Text = "Effects enabled";
         this.label84.Location = new Point(8, 50);
         this.label84.Text = "Lightness";
         this.tbLightness.Location = new Point(128, 47);
         this.tbLightness.Maximum = 255;
         this.tbLightness.Name = "tbLightness";
         this.tbLightness.TickFrequency = 25;
         this.label85.Location = new Point(8, 95);
         this.label85.Text = "Saturation";
         this.tbSaturation.Location = new Point(128, 92);
         this.tbSaturation.Maximum = 255;
         this.tbSaturation.Name = "tbSaturation";
         this.tbSaturation.TickFrequency = 25;
         this.tbSaturation.Value = 255;
         this.label86.Location = new Point(8, 140);
         this.label86.Text = "Contrast";
         this.tbContrast.Location = new Point(128, 137);
         this.tbContrast.Maximum = 255;
         this.tbContrast.Name = "tbContrast";
         this.tbContrast.TickFrequency = 25;
         this.label87.Location = new Point(8, 185);
         this.label87.Text = "Darkness";
         this.tbDarkness.Location = new Point(128, 182);
         this.tbDarkness.Maximum = 255;
         this.tbDarkness.Name = "tbDarkness";
         this.tbDarkness.TickFrequency = 25;
         this.cbGreyscale.AutoSize = true;
         this.cbGreyscale.Location = new Point(8, 227);
         this.cbGreyscale.Name = "cbGreyscale";
         this.cbGreyscale.Text = "Greyscale";
         this.cbInvert.AutoSize = true;
         this.cbInvert.Location = new Point(8, 254);
         this.cbInvert.Name = "cbInvert";
         this.cbInvert.Text = "Invert";
         // 
         // groupBox27
         // 
         this.groupBox27.Controls.AddRange(new Control[] {
            this.cbDeinterlace,
            this.rbDeintBlendEnabled,
            this.label88,
            this.edDeintBlendThreshold1,
            this.label89,
            this.edDeintBlendThreshold2,
            this.label90,
            this.edDeintBlendConstants1,
            this.label91,
            this.edDeintBlendConstants2,
            this.rbDeintCAVTEnabled,
            this.label92,
            this.edDeintCAVTThreshold,
            this.rbDeintTriangleEnabled,
            this.label93,
            this.edDeintTriangleWeight});
         this.groupBox27.Location = new Point(352, 6);
         this.groupBox27.Name = "groupBox27";
         this.groupBox27.Size = new Size(340, 296);
         this.groupBox27.Text = "Deinterlace";
         this.cbDeinterlace.AutoSize = true;
         this.cbDeinterlace.Location = new Point(8, 20);
         this.cbDeinterlace.Name = "cbDeinterlace";
         this.cbDeinterlace.Text = "Deinterlace";
         this.rbDeintBlendEnabled.AutoSize = true;
         this.rbDeintBlendEnabled.Checked = true;
         this.rbDeintBlendEnabled.Location = new Point(8, 47);
         this.rbDeintBlendEnabled.Name = "rbDeintBlendEnabled";
         this.rbDeintBlendEnabled.Text = "Blend";
         this.label88.Location = new Point(8, 77);
         this.label88.Text = "Threshold 1";
         this.edDeintBlendThreshold1.Location = new Point(128, 74);
         this.edDeintBlendThreshold1.Name = "edDeintBlendThreshold1";
         this.edDeintBlendThreshold1.Text = "5";
         this.label89.Location = new Point(8, 104);
         this.label89.Text = "Threshold 2";
         this.edDeintBlendThreshold2.Location = new Point(128, 101);
         this.edDeintBlendThreshold2.Name = "edDeintBlendThreshold2";
         this.edDeintBlendThreshold2.Text = "9";
         this.label90.Location = new Point(8, 131);
         this.label90.Text = "Constant 1 (x10)";
         this.edDeintBlendConstants1.Location = new Point(128, 128);
         this.edDeintBlendConstants1.Name = "edDeintBlendConstants1";
         this.edDeintBlendConstants1.Text = "3";
         this.label91.Location = new Point(8, 158);
         this.label91.Text = "Constant 2 (x10)";
         this.edDeintBlendConstants2.Location = new Point(128, 155);
         this.edDeintBlendConstants2.Name = "edDeintBlendConstants2";
         this.edDeintBlendConstants2.Text = "6";
         this.rbDeintCAVTEnabled.AutoSize = true;
         this.rbDeintCAVTEnabled.Location = new Point(8, 182);
         this.rbDeintCAVTEnabled.Name = "rbDeintCAVTEnabled";
         this.rbDeintCAVTEnabled.Text = "CAVT";
         this.label92.Location = new Point(8, 212);
         this.label92.Text = "Threshold";
         this.edDeintCAVTThreshold.Location = new Point(128, 209);
         this.edDeintCAVTThreshold.Name = "edDeintCAVTThreshold";
         this.edDeintCAVTThreshold.Text = "20";
         this.rbDeintTriangleEnabled.AutoSize = true;
         this.rbDeintTriangleEnabled.Location = new Point(8, 236);
         this.rbDeintTriangleEnabled.Name = "rbDeintTriangleEnabled";
         this.rbDeintTriangleEnabled.Text = "Triangle";
         this.label93.Location = new Point(8, 266);
         this.label93.Text = "Weight";
         this.edDeintTriangleWeight.Location = new Point(128, 263);
         this.edDeintTriangleWeight.Name = "edDeintTriangleWeight";
         this.edDeintTriangleWeight.Text = "180";
         // 
         // groupBox28
         // 
         this.groupBox28.Controls.AddRange(new Control[] {
            this.cbDenoise,
            this.rbDenoiseCAST,
            this.rbDenoiseMosquito});
         this.groupBox28.Location = new Point(352, 308);
         this.groupBox28.Name = "groupBox28";
         this.groupBox28.Size = new Size(340, 80);
         this.groupBox28.Text = "Denoise";
         this.cbDenoise.AutoSize = true;
         this.cbDenoise.Location = new Point(8, 20);
         this.cbDenoise.Name = "cbDenoise";
         this.cbDenoise.Text = "Denoise";
         this.rbDenoiseCAST.AutoSize = true;
         this.rbDenoiseCAST.Checked = true;
         this.rbDenoiseCAST.Location = new Point(8, 47);
         this.rbDenoiseCAST.Name = "rbDenoiseCAST";
         this.rbDenoiseCAST.Text = "CAST";
         this.rbDenoiseMosquito.AutoSize = true;
         this.rbDenoiseMosquito.Location = new Point(172, 47);
         this.rbDenoiseMosquito.Name = "rbDenoiseMosquito";
         this.rbDenoiseMosquito.Text = "Mosquito";
         // 
         // tabPage9
         // 
         this.tabPage9.Controls.AddRange(new Control[] {
            this.groupBox29,
            this.groupBox30});
         this.tabPage9.Name = "tabPage9";
         this.tabPage9.Text = "Logo, chroma key";
         // 
         // groupBox29
         // 
         this.groupBox29.Controls.AddRange(new Control[] {
            this.cbGraphicLogo,
            this.label94,
            this.edGraphicLogoFilename,
            this.label95,
            this.edGraphicLogoLeft,
            this.label96,
            this.edGraphicLogoTop,
            this.cbGraphicLogoShowAlways,
            this.label97,
            this.edGraphicLogoStartTime,
            this.label98,
            this.edGraphicLogoStopTime,
            this.label99,
            this.tbGraphicLogoTransp,
            this.cbGraphicLogoUseColorKey,
            this.label100,
            this.pnGraphicLogoColorKey});
         this.groupBox29.Location = new Point(6, 6);
         this.groupBox29.Name = "groupBox29";
         this.groupBox29.Size = new Size(340, 314);
         this.groupBox29.Text = "Picture logo";
         this.cbGraphicLogo.AutoSize = true;
         this.cbGraphicLogo.Location = new Point(8, 20);
         this.cbGraphicLogo.Name = "cbGraphicLogo";
         this.cbGraphicLogo.Text = "Picture logo";
         this.label94.Location = new Point(8, 50);
         this.label94.Text = "File name";
         this.edGraphicLogoFilename.Location = new Point(128, 47);
         this.edGraphicLogoFilename.Name = "edGraphicLogoFilename";
         this.edGraphicLogoFilename.Size = new Size(200, 20);
         this.label95.Location = new Point(8, 77);
         this.label95.Text = "Left";
         this.edGraphicLogoLeft.Location = new Point(128, 74);
         this.edGraphicLogoLeft.Name = "edGraphicLogoLeft";
         this.edGraphicLogoLeft.Text = "10";
         this.label96.Location = new Point(8, 104);
         this.label96.Text = "Top";
         this.edGraphicLogoTop.Location = new Point(128, 101);
         this.edGraphicLogoTop.Name = "edGraphicLogoTop";
         this.edGraphicLogoTop.Text = "10";
         this.cbGraphicLogoShowAlways.AutoSize = true;
         this.cbGraphicLogoShowAlways.Checked = true;
         this.cbGraphicLogoShowAlways.Location = new Point(8, 128);
         this.cbGraphicLogoShowAlways.Name = "cbGraphicLogoShowAlways";
         this.cbGraphicLogoShowAlways.Text = "Show always";
         this.label97.Location = new Point(8, 158);
         this.label97.Text = "Start time (ms)";
         this.edGraphicLogoStartTime.Location = new Point(128, 155);
         this.edGraphicLogoStartTime.Name = "edGraphicLogoStartTime";
         this.edGraphicLogoStartTime.Text = "0";
         this.label98.Location = new Point(8, 185);
         this.label98.Text = "Stop time (ms)";
         this.edGraphicLogoStopTime.Location = new Point(128, 182);
         this.edGraphicLogoStopTime.Name = "edGraphicLogoStopTime";
         this.edGraphicLogoStopTime.Text = "0";
         this.label99.Location = new Point(8, 212);
         this.label99.Text = "Transparency";
         this.tbGraphicLogoTransp.Location = new Point(128, 209);
         this.tbGraphicLogoTransp.Maximum = 255;
         this.tbGraphicLogoTransp.Name = "tbGraphicLogoTransp";
         this.tbGraphicLogoTransp.TickFrequency = 25;
         this.tbGraphicLogoTransp.Value = 255;
         this.cbGraphicLogoUseColorKey.AutoSize = true;
         this.cbGraphicLogoUseColorKey.Location = new Point(8, 254);
         this.cbGraphicLogoUseColorKey.Name = "cbGraphicLogoUseColorKey";
         this.cbGraphicLogoUseColorKey.Text = "Use color key";
         this.label100.Location = new Point(8, 284);
         this.label100.Text = "Color key";
         this.pnGraphicLogoColorKey.BackColor = Color.Fuchsia;
         this.pnGraphicLogoColorKey.BorderStyle = BorderStyle.FixedSingle;
         this.pnGraphicLogoColorKey.Location = new Point(128, 281);
         this.pnGraphicLogoColorKey.Name = "pnGraphicLogoColorKey";
         this.pnGraphicLogoColorKey.Size = new Size(40, 20);
         // 
         // groupBox30
         // 
         this.groupBox30.Controls.AddRange(new Control[] {
            this.cbChromaKeyEnabled,
            this.label101,
            this.tbChromaKeyContrastLow,
            this.label102,
            this.tbChromaKeyContrastHigh,
            this.label103,
            this.edChromaKeyImage,
            this.rbChromaKeyGreen,
            this.rbChromaKeyBlue,
            this.rbChromaKeyUserDefined});
         this.groupBox30.Location = new Point(352, 6);
         this.groupBox30.Name = "groupBox30";
         this.groupBox30.Size = new Size(340, 251);
         this.groupBox30.Text = "Chroma key";
         this.cbChromaKeyEnabled.AutoSize = true;
         this.cbChromaKeyEnabled.Location = new Point(8, 20);
         this.cbChromaKeyEnabled.Name = "cbChromaKeyEnabled";
         this.cbChromaKeyEnabled.Text = "Chroma key";
         this.label101.Location = new Point(8, 50);
         this.label101.Text = "Contrast low";
         this.tbChromaKeyContrastLow.Location = new Point(128, 47);
         this.tbChromaKeyContrastLow.Maximum = 255;
         this.tbChromaKeyContrastLow.Name = "tbChromaKeyContrastLow";
         this.tbChromaKeyContrastLow.TickFrequency = 25;
         this.tbChromaKeyContrastLow.Value = 10;
         this.label102.Location = new Point(8, 95);
         this.label102.Text = "Contrast high";
         this.tbChromaKeyContrastHigh.Location = new Point(128, 92);
         this.tbChromaKeyContrastHigh.Maximum = 255;
         this.tbChromaKeyContrastHigh.Name = "tbChromaKeyContrastHigh";
         this.tbChromaKeyContrastHigh.TickFrequency = 25;
         this.tbChromaKeyContrastHigh.Value = 100;
         this.label103.Location = new Point(8, 140);
         this.label103.Text = "Background image";
         this.edChromaKeyImage.Location = new Point(128, 137);
         this.edChromaKeyImage.Name = "edChromaKeyImage";
         this.edChromaKeyImage.Size = new Size(200, 20);
         this.rbChromaKeyGreen.AutoSize = true;
         this.rbChromaKeyGreen.Checked = true;
         this.rbChromaKeyGreen.Location = new Point(8, 164);
         this.rbChromaKeyGreen.Name = "rbChromaKeyGreen";
         this.rbChromaKeyGreen.Text = "Green";
         this.rbChromaKeyBlue.AutoSize = true;
         this.rbChromaKeyBlue.Location = new Point(8, 191);
         this.rbChromaKeyBlue.Name = "rbChromaKeyBlue";
         this.rbChromaKeyBlue.Text = "Blue";
         this.rbChromaKeyUserDefined.AutoSize = true;
         this.rbChromaKeyUserDefined.Location = new Point(8, 218);
         this.rbChromaKeyUserDefined.Name = "rbChromaKeyUserDefined";
         this.rbChromaKeyUserDefined.Text = "User defined";
         // 
         // tabPage10
         // 
         this.tabPage10.Controls.AddRange(new Control[] {
            this.groupBox31,
            this.groupBox32,
            this.groupBox33,
            this.groupBox34});
         this.tabPage10.Name = "tabPage10";
         this.tabPage10.Text = "Text logo";
         // 
         // groupBox31
         // 
         this.groupBox31.Controls.AddRange(new Control[] {
            this.cbTextLogo,
            this.label104,
            this.edTextLogo,
            this.label105,
            this.edTextLogoLeft,
            this.label106,
            this.edTextLogoTop,
            this.cbTextLogoTranspBG,
            this.label107,
            this.pnTextLogoBGColor,
            this.cbTextLogoVertical,
            this.cbTextLogoRightToLeft,
            this.label108,
            this.cbTextLogoAlign,
            this.label109,
            this.cbTextLogoAntialiasing,
            this.label110,
            this.cbTextLogoDrawMode,
            this.cbTextLogoUseRect,
            this.label111,
            this.edTextLogoWidth,
            this.label112,
            this.edTextLogoHeight,
            this.label113,
            this.tbTextLogoTransp});
         this.groupBox31.Location = new Point(6, 6);
         this.groupBox31.Name = "groupBox31";
         this.groupBox31.Size = new Size(340, 476);
         this.groupBox31.Text = "Text";
         this.cbTextLogo.AutoSize = true;
         this.cbTextLogo.Location = new Point(8, 20);
         this.cbTextLogo.Name = "cbTextLogo";
         this.cbTextLogo.Text = "Text logo";
         this.label104.Location = new Point(8, 50);
         this.label104.Text = "Text";
         this.edTextLogo.Location = new Point(128, 47);
         this.edTextLogo.Name = "edTextLogo";
         this.edTextLogo.Size = new Size(200, 20);
         this.edTextLogo.Text = "Text logo";
         this.label105.Location = new Point(8, 77);
         this.label105.Text = "Left";
         this.edTextLogoLeft.Location = new Point(128, 74);
         this.edTextLogoLeft.Name = "edTextLogoLeft";
         this.edTextLogoLeft.Text = "10";
         this.label106.Location = new Point(8, 104);
         this.label106.Text = "Top";
         this.edTextLogoTop.Location = new Point(128, 101);
         this.edTextLogoTop.Name = "edTextLogoTop";
         this.edTextLogoTop.Text = "10";
         this.cbTextLogoTranspBG.AutoSize = true;
         this.cbTextLogoTranspBG.Checked = true;
         this.cbTextLogoTranspBG.Location = new Point(8, 155);
         this.cbTextLogoTranspBG.Name = "cbTextLogoTranspBG";
         this.cbTextLogoTranspBG.Text = "Transparent background";
         this.label107.Location = new Point(8, 185);
         this.label107.Text = "Background color";
         this.pnTextLogoBGColor.BackColor = Color.White;
         this.pnTextLogoBGColor.BorderStyle = BorderStyle.FixedSingle;
         this.pnTextLogoBGColor.Location = new Point(128, 182);
         this.pnTextLogoBGColor.Name = "pnTextLogoBGColor";
         this.pnTextLogoBGColor.Size = new Size(40, 20);
         this.cbTextLogoVertical.AutoSize = true;
         this.cbTextLogoVertical.Location = new Point(8, 209);
         this.cbTextLogoVertical.Name = "cbTextLogoVertical";
         this.cbTextLogoVertical.Text = "Vertical";
         this.cbTextLogoRightToLeft.AutoSize = true;
         this.cbTextLogoRightToLeft.Location = new Point(8, 236);
         this.cbTextLogoRightToLeft.Name = "cbTextLogoRightToLeft";
         this.cbTextLogoRightToLeft.Text = "Right to left";
         this.label108.Location = new Point(8, 266);
         this.label108.Text = "Align";
         this.cbTextLogoAlign.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbTextLogoAlign.Items.AddRange(new object[] { "Left", "Center", "Right" });
         this.cbTextLogoAlign.Location = new Point(128, 263);
         this.cbTextLogoAlign.Name = "cbTextLogoAlign";
         this.cbTextLogoAlign.Size = new Size(200, 21);
         this.label109.Location = new Point(8, 293);
         this.label109.Text = "Antialiasing";
         this.cbTextLogoAntialiasing.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbTextLogoAntialiasing.Items.AddRange(new object[] { "System default", "Single bit per pixel grid fit", "Single bit per pixel", "Antialias grid fit", "Antialias", "ClearType grid fit" });
         this.cbTextLogoAntialiasing.Location = new Point(128, 290);
         this.cbTextLogoAntialiasing.Name = "cbTextLogoAntialiasing";
         this.cbTextLogoAntialiasing.Size = new Size(200, 21);
         this.label110.Location = new Point(8, 320);
         this.label110.Text = "Draw mode";
         this.cbTextLogoDrawMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbTextLogoDrawMode.Items.AddRange(new object[] { "Default", "High speed", "High quality" });
         this.cbTextLogoDrawMode.Location = new Point(128, 317);
         this.cbTextLogoDrawMode.Name = "cbTextLogoDrawMode";
         this.cbTextLogoDrawMode.Size = new Size(200, 21);
         this.cbTextLogoUseRect.AutoSize = true;
         this.cbTextLogoUseRect.Location = new Point(8, 344);
         this.cbTextLogoUseRect.Name = "cbTextLogoUseRect";
         this.cbTextLogoUseRect.Text = "Use rectangle";
         this.label111.Location = new Point(8, 374);
         this.label111.Text = "Width";
         this.edTextLogoWidth.Location = new Point(128, 371);
         this.edTextLogoWidth.Name = "edTextLogoWidth";
         this.edTextLogoWidth.Text = "200";
         this.label112.Location = new Point(8, 401);
         this.label112.Text = "Height";
         this.edTextLogoHeight.Location = new Point(128, 398);
         this.edTextLogoHeight.Name = "edTextLogoHeight";
         this.edTextLogoHeight.Text = "100";
         this.label113.Location = new Point(8, 428);
         this.label113.Text = "Transparency";
         this.tbTextLogoTransp.Location = new Point(128, 425);
         this.tbTextLogoTransp.Maximum = 255;
         this.tbTextLogoTransp.Name = "tbTextLogoTransp";
         this.tbTextLogoTransp.TickFrequency = 25;
         this.tbTextLogoTransp.Value = 255;
         // 
         // groupBox32
         // 
         this.groupBox32.Controls.AddRange(new Control[] {
            this.rbTextLogoDegree0,
            this.rbTextLogoDegree90,
            this.rbTextLogoDegree180,
            this.rbTextLogoDegree270});
         this.groupBox32.Location = new Point(6, 488);
         this.groupBox32.Name = "groupBox32";
         this.groupBox32.Size = new Size(340, 80);
         this.groupBox32.Text = "Rotation";
         this.rbTextLogoDegree0.AutoSize = true;
         this.rbTextLogoDegree0.Checked = true;
         this.rbTextLogoDegree0.Location = new Point(8, 20);
         this.rbTextLogoDegree0.Name = "rbTextLogoDegree0";
         this.rbTextLogoDegree0.Text = "0 degrees";
         this.rbTextLogoDegree90.AutoSize = true;
         this.rbTextLogoDegree90.Location = new Point(172, 20);
         this.rbTextLogoDegree90.Name = "rbTextLogoDegree90";
         this.rbTextLogoDegree90.Text = "90 degrees";
         this.rbTextLogoDegree180.AutoSize = true;
         this.rbTextLogoDegree180.Location = new Point(8, 47);
         this.rbTextLogoDegree180.Name = "rbTextLogoDegree180";
         this.rbTextLogoDegree180.Text = "180 degrees";
         this.rbTextLogoDegree270.AutoSize = true;
         this.rbTextLogoDegree270.Location = new Point(172, 47);
         this.rbTextLogoDegree270.Name = "rbTextLogoDegree270";
         this.rbTextLogoDegree270.Text = "270 degrees";
         // 
         // groupBox33
         // 
         this.groupBox33.Controls.AddRange(new Control[] {
            this.rbTextLogoFlipNone,
            this.rbTextLogoFlipX,
            this.rbTextLogoFlipY,
            this.rbTextLogoFlipXY});
         this.groupBox33.Location = new Point(352, 6);
         this.groupBox33.Name = "groupBox33";
         this.groupBox33.Size = new Size(340, 80);
         this.groupBox33.Text = "Flip";
         this.rbTextLogoFlipNone.AutoSize = true;
         this.rbTextLogoFlipNone.Checked = true;
         this.rbTextLogoFlipNone.Location = new Point(8, 20);
         this.rbTextLogoFlipNone.Name = "rbTextLogoFlipNone";
         this.rbTextLogoFlipNone.Text = "None";
         this.rbTextLogoFlipX.AutoSize = true;
         this.rbTextLogoFlipX.Location = new Point(172, 20);
         this.rbTextLogoFlipX.Name = "rbTextLogoFlipX";
         this.rbTextLogoFlipX.Text = "X";
         this.rbTextLogoFlipY.AutoSize = true;
         this.rbTextLogoFlipY.Location = new Point(8, 47);
         this.rbTextLogoFlipY.Name = "rbTextLogoFlipY";
         this.rbTextLogoFlipY.Text = "Y";
         this.rbTextLogoFlipXY.AutoSize = true;
         this.rbTextLogoFlipXY.Location = new Point(172, 47);
         this.rbTextLogoFlipXY.Name = "rbTextLogoFlipXY";
         this.rbTextLogoFlipXY.Text = "X and Y";
         // 
         // groupBox34
         // 
         this.groupBox34.Controls.AddRange(new Control[] {
            this.cbTextLogoGradientEnabled,
            this.label114,
            this.cbTextLogoGradMode,
            this.label115,
            this.pnTextLogoGradColor1,
            this.label116,
            this.pnTextLogoGradColor2,
            this.label117,
            this.cbTextLogoEffectrMode,
            this.label118,
            this.pnTextLogoInnerColor,
            this.label119,
            this.pnTextLogoOuterColor,
            this.label120,
            this.edTextLogoInnerSize,
            this.label121,
            this.edTextLogoOuterSize,
            this.cbTextLogoShapeEnabled,
            this.label122,
            this.cbTextLogoShapeType,
            this.label123,
            this.edTextLogoShapeLeft,
            this.label124,
            this.edTextLogoShapeTop,
            this.label125,
            this.edTextLogoShapeWidth,
            this.label126,
            this.edTextLogoShapeHeight,
            this.label127,
            this.pnTextLogoShapeColor,
            this.btTextLogoUpdateParams});
         this.groupBox34.Location = new Point(352, 92);
         this.groupBox34.Name = "groupBox34";
         this.groupBox34.Size = new Size(340, 485);
         this.groupBox34.Text = "Gradient, effect and shape";
         this.cbTextLogoGradientEnabled.AutoSize = true;
         this.cbTextLogoGradientEnabled.Location = new Point(8, 20);
         this.cbTextLogoGradientEnabled.Name = "cbTextLogoGradientEnabled";
         this.cbTextLogoGradientEnabled.Text = "Gradient";
         this.label114.Location = new Point(8, 50);
         this.label114.Text = "Gradient mode";
         this.cbTextLogoGradMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbTextLogoGradMode.Items.AddRange(new object[] { "Horizontal", "Vertical", "Forward diagonal", "Backward diagonal" });
         this.cbTextLogoGradMode.Location = new Point(128, 47);
         this.cbTextLogoGradMode.Name = "cbTextLogoGradMode";
         this.cbTextLogoGradMode.Size = new Size(200, 21);
         this.label115.Location = new Point(8, 77);
         this.label115.Text = "Gradient color 1";
         this.pnTextLogoGradColor1.BackColor = Color.Red;
         this.pnTextLogoGradColor1.BorderStyle = BorderStyle.FixedSingle;
         this.pnTextLogoGradColor1.Location = new Point(128, 74);
         this.pnTextLogoGradColor1.Name = "pnTextLogoGradColor1";
         this.pnTextLogoGradColor1.Size = new Size(40, 20);
         this.label116.Location = new Point(8, 104);
         this.label116.Text = "Gradient color 2";
         this.pnTextLogoGradColor2.BackColor = Color.Blue;
         this.pnTextLogoGradColor2.BorderStyle = BorderStyle.FixedSingle;
         this.pnTextLogoGradColor2.Location = new Point(128, 101);
         this.pnTextLogoGradColor2.Name = "pnTextLogoGradColor2";
         this.pnTextLogoGradColor2.Size = new Size(40, 20);
         this.label117.Location = new Point(8, 131);
         this.label117.Text = "Effect";
         this.cbTextLogoEffectrMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbTextLogoEffectrMode.Items.AddRange(new object[] { "None", "Outline", "Shadow", "Glow" });
         this.cbTextLogoEffectrMode.Location = new Point(128, 128);
         this.cbTextLogoEffectrMode.Name = "cbTextLogoEffectrMode";
         this.cbTextLogoEffectrMode.Size = new Size(200, 21);
         this.label118.Location = new Point(8, 158);
         this.label118.Text = "Inner color";
         this.pnTextLogoInnerColor.BackColor = Color.Yellow;
         this.pnTextLogoInnerColor.BorderStyle = BorderStyle.FixedSingle;
         this.pnTextLogoInnerColor.Location = new Point(128, 155);
         this.pnTextLogoInnerColor.Name = "pnTextLogoInnerColor";
         this.pnTextLogoInnerColor.Size = new Size(40, 20);
         this.label119.Location = new Point(8, 185);
         this.label119.Text = "Outer color";
         this.pnTextLogoOuterColor.BackColor = Color.Black;
         this.pnTextLogoOuterColor.BorderStyle = BorderStyle.FixedSingle;
         this.pnTextLogoOuterColor.Location = new Point(128, 182);
         this.pnTextLogoOuterColor.Name = "pnTextLogoOuterColor";
         this.pnTextLogoOuterColor.Size = new Size(40, 20);
         this.label120.Location = new Point(8, 212);
         this.label120.Text = "Inner size";
         this.edTextLogoInnerSize.Location = new Point(128, 209);
         this.edTextLogoInnerSize.Name = "edTextLogoInnerSize";
         this.edTextLogoInnerSize.Text = "1";
         this.label121.Location = new Point(8, 239);
         this.label121.Text = "Outer size";
         this.edTextLogoOuterSize.Location = new Point(128, 236);
         this.edTextLogoOuterSize.Name = "edTextLogoOuterSize";
         this.edTextLogoOuterSize.Text = "1";
         this.cbTextLogoShapeEnabled.AutoSize = true;
         this.cbTextLogoShapeEnabled.Location = new Point(8, 263);
         this.cbTextLogoShapeEnabled.Name = "cbTextLogoShapeEnabled";
         this.cbTextLogoShapeEnabled.Text = "Shape";
         this.label122.Location = new Point(8, 293);
         this.label122.Text = "Shape type";
         this.cbTextLogoShapeType.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbTextLogoShapeType.Items.AddRange(new object[] { "Rectangle", "Rounded rectangle", "Ellipse" });
         this.cbTextLogoShapeType.Location = new Point(128, 290);
         this.cbTextLogoShapeType.Name = "cbTextLogoShapeType";
         this.cbTextLogoShapeType.Size = new Size(200, 21);
         this.label123.Location = new Point(8, 320);
         this.label123.Text = "Shape left";
         this.edTextLogoShapeLeft.Location = new Point(128, 317);
         this.edTextLogoShapeLeft.Name = "edTextLogoShapeLeft";
         this.edTextLogoShapeLeft.Text = "0";
         this.label124.Location = new Point(8, 347);
         this.label124.Text = "Shape top";
         this.edTextLogoShapeTop.Location = new Point(128, 344);
         this.edTextLogoShapeTop.Name = "edTextLogoShapeTop";
         this.edTextLogoShapeTop.Text = "0";
         this.label125.Location = new Point(8, 374);
         this.label125.Text = "Shape width";
         this.edTextLogoShapeWidth.Location = new Point(128, 371);
         this.edTextLogoShapeWidth.Name = "edTextLogoShapeWidth";
         this.edTextLogoShapeWidth.Text = "200";
         this.label126.Location = new Point(8, 401);
         this.label126.Text = "Shape height";
         this.edTextLogoShapeHeight.Location = new Point(128, 398);
         this.edTextLogoShapeHeight.Name = "edTextLogoShapeHeight";
         this.edTextLogoShapeHeight.Text = "50";
         this.label127.Location = new Point(8, 428);
         this.label127.Text = "Shape color";
         this.pnTextLogoShapeColor.BackColor = Color.Gray;
         this.pnTextLogoShapeColor.BorderStyle = BorderStyle.FixedSingle;
         this.pnTextLogoShapeColor.Location = new Point(128, 425);
         this.pnTextLogoShapeColor.Name = "pnTextLogoShapeColor";
         this.pnTextLogoShapeColor.Size = new Size(40, 20);
         this.btTextLogoUpdateParams.Location = new Point(8, 452);
         this.btTextLogoUpdateParams.Name = "btTextLogoUpdateParams";
         this.btTextLogoUpdateParams.Size = new Size(312, 23);
         this.btTextLogoUpdateParams.Text = "Update text logo";
         this.btTextLogoUpdateParams.Click += new System.EventHandler(this.btTextLogoUpdateParams_Click);
         // 
         // tabPage11
         // 
         this.tabPage11.Controls.AddRange(new Control[] {
            this.groupBox35,
            this.groupBox36,
            this.groupBox37,
            this.groupBox38,
            this.groupBox39,
            this.groupBox40,
            this.groupBox41});
         this.tabPage11.Name = "tabPage11";
         this.tabPage11.Text = "Display";
         // 
         // groupBox35
         // 
         this.groupBox35.Controls.AddRange(new Control[] {
            this.rbVMR9,
            this.rbEVR,
            this.rbVR,
            this.rbOverlayMixer});
         this.groupBox35.Location = new Point(6, 6);
         this.groupBox35.Name = "groupBox35";
         this.groupBox35.Size = new Size(340, 80);
         this.groupBox35.Text = "Video renderer";
         this.rbVMR9.AutoSize = true;
         this.rbVMR9.Checked = true;
         this.rbVMR9.Location = new Point(8, 20);
         this.rbVMR9.Name = "rbVMR9";
         this.rbVMR9.Text = "VMR-9";
         this.rbEVR.AutoSize = true;
         this.rbEVR.Location = new Point(172, 20);
         this.rbEVR.Name = "rbEVR";
         this.rbEVR.Text = "EVR";
         this.rbVR.AutoSize = true;
         this.rbVR.Location = new Point(8, 47);
         this.rbVR.Name = "rbVR";
         this.rbVR.Text = "Video renderer";
         this.rbOverlayMixer.AutoSize = true;
         this.rbOverlayMixer.Location = new Point(172, 47);
         this.rbOverlayMixer.Name = "rbOverlayMixer";
         this.rbOverlayMixer.Text = "Overlay mixer";
         // 
         // groupBox36
         // 
         this.groupBox36.Controls.AddRange(new Control[] {
            this.cbStretch,
            this.cbDeinterlaceUseDefault,
            this.label128,
            this.cbDeinterlaceModes,
            this.label129,
            this.cbPIPMode});
         this.groupBox36.Location = new Point(6, 92);
         this.groupBox36.Name = "groupBox36";
         this.groupBox36.Size = new Size(340, 134);
         this.groupBox36.Text = "Screen";
         this.cbStretch.AutoSize = true;
         this.cbStretch.Checked = true;
         this.cbStretch.Location = new Point(8, 20);
         this.cbStretch.Name = "cbStretch";
         this.cbStretch.Text = "Stretch";
         this.cbDeinterlaceUseDefault.AutoSize = true;
         this.cbDeinterlaceUseDefault.Checked = true;
         this.cbDeinterlaceUseDefault.Location = new Point(8, 47);
         this.cbDeinterlaceUseDefault.Name = "cbDeinterlaceUseDefault";
         this.cbDeinterlaceUseDefault.Text = "Renderer deinterlace: use default";
         this.label128.Location = new Point(8, 77);
         this.label128.Text = "Deinterlace mode";
         this.cbDeinterlaceModes.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbDeinterlaceModes.Location = new Point(128, 74);
         this.cbDeinterlaceModes.Name = "cbDeinterlaceModes";
         this.cbDeinterlaceModes.Size = new Size(200, 21);
         this.label129.Location = new Point(8, 104);
         this.label129.Text = "PIP mode";
         this.cbPIPMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbPIPMode.Items.AddRange(new object[] { "Custom", "Horizontal", "Vertical", "Mosaic" });
         this.cbPIPMode.Location = new Point(128, 101);
         this.cbPIPMode.Name = "cbPIPMode";
         this.cbPIPMode.Size = new Size(200, 21);
         // 
         // groupBox37
         // 
         this.groupBox37.Controls.AddRange(new Control[] {
            this.cbUseAdditionalScreens,
            this.pnScreen1,
            this.pnScreen2,
            this.pnScreen3});
         this.groupBox37.Location = new Point(6, 232);
         this.groupBox37.Name = "groupBox37";
         this.groupBox37.Size = new Size(340, 133);
         this.groupBox37.Text = "Additional screens";
         this.cbUseAdditionalScreens.AutoSize = true;
         this.cbUseAdditionalScreens.Location = new Point(8, 20);
         this.cbUseAdditionalScreens.Name = "cbUseAdditionalScreens";
         this.cbUseAdditionalScreens.Text = "Use additional screens";
         this.pnScreen1.BackColor = Color.Black;
         this.pnScreen1.BorderStyle = BorderStyle.FixedSingle;
         this.pnScreen1.Location = new Point(8, 47);
         this.pnScreen1.Name = "pnScreen1";
         this.pnScreen1.Size = new Size(101, 75);
         this.pnScreen2.BackColor = Color.Black;
         this.pnScreen2.BorderStyle = BorderStyle.FixedSingle;
         this.pnScreen2.Location = new Point(117, 47);
         this.pnScreen2.Name = "pnScreen2";
         this.pnScreen2.Size = new Size(101, 75);
         this.pnScreen3.BackColor = Color.Black;
         this.pnScreen3.BorderStyle = BorderStyle.FixedSingle;
         this.pnScreen3.Location = new Point(226, 47);
         this.pnScreen3.Name = "pnScreen3";
         this.pnScreen3.Size = new Size(101, 75);
         // 
         // groupBox38
         // 
         this.groupBox38.Controls.AddRange(new Control[] {
            this.cbResize,
            this.label130,
            this.edResizeWidth,
            this.label131,
            this.edResizeHeight,
            this.label132,
            this.cbResizeMode,
            this.cbResizeLetterbox});
         this.groupBox38.Location = new Point(352, 6);
         this.groupBox38.Name = "groupBox38";
         this.groupBox38.Size = new Size(340, 161);
         this.groupBox38.Text = "Resize";
         this.cbResize.AutoSize = true;
         this.cbResize.Location = new Point(8, 20);
         this.cbResize.Name = "cbResize";
         this.cbResize.Text = "Resize";
         this.label130.Location = new Point(8, 50);
         this.label130.Text = "Width";
         this.edResizeWidth.Location = new Point(128, 47);
         this.edResizeWidth.Name = "edResizeWidth";
         this.edResizeWidth.Text = "640";
         this.label131.Location = new Point(8, 77);
         this.label131.Text = "Height";
         this.edResizeHeight.Location = new Point(128, 74);
         this.edResizeHeight.Name = "edResizeHeight";
         this.edResizeHeight.Text = "480";
         this.label132.Location = new Point(8, 104);
         this.label132.Text = "Mode";
         this.cbResizeMode.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbResizeMode.Items.AddRange(new object[] { "Stretch or crop", "Shrink", "Enlarge", "Stretch" });
         this.cbResizeMode.Location = new Point(128, 101);
         this.cbResizeMode.Name = "cbResizeMode";
         this.cbResizeMode.Size = new Size(200, 21);
         this.cbResizeLetterbox.AutoSize = true;
         this.cbResizeLetterbox.Location = new Point(8, 128);
         this.cbResizeLetterbox.Name = "cbResizeLetterbox";
         this.cbResizeLetterbox.Text = "Letterbox";
         // 
         // groupBox39
         // 
         this.groupBox39.Controls.AddRange(new Control[] {
            this.cbCrop,
            this.label133,
            this.edCropLeft,
            this.label134,
            this.edCropTop,
            this.label135,
            this.edCropRight,
            this.label136,
            this.edCropBottom});
         this.groupBox39.Location = new Point(352, 173);
         this.groupBox39.Name = "groupBox39";
         this.groupBox39.Size = new Size(340, 161);
         this.groupBox39.Text = "Crop";
         this.cbCrop.AutoSize = true;
         this.cbCrop.Location = new Point(8, 20);
         this.cbCrop.Name = "cbCrop";
         this.cbCrop.Text = "Crop";
         this.label133.Location = new Point(8, 50);
         this.label133.Text = "Left";
         this.edCropLeft.Location = new Point(128, 47);
         this.edCropLeft.Name = "edCropLeft";
         this.edCropLeft.Text = "0";
         this.label134.Location = new Point(8, 77);
         this.label134.Text = "Top";
         this.edCropTop.Location = new Point(128, 74);
         this.edCropTop.Name = "edCropTop";
         this.edCropTop.Text = "0";
         this.label135.Location = new Point(8, 104);
         this.label135.Text = "Right";
         this.edCropRight.Location = new Point(128, 101);
         this.edCropRight.Name = "edCropRight";
         this.edCropRight.Text = "0";
         this.label136.Location = new Point(8, 131);
         this.label136.Text = "Bottom";
         this.edCropBottom.Location = new Point(128, 128);
         this.edCropBottom.Name = "edCropBottom";
         this.edCropBottom.Text = "0";
         // 
         // groupBox40
         // 
         this.groupBox40.Controls.AddRange(new Control[] {
            this.label137,
            this.cbMPEGVideoDecoder,
            this.label138,
            this.cbMPEGAudioDecoder});
         this.groupBox40.Location = new Point(352, 340);
         this.groupBox40.Name = "groupBox40";
         this.groupBox40.Size = new Size(340, 80);
         this.groupBox40.Text = "MPEG decoders";
         this.label137.Location = new Point(8, 23);
         this.label137.Text = "Video decoder";
         this.cbMPEGVideoDecoder.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbMPEGVideoDecoder.Location = new Point(128, 20);
         this.cbMPEGVideoDecoder.Name = "cbMPEGVideoDecoder";
         this.cbMPEGVideoDecoder.Size = new Size(200, 21);
         this.label138.Location = new Point(8, 50);
         this.label138.Text = "Audio decoder";
         this.cbMPEGAudioDecoder.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbMPEGAudioDecoder.Location = new Point(128, 47);
         this.cbMPEGAudioDecoder.Name = "cbMPEGAudioDecoder";
         this.cbMPEGAudioDecoder.Size = new Size(200, 21);
         // 
         // groupBox41
         // 
         this.groupBox41.Controls.AddRange(new Control[] {
            this.rbDVResFull,
            this.rbDVResHalf,
            this.rbDVResQuarter,
            this.rbDVResDCAM});
         this.groupBox41.Location = new Point(352, 426);
         this.groupBox41.Name = "groupBox41";
         this.groupBox41.Size = new Size(340, 80);
         this.groupBox41.Text = "DV decoder resolution";
         this.rbDVResFull.AutoSize = true;
         this.rbDVResFull.Checked = true;
         this.rbDVResFull.Location = new Point(8, 20);
         this.rbDVResFull.Name = "rbDVResFull";
         this.rbDVResFull.Text = "Full";
         this.rbDVResHalf.AutoSize = true;
         this.rbDVResHalf.Location = new Point(172, 20);
         this.rbDVResHalf.Name = "rbDVResHalf";
         this.rbDVResHalf.Text = "Half";
         this.rbDVResQuarter.AutoSize = true;
         this.rbDVResQuarter.Location = new Point(8, 47);
         this.rbDVResQuarter.Name = "rbDVResQuarter";
         this.rbDVResQuarter.Text = "Quarter";
         this.rbDVResDCAM.AutoSize = true;
         this.rbDVResDCAM.Location = new Point(172, 47);
         this.rbDVResDCAM.Name = "rbDVResDCAM";
         this.rbDVResDCAM.Text = "DC quarter";
         // 
         // tabPage12
         // 
         this.tabPage12.Controls.AddRange(new Control[] {
            this.groupBox42,
            this.groupBox43});
         this.tabPage12.Name = "tabPage12";
         this.tabPage12.Text = "Network, motion";
         // 
         // groupBox42
         // 
         this.groupBox42.Controls.AddRange(new Control[] {
            this.cbNetworkStreaming,
            this.rbNetworkStreamingUseMainWMVSettings,
            this.rbNetworkStreamingUseExternalProfile,
            this.label139,
            this.edNetworkStreamingWMVProfile,
            this.label140,
            this.edMaximumClients,
            this.label141,
            this.edNetworkPort,
            this.cbNetworkStreamingAudioEnabled,
            this.label142,
            this.edNetworkURL});
         this.groupBox42.Location = new Point(6, 6);
         this.groupBox42.Name = "groupBox42";
         this.groupBox42.Size = new Size(340, 242);
         this.groupBox42.Text = "Network streaming";
         this.cbNetworkStreaming.AutoSize = true;
         this.cbNetworkStreaming.Location = new Point(8, 20);
         this.cbNetworkStreaming.Name = "cbNetworkStreaming";
         this.cbNetworkStreaming.Text = "Network streaming";
         this.rbNetworkStreamingUseMainWMVSettings.AutoSize = true;
         this.rbNetworkStreamingUseMainWMVSettings.Checked = true;
         this.rbNetworkStreamingUseMainWMVSettings.Location = new Point(8, 47);
         this.rbNetworkStreamingUseMainWMVSettings.Name = "rbNetworkStreamingUseMainWMVSettings";
         this.rbNetworkStreamingUseMainWMVSettings.Text = "Use the WMV tab settings";
         this.rbNetworkStreamingUseExternalProfile.AutoSize = true;
         this.rbNetworkStreamingUseExternalProfile.Location = new Point(8, 74);
         this.rbNetworkStreamingUseExternalProfile.Name = "rbNetworkStreamingUseExternalProfile";
         this.rbNetworkStreamingUseExternalProfile.Text = "Use a WMV profile file";
         this.label139.Location = new Point(8, 104);
         this.label139.Text = "Profile file";
         this.edNetworkStreamingWMVProfile.Location = new Point(128, 101);
         this.edNetworkStreamingWMVProfile.Name = "edNetworkStreamingWMVProfile";
         this.edNetworkStreamingWMVProfile.Size = new Size(200, 20);
         this.label140.Location = new Point(8, 131);
         this.label140.Text = "Maximum clients";
         this.edMaximumClients.Location = new Point(128, 128);
         this.edMaximumClients.Name = "edMaximumClients";
         this.edMaximumClients.Text = "10";
         this.label141.Location = new Point(8, 158);
         this.label141.Text = "Port";
         this.edNetworkPort.Location = new Point(128, 155);
         this.edNetworkPort.Name = "edNetworkPort";
         this.edNetworkPort.Text = "5000";
         this.cbNetworkStreamingAudioEnabled.AutoSize = true;
         this.cbNetworkStreamingAudioEnabled.Checked = true;
         this.cbNetworkStreamingAudioEnabled.Location = new Point(8, 182);
         this.cbNetworkStreamingAudioEnabled.Name = "cbNetworkStreamingAudioEnabled";
         this.cbNetworkStreamingAudioEnabled.Text = "Stream audio";
         this.label142.Location = new Point(8, 212);
         this.label142.Text = "URL";
         this.edNetworkURL.Location = new Point(128, 209);
         this.edNetworkURL.Name = "edNetworkURL";
         this.edNetworkURL.Size = new Size(200, 20);
         // 
         // groupBox43
         // 
         this.groupBox43.Controls.AddRange(new Control[] {
            this.cbMotDetEnabled,
            this.cbCompareRed,
            this.cbCompareGreen,
            this.cbCompareBlue,
            this.cbCompareGreyscale,
            this.cbMotDetHLEnabled,
            this.label143,
            this.cbMotDetHLColor,
            this.label144,
            this.tbMotDetHLThreshold,
            this.label145,
            this.edMotDetFrameInterval,
            this.label146,
            this.edMotDetMatrixWidth,
            this.label147,
            this.edMotDetMatrixHeight,
            this.cbMotDetDropFramesEnabled,
            this.label148,
            this.tbMotDetDropFramesThreshold,
            this.btMotDetUpdateSettings});
         this.groupBox43.Location = new Point(352, 6);
         this.groupBox43.Name = "groupBox43";
         this.groupBox43.Size = new Size(340, 440);
         this.groupBox43.Text = "Motion detection";
         this.cbMotDetEnabled.AutoSize = true;
         this.cbMotDetEnabled.Location = new Point(8, 20);
         this.cbMotDetEnabled.Name = "cbMotDetEnabled";
         this.cbMotDetEnabled.Text = "Motion detection";
         this.cbCompareRed.AutoSize = true;
         this.cbCompareRed.Location = new Point(8, 47);
         this.cbCompareRed.Name = "cbCompareRed";
         this.cbCompareRed.Text = "Compare red";
         this.cbCompareGreen.AutoSize = true;
         this.cbCompareGreen.Location = new Point(8, 74);
         this.cbCompareGreen.Name = "cbCompareGreen";
         this.cbCompareGreen.Text = "Compare green";
         this.cbCompareBlue.AutoSize = true;
         this.cbCompareBlue.Location = new Point(8, 101);
         this.cbCompareBlue.Name = "cbCompareBlue";
         this.cbCompareBlue.Text = "Compare blue";
         this.cbCompareGreyscale.AutoSize = true;
         this.cbCompareGreyscale.Checked = true;
         this.cbCompareGreyscale.Location = new Point(8, 128);
         this.cbCompareGreyscale.Name = "cbCompareGreyscale";
         this.cbCompareGreyscale.Text = "Compare greyscale";
         this.cbMotDetHLEnabled.AutoSize = true;
         this.cbMotDetHLEnabled.Checked = true;
         this.cbMotDetHLEnabled.Location = new Point(8, 155);
         this.cbMotDetHLEnabled.Name = "cbMotDetHLEnabled";
         this.cbMotDetHLEnabled.Text = "Highlight";
         this.label143.Location = new Point(8, 185);
         this.label143.Text = "Highlight color";
         this.cbMotDetHLColor.DropDownStyle = ComboBoxStyle.DropDownList;
         this.cbMotDetHLColor.Items.AddRange(new object[] { "Red", "Green", "Blue" });
         this.cbMotDetHLColor.Location = new Point(128, 182);
         this.cbMotDetHLColor.Name = "cbMotDetHLColor";
         this.cbMotDetHLColor.Size = new Size(200, 21);
         this.label144.Location = new Point(8, 212);
         this.label144.Text = "Highlight level";
         this.tbMotDetHLThreshold.Location = new Point(128, 209);
         this.tbMotDetHLThreshold.Maximum = 255;
         this.tbMotDetHLThreshold.Name = "tbMotDetHLThreshold";
         this.tbMotDetHLThreshold.TickFrequency = 25;
         this.tbMotDetHLThreshold.Value = 20;
         this.label145.Location = new Point(8, 257);
         this.label145.Text = "Frame interval";
         this.edMotDetFrameInterval.Location = new Point(128, 254);
         this.edMotDetFrameInterval.Name = "edMotDetFrameInterval";
         this.edMotDetFrameInterval.Text = "2";
         this.label146.Location = new Point(8, 284);
         this.label146.Text = "Matrix width";
         this.edMotDetMatrixWidth.Location = new Point(128, 281);
         this.edMotDetMatrixWidth.Name = "edMotDetMatrixWidth";
         this.edMotDetMatrixWidth.Text = "10";
         this.label147.Location = new Point(8, 311);
         this.label147.Text = "Matrix height";
         this.edMotDetMatrixHeight.Location = new Point(128, 308);
         this.edMotDetMatrixHeight.Name = "edMotDetMatrixHeight";
         this.edMotDetMatrixHeight.Text = "10";
         this.cbMotDetDropFramesEnabled.AutoSize = true;
         this.cbMotDetDropFramesEnabled.Location = new Point(8, 335);
         this.cbMotDetDropFramesEnabled.Name = "cbMotDetDropFramesEnabled";
         this.cbMotDetDropFramesEnabled.Text = "Drop frames";
         this.label148.Location = new Point(8, 365);
         this.label148.Text = "Drop threshold";
         this.tbMotDetDropFramesThreshold.Location = new Point(128, 362);
         this.tbMotDetDropFramesThreshold.Maximum = 255;
         this.tbMotDetDropFramesThreshold.Name = "tbMotDetDropFramesThreshold";
         this.tbMotDetDropFramesThreshold.TickFrequency = 25;
         this.tbMotDetDropFramesThreshold.Value = 5;
         this.btMotDetUpdateSettings.Location = new Point(8, 407);
         this.btMotDetUpdateSettings.Name = "btMotDetUpdateSettings";
         this.btMotDetUpdateSettings.Size = new Size(312, 23);
         this.btMotDetUpdateSettings.Text = "Update settings";
         this.btMotDetUpdateSettings.Click += new System.EventHandler(this.btMotDetUpdateSettings_Click);
         // 
         // tabPage13
         // 
         this.tabPage13.Controls.AddRange(new Control[] {
            this.groupBox44,
            this.groupBox45,
            this.groupBox46,
            this.groupBox47,
            this.groupBox48,
            this.groupBox49});
         this.tabPage13.Name = "tabPage13";
         this.tabPage13.Text = "Audio effects";
         // 
         // groupBox44
         // 
         this.groupBox44.Controls.AddRange(new Control[] {
            this.cbAudioEffectsEnabled});
         this.groupBox44.Location = new Point(6, 6);
         this.groupBox44.Name = "groupBox44";
         this.groupBox44.Size = new Size(340, 53);
         this.groupBox44.Text = "Audio effects";
         this.cbAudioEffectsEnabled.AutoSize = true;
         this.cbAudioEffectsEnabled.Location = new Point(8, 20);
         this.cbAudioEffectsEnabled.Name = "cbAudioEffectsEnabled";
         this.cbAudioEffectsEnabled.Text = "Audio effects enabled";
         // 
         // groupBox45
         // 
         this.groupBox45.Controls.AddRange(new Control[] {
            this.cbAudAmplifyEnabled,
            this.label149,
            this.tbAudAmplifyAmp});
         this.groupBox45.Location = new Point(6, 65);
         this.groupBox45.Name = "groupBox45";
         this.groupBox45.Size = new Size(340, 98);
         this.groupBox45.Text = "Amplify";
         this.cbAudAmplifyEnabled.AutoSize = true;
         this.cbAudAmplifyEnabled.Location = new Point(8, 20);
         this.cbAudAmplifyEnabled.Name = "cbAudAmplifyEnabled";
         this.cbAudAmplifyEnabled.Text = "Amplify";
         this.label149.Location = new Point(8, 50);
         this.label149.Text = "Amplification (%)";
         this.tbAudAmplifyAmp.Location = new Point(128, 47);
         this.tbAudAmplifyAmp.Maximum = 400;
         this.tbAudAmplifyAmp.Name = "tbAudAmplifyAmp";
         this.tbAudAmplifyAmp.TickFrequency = 40;
         this.tbAudAmplifyAmp.Value = 100;
         // 
         // groupBox46
         // 
         this.groupBox46.Controls.AddRange(new Control[] {
            this.cbAudDynamicAmplifyEnabled,
            this.label150,
            this.tbAudDynAmp,
            this.label151,
            this.tbAudAttack,
            this.label152,
            this.tbAudRelease});
         this.groupBox46.Location = new Point(6, 169);
         this.groupBox46.Name = "groupBox46";
         this.groupBox46.Size = new Size(340, 188);
         this.groupBox46.Text = "Dynamic amplify";
         this.cbAudDynamicAmplifyEnabled.AutoSize = true;
         this.cbAudDynamicAmplifyEnabled.Location = new Point(8, 20);
         this.cbAudDynamicAmplifyEnabled.Name = "cbAudDynamicAmplifyEnabled";
         this.cbAudDynamicAmplifyEnabled.Text = "Dynamic amplify";
         this.label150.Location = new Point(8, 50);
         this.label150.Text = "Max amplification";
         this.tbAudDynAmp.Location = new Point(128, 47);
         this.tbAudDynAmp.Maximum = 10000;
         this.tbAudDynAmp.Minimum = 100;
         this.tbAudDynAmp.Name = "tbAudDynAmp";
         this.tbAudDynAmp.TickFrequency = 990;
         this.tbAudDynAmp.Value = 1000;
         this.label151.Location = new Point(8, 95);
         this.label151.Text = "Attack time";
         this.tbAudAttack.Location = new Point(128, 92);
         this.tbAudAttack.Maximum = 1000;
         this.tbAudAttack.Minimum = 10;
         this.tbAudAttack.Name = "tbAudAttack";
         this.tbAudAttack.TickFrequency = 99;
         this.tbAudAttack.Value = 100;
         this.label152.Location = new Point(8, 140);
         this.label152.Text = "Release time";
         this.tbAudRelease.Location = new Point(128, 137);
         this.tbAudRelease.Maximum = 10000;
         this.tbAudRelease.Minimum = 10;
         this.tbAudRelease.Name = "tbAudRelease";
         this.tbAudRelease.TickFrequency = 999;
         this.tbAudRelease.Value = 1000;
         // 
         // groupBox47
         // 
         this.groupBox47.Controls.AddRange(new Control[] {
            this.cbAudSound3DEnabled,
            this.label153,
            this.tbAud3DSound,
            this.cbAudTrueBassEnabled,
            this.label154,
            this.tbAudTrueBass});
         this.groupBox47.Location = new Point(6, 363);
         this.groupBox47.Name = "groupBox47";
         this.groupBox47.Size = new Size(340, 170);
         this.groupBox47.Text = "Sound 3D and true bass";
         this.cbAudSound3DEnabled.AutoSize = true;
         this.cbAudSound3DEnabled.Location = new Point(8, 20);
         this.cbAudSound3DEnabled.Name = "cbAudSound3DEnabled";
         this.cbAudSound3DEnabled.Text = "Sound 3D";
         this.label153.Location = new Point(8, 50);
         this.label153.Text = "3D amount";
         this.tbAud3DSound.Location = new Point(128, 47);
         this.tbAud3DSound.Maximum = 10000;
         this.tbAud3DSound.Name = "tbAud3DSound";
         this.tbAud3DSound.TickFrequency = 1000;
         this.tbAud3DSound.Value = 1000;
         this.cbAudTrueBassEnabled.AutoSize = true;
         this.cbAudTrueBassEnabled.Location = new Point(8, 92);
         this.cbAudTrueBassEnabled.Name = "cbAudTrueBassEnabled";
         this.cbAudTrueBassEnabled.Text = "True bass";
         this.label154.Location = new Point(8, 122);
         this.label154.Text = "Bass volume";
         this.tbAudTrueBass.Location = new Point(128, 119);
         this.tbAudTrueBass.Maximum = 10000;
         this.tbAudTrueBass.Name = "tbAudTrueBass";
         this.tbAudTrueBass.TickFrequency = 1000;
         // 
         // groupBox48
         // 
         this.groupBox48.Controls.AddRange(new Control[] {
            this.cbAudEqualizerEnabled,
            this.label155,
            this.tbAudEq0,
            this.label156,
            this.tbAudEq1,
            this.label157,
            this.tbAudEq2,
            this.label158,
            this.tbAudEq3,
            this.label159,
            this.tbAudEq4,
            this.label160,
            this.tbAudEq5,
            this.label161,
            this.tbAudEq6,
            this.label162,
            this.tbAudEq7,
            this.label163,
            this.tbAudEq8,
            this.label164,
            this.tbAudEq9});
         this.groupBox48.Location = new Point(352, 6);
         this.groupBox48.Name = "groupBox48";
         this.groupBox48.Size = new Size(340, 278);
         this.groupBox48.Text = "Equalizer";
         this.cbAudEqualizerEnabled.AutoSize = true;
         this.cbAudEqualizerEnabled.Location = new Point(8, 20);
         this.cbAudEqualizerEnabled.Name = "cbAudEqualizerEnabled";
         this.cbAudEqualizerEnabled.Text = "Equalizer";
         this.label155.AutoSize = true;
         this.label155.Location = new Point(8, 50);
         this.label155.Text = "Band 1";
         this.tbAudEq0.Location = new Point(58, 47);
         this.tbAudEq0.Maximum = 24;
         this.tbAudEq0.Minimum = -24;
         this.tbAudEq0.Name = "tbAudEq0";
         this.tbAudEq0.TickFrequency = 4;
         this.label156.AutoSize = true;
         this.label156.Location = new Point(172, 50);
         this.label156.Text = "Band 2";
         this.tbAudEq1.Location = new Point(222, 47);
         this.tbAudEq1.Maximum = 24;
         this.tbAudEq1.Minimum = -24;
         this.tbAudEq1.Name = "tbAudEq1";
         this.tbAudEq1.TickFrequency = 4;
         this.label157.AutoSize = true;
         this.label157.Location = new Point(8, 95);
         this.label157.Text = "Band 3";
         this.tbAudEq2.Location = new Point(58, 92);
         this.tbAudEq2.Maximum = 24;
         this.tbAudEq2.Minimum = -24;
         this.tbAudEq2.Name = "tbAudEq2";
         this.tbAudEq2.TickFrequency = 4;
         this.label158.AutoSize = true;
         this.label158.Location = new Point(172, 95);
         this.label158.Text = "Band 4";
         this.tbAudEq3.Location = new Point(222, 92);
         this.tbAudEq3.Maximum = 24;
         this.tbAudEq3.Minimum = -24;
         this.tbAudEq3.Name = "tbAudEq3";
         this.tbAudEq3.TickFrequency = 4;
         this.label159.AutoSize = true;
         this.label159.Location = new Point(8, 140);
         this.label159.Text = "Band 5";
         this.tbAudEq4.Location = new Point(58, 137);
         this.tbAudEq4.Maximum = 24;
         this.tbAudEq4.Minimum = -24;
         this.tbAudEq4.Name = "tbAudEq4";
         this.tbAudEq4.TickFrequency = 4;
         this.label160.AutoSize = true;
         this.label160.Location = new Point(172, 140);
         this.label160.Text = "Band 6";
         this.tbAudEq5.Location = new Point(222, 137);
         this.tbAudEq5.Maximum = 24;
         this.tbAudEq5.Minimum = -24;
         this.tbAudEq5.Name = "tbAudEq5";
         this.tbAudEq5.TickFrequency = 4;
         this.label161.AutoSize = true;
         this.label161.Location = new Point(8, 185);
         this.label161.Text = "Band 7";
         this.tbAudEq6.Location = new Point(58, 182);
         this.tbAudEq6.Maximum = 24;
         this.tbAudEq6.Minimum = -24;
         this.tbAudEq6.Name = "tbAudEq6";
         this.tbAudEq6.TickFrequency = 4;
         this.label162.AutoSize = true;
         this.label162.Location = new Point(172, 185);
         this.label162.Text = "Band 8";
         this.tbAudEq7.Location = new Point(222, 182);
         this.tbAudEq7.Maximum = 24;
         this.tbAudEq7.Minimum = -24;
         this.tbAudEq7.Name = "tbAudEq7";
         this.tbAudEq7.TickFrequency = 4;
         this.label163.AutoSize = true;
         this.label163.Location = new Point(8, 230);
         this.label163.Text = "Band 9";
         this.tbAudEq8.Location = new Point(58, 227);
         this.tbAudEq8.Maximum = 24;
         this.tbAudEq8.Minimum = -24;
         this.tbAudEq8.Name = "tbAudEq8";
         this.tbAudEq8.TickFrequency = 4;
         this.label164.AutoSize = true;
         this.label164.Location = new Point(172, 230);
         this.label164.Text = "Band 10";
         this.tbAudEq9.Location = new Point(222, 227);
         this.tbAudEq9.Maximum = 24;
         this.tbAudEq9.Minimum = -24;
         this.tbAudEq9.Name = "tbAudEq9";
         this.tbAudEq9.TickFrequency = 4;
         // 
         // groupBox49
         // 
         this.groupBox49.Controls.AddRange(new Control[] {
            this.cbAudEchoEnabled,
            this.label165,
            this.tbAudDelay,
            this.label166,
            this.tbAudDelayGain,
            this.label167,
            this.edAudNumEchos,
            this.cbAudEchoHighPass,
            this.cbAudKillMain});
         this.groupBox49.Location = new Point(352, 290);
         this.groupBox49.Name = "groupBox49";
         this.groupBox49.Size = new Size(340, 224);
         this.groupBox49.Text = "Echo";
         this.cbAudEchoEnabled.AutoSize = true;
         this.cbAudEchoEnabled.Location = new Point(8, 20);
         this.cbAudEchoEnabled.Name = "cbAudEchoEnabled";
         this.cbAudEchoEnabled.Text = "Echo";
         this.label165.Location = new Point(8, 50);
         this.label165.Text = "Delay (ms)";
         this.tbAudDelay.Location = new Point(128, 47);
         this.tbAudDelay.Maximum = 1000;
         this.tbAudDelay.Name = "tbAudDelay";
         this.tbAudDelay.TickFrequency = 100;
         this.tbAudDelay.Value = 200;
         this.label166.Location = new Point(8, 95);
         this.label166.Text = "Delay gain";
         this.tbAudDelayGain.Location = new Point(128, 92);
         this.tbAudDelayGain.Maximum = 100;
         this.tbAudDelayGain.Name = "tbAudDelayGain";
         this.tbAudDelayGain.TickFrequency = 10;
         this.tbAudDelayGain.Value = 50;
         this.label167.Location = new Point(8, 140);
         this.label167.Text = "Number of echoes";
         this.edAudNumEchos.Location = new Point(128, 137);
         this.edAudNumEchos.Name = "edAudNumEchos";
         this.edAudNumEchos.Text = "1";
         this.cbAudEchoHighPass.AutoSize = true;
         this.cbAudEchoHighPass.Location = new Point(8, 164);
         this.cbAudEchoHighPass.Name = "cbAudEchoHighPass";
         this.cbAudEchoHighPass.Text = "High pass";
         this.cbAudKillMain.AutoSize = true;
         this.cbAudKillMain.Location = new Point(8, 191);
         this.cbAudKillMain.Name = "cbAudKillMain";
         this.cbAudKillMain.Text = "Kill main";
         // 
         // Form1
         // 
         this.AutoScaleDimensions = new SizeF(6F, 13F);
         this.AutoScaleMode = AutoScaleMode.Font;
         this.ClientSize = new Size(1062, 677);
         this.Controls.Add(this.mmLog);
         this.Controls.Add(this.btStart);
         this.Controls.Add(this.VideoCapture1);
         this.Controls.Add(this.tabControl1);
         this.Name = "Form1";
         this.Text = "Video capture C# demo";
         this.Load += new System.EventHandler(this.Form1_Load);
         ((System.ComponentModel.ISupportInitialize)(this.VideoCapture1)).EndInit();
         this.tabControl1.ResumeLayout(false);
         this.ResumeLayout(false);
         this.PerformLayout();
      }

      #endregion

      private AxVideoCapture6AX.AxSymeTixVideoCapture6 VideoCapture1;
      private Button btStart;
      private TextBox mmLog;
      private FontDialog fontDialog1;
      private TabControl tabControl1;
      private TabPage tabPage1;
      private GroupBox groupBox1;
      private GroupBox groupBox2;
      private GroupBox groupBox3;
      private GroupBox groupBox4;
      private TabPage tabPage2;
      private GroupBox groupBox5;
      private GroupBox groupBox6;
      private TabPage tabPage3;
      private GroupBox groupBox7;
      private GroupBox groupBox8;
      private GroupBox groupBox9;
      private GroupBox groupBox10;
      private GroupBox groupBox11;
      private GroupBox groupBox12;
      private GroupBox groupBox13;
      private TabPage tabPage4;
      private GroupBox groupBox14;
      private GroupBox groupBox15;
      private GroupBox groupBox16;
      private TabPage tabPage5;
      private GroupBox groupBox17;
      private GroupBox groupBox18;
      private GroupBox groupBox19;
      private GroupBox groupBox20;
      private TabPage tabPage6;
      private GroupBox groupBox21;
      private GroupBox groupBox22;
      private TabPage tabPage7;
      private GroupBox groupBox23;
      private GroupBox groupBox24;
      private GroupBox groupBox25;
      private TabPage tabPage8;
      private GroupBox groupBox26;
      private GroupBox groupBox27;
      private GroupBox groupBox28;
      private TabPage tabPage9;
      private GroupBox groupBox29;
      private GroupBox groupBox30;
      private TabPage tabPage10;
      private GroupBox groupBox31;
      private GroupBox groupBox32;
      private GroupBox groupBox33;
      private GroupBox groupBox34;
      private TabPage tabPage11;
      private GroupBox groupBox35;
      private GroupBox groupBox36;
      private GroupBox groupBox37;
      private GroupBox groupBox38;
      private GroupBox groupBox39;
      private GroupBox groupBox40;
      private GroupBox groupBox41;
      private TabPage tabPage12;
      private GroupBox groupBox42;
      private GroupBox groupBox43;
      private TabPage tabPage13;
      private GroupBox groupBox44;
      private GroupBox groupBox45;
      private GroupBox groupBox46;
      private GroupBox groupBox47;
      private GroupBox groupBox48;
      private GroupBox groupBox49;
      private Label label1;
      private ComboBox cbMode;
      private CheckBox cbDebugMode;
      private Label label2;
      private ComboBox cbVideoInputDevice;
      private Label label3;
      private ComboBox cbFramerate;
      private CheckBox cbUseBestVideoInputFormat;
      private CheckBox cbCrossBarAvailable;
      private RadioButton rbCrossbarSimple;
      private RadioButton rbCrossbarAdvanced;
      private Label label4;
      private ComboBox cbCrossbarVideoInput;
      private Label label5;
      private ComboBox cbAudioInputDevice;
      private Label label6;
      private ComboBox cbAudioInputFormat;
      private Label label7;
      private ComboBox cbAudioInputLine;
      private Label label8;
      private ComboBox cbAudioOutputDevice;
      private CheckBox cbUseAudioInputFromVideoCaptureDevice;
      private CheckBox cbUseBestAudioInputFormat;
      private CheckBox cbRecordAudio;
      private CheckBox cbPlayAudio;
      private CheckBox cbVUMeters;
      private Label label9;
      private TextBox edScreenFrameRate;
      private RadioButton rbScreenFullScreen;
      private RadioButton rbScreenCustomArea;
      private Label label10;
      private TextBox edScreenLeft;
      private Label label11;
      private TextBox edScreenTop;
      private Label label12;
      private TextBox edScreenRight;
      private Label label13;
      private TextBox edScreenBottom;
      private Label label14;
      private ComboBox cbScreenCaptureDisplayIndex;
      private CheckBox cbScreenCapture_GrabMouseCursor;
      private Label label15;
      private TextBox edIPUrl;
      private Label label16;
      private ComboBox cbIPCameraType;
      private Label label17;
      private TextBox edIPLogin;
      private Label label18;
      private TextBox edIPPassword;
      private Label label19;
      private TextBox edIPWidth;
      private Label label20;
      private TextBox edIPHeight;
      private CheckBox cbIPAudioCapture;
      private CheckBox cbIPFFMPEGDecoding;
      private Label label21;
      private ComboBox cbOutputFormat;
      private Label label22;
      private TextBox edOutput;
      private Label label23;
      private ComboBox cbVideoCodecs;
      private Label label24;
      private ComboBox cbAudioCodecs;
      private Label label25;
      private ComboBox cbChannels;
      private Label label26;
      private ComboBox cbBPS;
      private Label label27;
      private ComboBox cbSampleRate;
      private CheckBox cbUseLameInAVI;
      private CheckBox cbUncVideo;
      private CheckBox cbDecodeToRGB;
      private CheckBox cbUncAudio;
      private Label label28;
      private ComboBox cbAudioCodecs2;
      private Label label29;
      private ComboBox cbChannels2;
      private Label label30;
      private ComboBox cbBPS2;
      private Label label31;
      private ComboBox cbSampleRate2;
      private Label label32;
      private ComboBox cbDVChannels;
      private Label label33;
      private ComboBox cbDVSampleRate;
      private RadioButton rbDVPAL;
      private RadioButton rbDVNTSC;
      private RadioButton rbDVType1;
      private RadioButton rbDVType2;
      private Label label34;
      private ComboBox cbMPEGEncoder;
      private RadioButton rbCustomUseVideoCodecsCat;
      private Label label35;
      private ComboBox cbCustomVideoCodecs;
      private RadioButton rbCustomUseVideoDSFiltersCat;
      private Label label36;
      private ComboBox cbCustomDSFilterV;
      private RadioButton rbCustomUseAudioCodecsCat;
      private Label label37;
      private ComboBox cbCustomAudioCodecs;
      private RadioButton rbCustomUseAudioDSFiltersCat;
      private Label label38;
      private ComboBox cbCustomDSFilterA;
      private Label label39;
      private ComboBox cbCustomMuxer;
      private CheckBox cbCustomMuxFilterIsEncoder;
      private CheckBox cbUseSpecialFilewriter;
      private Label label40;
      private ComboBox cbCustomFilewriter;
      private Label label41;
      private ComboBox cbLameCBRBitrate;
      private Label label42;
      private ComboBox cbLameVBRMin;
      private Label label43;
      private ComboBox cbLameVBRMax;
      private Label label44;
      private ComboBox cbLameSampleRate;
      private Label label45;
      private TrackBar tbLameVBRQuality;
      private Label label46;
      private TrackBar tbLameEncodingQuality;
      private RadioButton rbLameCBR;
      private RadioButton rbLameVBR;
      private RadioButton rbLameStandardStereo;
      private RadioButton rbLameJointStereo;
      private RadioButton rbLameDualChannels;
      private RadioButton rbLameMono;
      private CheckBox cbLameCopyright;
      private CheckBox cbLameOriginal;
      private CheckBox cbLameCRCProtected;
      private CheckBox cbLameForceMono;
      private CheckBox cbLameStrictlyEnforceVBRMinBitrate;
      private CheckBox cbLameVoiceEncodingMode;
      private CheckBox cbLameKeepAllFrequences;
      private CheckBox cbLameStrictISOCompilance;
      private CheckBox cbLameDisableShortBlocks;
      private CheckBox cbLameEnableXingVBRTag;
      private CheckBox cbLameModeFixed;
      private Label label47;
      private TextBox edWebMVideoBitrate;
      private Label label48;
      private TextBox edWebMVideoThreadCount;
      private Label label49;
      private ComboBox cbWebMVideoEndUsageMode;
      private Label label50;
      private ComboBox cbWebMVideoQuality;
      private RadioButton rbWebMAudioQuality;
      private RadioButton rbWebMAudioBitrate;
      private Label label51;
      private TextBox edWebMAudioQuality;
      private Label label52;
      private ComboBox cbWebMAudioMinimum;
      private Label label53;
      private ComboBox cbWebMAudioAverage;
      private Label label54;
      private ComboBox cbWebMAudioMaximum;
      private Label label55;
      private ComboBox cbFFOutputFormat;
      private Label label56;
      private ComboBox cbFFAspectRatio;
      private Label label57;
      private ComboBox cbFFConstaint;
      private Label label58;
      private TextBox edFFVideoWidth;
      private Label label59;
      private TextBox edFFVideoHeight;
      private Label label60;
      private TextBox edFFTargetBitrate;
      private Label label61;
      private TextBox edFFVideoBitrateMax;
      private Label label62;
      private TextBox edFFVideoBitrateMin;
      private Label label63;
      private TextBox edFFVBVBufferSize;
      private Label label64;
      private ComboBox cbFFAudioChannels;
      private Label label65;
      private ComboBox cbFFAudioSampleRate;
      private Label label66;
      private ComboBox cbFFAudioBitrate;
      private CheckBox cbFFVideoInterlace;
      private RadioButton rbWMVInternal9;
      private Label label67;
      private ComboBox cbWMVInternalProfile9;
      private RadioButton rbWMVInternal8;
      private Label label68;
      private ComboBox cbWMVInternalProfile8;
      private RadioButton rbWMVExternal;
      private Label label69;
      private TextBox edWMVProfile;
      private RadioButton rbWMVCustom;
      private CheckBox cbWMVAudioEnabled;
      private Label label70;
      private ComboBox cbWMVAudioMode;
      private Label label71;
      private ComboBox cbWMVAudioCodec;
      private Label label72;
      private ComboBox cbWMVAudioFormat;
      private Label label73;
      private TextBox edWMVAudioPeakBitrate;
      private CheckBox cbWMVVideoEnabled;
      private Label label74;
      private ComboBox cbWMVVideoMode;
      private Label label75;
      private ComboBox cbWMVVideoCodec;
      private Label label76;
      private TextBox edWMVVideoBitrate;
      private Label label77;
      private TextBox edWMVVideoPeakBitrate;
      private Label label78;
      private TextBox edWMVVideoQuality;
      private CheckBox cbWMVSizeSameAsInput;
      private Label label79;
      private TextBox edWMVWidth;
      private Label label80;
      private TextBox edWMVHeight;
      private Label label81;
      private TextBox edWMVFrameRate;
      private Label label82;
      private TextBox edWMVKeyFrameInterval;
      private Label label83;
      private ComboBox cbWMVTVFormat;
      private CheckBox cbEffects;
      private Label label84;
      private TrackBar tbLightness;
      private Label label85;
      private TrackBar tbSaturation;
      private Label label86;
      private TrackBar tbContrast;
      private Label label87;
      private TrackBar tbDarkness;
      private CheckBox cbGreyscale;
      private CheckBox cbInvert;
      private CheckBox cbDeinterlace;
      private RadioButton rbDeintBlendEnabled;
      private Label label88;
      private TextBox edDeintBlendThreshold1;
      private Label label89;
      private TextBox edDeintBlendThreshold2;
      private Label label90;
      private TextBox edDeintBlendConstants1;
      private Label label91;
      private TextBox edDeintBlendConstants2;
      private RadioButton rbDeintCAVTEnabled;
      private Label label92;
      private TextBox edDeintCAVTThreshold;
      private RadioButton rbDeintTriangleEnabled;
      private Label label93;
      private TextBox edDeintTriangleWeight;
      private CheckBox cbDenoise;
      private RadioButton rbDenoiseCAST;
      private RadioButton rbDenoiseMosquito;
      private CheckBox cbGraphicLogo;
      private Label label94;
      private TextBox edGraphicLogoFilename;
      private Label label95;
      private TextBox edGraphicLogoLeft;
      private Label label96;
      private TextBox edGraphicLogoTop;
      private CheckBox cbGraphicLogoShowAlways;
      private Label label97;
      private TextBox edGraphicLogoStartTime;
      private Label label98;
      private TextBox edGraphicLogoStopTime;
      private Label label99;
      private TrackBar tbGraphicLogoTransp;
      private CheckBox cbGraphicLogoUseColorKey;
      private Label label100;
      private Panel pnGraphicLogoColorKey;
      private CheckBox cbChromaKeyEnabled;
      private Label label101;
      private TrackBar tbChromaKeyContrastLow;
      private Label label102;
      private TrackBar tbChromaKeyContrastHigh;
      private Label label103;
      private TextBox edChromaKeyImage;
      private RadioButton rbChromaKeyGreen;
      private RadioButton rbChromaKeyBlue;
      private RadioButton rbChromaKeyUserDefined;
      private CheckBox cbTextLogo;
      private Label label104;
      private TextBox edTextLogo;
      private Label label105;
      private TextBox edTextLogoLeft;
      private Label label106;
      private TextBox edTextLogoTop;
      private CheckBox cbTextLogoTranspBG;
      private Label label107;
      private Panel pnTextLogoBGColor;
      private CheckBox cbTextLogoVertical;
      private CheckBox cbTextLogoRightToLeft;
      private Label label108;
      private ComboBox cbTextLogoAlign;
      private Label label109;
      private ComboBox cbTextLogoAntialiasing;
      private Label label110;
      private ComboBox cbTextLogoDrawMode;
      private CheckBox cbTextLogoUseRect;
      private Label label111;
      private TextBox edTextLogoWidth;
      private Label label112;
      private TextBox edTextLogoHeight;
      private Label label113;
      private TrackBar tbTextLogoTransp;
      private RadioButton rbTextLogoDegree0;
      private RadioButton rbTextLogoDegree90;
      private RadioButton rbTextLogoDegree180;
      private RadioButton rbTextLogoDegree270;
      private RadioButton rbTextLogoFlipNone;
      private RadioButton rbTextLogoFlipX;
      private RadioButton rbTextLogoFlipY;
      private RadioButton rbTextLogoFlipXY;
      private CheckBox cbTextLogoGradientEnabled;
      private Label label114;
      private ComboBox cbTextLogoGradMode;
      private Label label115;
      private Panel pnTextLogoGradColor1;
      private Label label116;
      private Panel pnTextLogoGradColor2;
      private Label label117;
      private ComboBox cbTextLogoEffectrMode;
      private Label label118;
      private Panel pnTextLogoInnerColor;
      private Label label119;
      private Panel pnTextLogoOuterColor;
      private Label label120;
      private TextBox edTextLogoInnerSize;
      private Label label121;
      private TextBox edTextLogoOuterSize;
      private CheckBox cbTextLogoShapeEnabled;
      private Label label122;
      private ComboBox cbTextLogoShapeType;
      private Label label123;
      private TextBox edTextLogoShapeLeft;
      private Label label124;
      private TextBox edTextLogoShapeTop;
      private Label label125;
      private TextBox edTextLogoShapeWidth;
      private Label label126;
      private TextBox edTextLogoShapeHeight;
      private Label label127;
      private Panel pnTextLogoShapeColor;
      private Button btTextLogoUpdateParams;
      private RadioButton rbVMR9;
      private RadioButton rbEVR;
      private RadioButton rbVR;
      private RadioButton rbOverlayMixer;
      private CheckBox cbStretch;
      private CheckBox cbDeinterlaceUseDefault;
      private Label label128;
      private ComboBox cbDeinterlaceModes;
      private Label label129;
      private ComboBox cbPIPMode;
      private CheckBox cbUseAdditionalScreens;
      private Panel pnScreen1;
      private Panel pnScreen2;
      private Panel pnScreen3;
      private CheckBox cbResize;
      private Label label130;
      private TextBox edResizeWidth;
      private Label label131;
      private TextBox edResizeHeight;
      private Label label132;
      private ComboBox cbResizeMode;
      private CheckBox cbResizeLetterbox;
      private CheckBox cbCrop;
      private Label label133;
      private TextBox edCropLeft;
      private Label label134;
      private TextBox edCropTop;
      private Label label135;
      private TextBox edCropRight;
      private Label label136;
      private TextBox edCropBottom;
      private Label label137;
      private ComboBox cbMPEGVideoDecoder;
      private Label label138;
      private ComboBox cbMPEGAudioDecoder;
      private RadioButton rbDVResFull;
      private RadioButton rbDVResHalf;
      private RadioButton rbDVResQuarter;
      private RadioButton rbDVResDCAM;
      private CheckBox cbNetworkStreaming;
      private RadioButton rbNetworkStreamingUseMainWMVSettings;
      private RadioButton rbNetworkStreamingUseExternalProfile;
      private Label label139;
      private TextBox edNetworkStreamingWMVProfile;
      private Label label140;
      private TextBox edMaximumClients;
      private Label label141;
      private TextBox edNetworkPort;
      private CheckBox cbNetworkStreamingAudioEnabled;
      private Label label142;
      private TextBox edNetworkURL;
      private CheckBox cbMotDetEnabled;
      private CheckBox cbCompareRed;
      private CheckBox cbCompareGreen;
      private CheckBox cbCompareBlue;
      private CheckBox cbCompareGreyscale;
      private CheckBox cbMotDetHLEnabled;
      private Label label143;
      private ComboBox cbMotDetHLColor;
      private Label label144;
      private TrackBar tbMotDetHLThreshold;
      private Label label145;
      private TextBox edMotDetFrameInterval;
      private Label label146;
      private TextBox edMotDetMatrixWidth;
      private Label label147;
      private TextBox edMotDetMatrixHeight;
      private CheckBox cbMotDetDropFramesEnabled;
      private Label label148;
      private TrackBar tbMotDetDropFramesThreshold;
      private Button btMotDetUpdateSettings;
      private CheckBox cbAudioEffectsEnabled;
      private CheckBox cbAudAmplifyEnabled;
      private Label label149;
      private TrackBar tbAudAmplifyAmp;
      private CheckBox cbAudDynamicAmplifyEnabled;
      private Label label150;
      private TrackBar tbAudDynAmp;
      private Label label151;
      private TrackBar tbAudAttack;
      private Label label152;
      private TrackBar tbAudRelease;
      private CheckBox cbAudSound3DEnabled;
      private Label label153;
      private TrackBar tbAud3DSound;
      private CheckBox cbAudTrueBassEnabled;
      private Label label154;
      private TrackBar tbAudTrueBass;
      private CheckBox cbAudEqualizerEnabled;
      private Label label155;
      private TrackBar tbAudEq0;
      private Label label156;
      private TrackBar tbAudEq1;
      private Label label157;
      private TrackBar tbAudEq2;
      private Label label158;
      private TrackBar tbAudEq3;
      private Label label159;
      private TrackBar tbAudEq4;
      private Label label160;
      private TrackBar tbAudEq5;
      private Label label161;
      private TrackBar tbAudEq6;
      private Label label162;
      private TrackBar tbAudEq7;
      private Label label163;
      private TrackBar tbAudEq8;
      private Label label164;
      private TrackBar tbAudEq9;
      private CheckBox cbAudEchoEnabled;
      private Label label165;
      private TrackBar tbAudDelay;
      private Label label166;
      private TrackBar tbAudDelayGain;
      private Label label167;
      private TextBox edAudNumEchos;
      private CheckBox cbAudEchoHighPass;
      private CheckBox cbAudKillMain;
   }
}
