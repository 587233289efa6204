#pragma warning disable 1591

namespace VideoCapture_VBNet_Demo
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.RadioButton rbLameStandardStereo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbLameStandardStereo; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbLameStandardStereo = value; }
        }
        internal virtual System.Windows.Forms.GroupBox groupBox10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _groupBox10; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _groupBox10 = value; }
        }
        internal virtual System.Windows.Forms.Label label74
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label74; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label74 = value; }
        }
        internal virtual System.Windows.Forms.TrackBar tbLameVBRQuality
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tbLameVBRQuality; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tbLameVBRQuality = value; }
        }
        internal virtual System.Windows.Forms.ComboBox cbLameVBRMax
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameVBRMax; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameVBRMax = value; }
        }
        internal virtual System.Windows.Forms.Label label75
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label75; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label75 = value; }
        }
        internal virtual System.Windows.Forms.Label label76
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label76; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label76 = value; }
        }
        internal virtual System.Windows.Forms.ComboBox cbLameVBRMin
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameVBRMin; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameVBRMin = value; }
        }
        internal virtual System.Windows.Forms.Label label77
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label77; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label77 = value; }
        }
        internal virtual System.Windows.Forms.Label label78
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label78; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label78 = value; }
        }
        internal virtual System.Windows.Forms.ComboBox cbLameCBRBitrate
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameCBRBitrate; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameCBRBitrate = value; }
        }
        internal virtual System.Windows.Forms.RadioButton rbLameVBR
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbLameVBR; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbLameVBR = value; }
        }
        internal virtual System.Windows.Forms.RadioButton rbLameCBR
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbLameCBR; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbLameCBR = value; }
        }
        internal virtual System.Windows.Forms.TabPage tabPage18
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabPage18; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabPage18 = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameVoiceEncodingMode
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameVoiceEncodingMode; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameVoiceEncodingMode = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameModeFixed
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameModeFixed; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameModeFixed = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameEnableXingVBRTag
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameEnableXingVBRTag; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameEnableXingVBRTag = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameDisableShortBlocks
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameDisableShortBlocks; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameDisableShortBlocks = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameStrictISOCompilance
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameStrictISOCompilance; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameStrictISOCompilance = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameKeepAllFrequences
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameKeepAllFrequences; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameKeepAllFrequences = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameStrictlyEnforceVBRMinBitrate
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameStrictlyEnforceVBRMinBitrate; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameStrictlyEnforceVBRMinBitrate = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameForceMono
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameForceMono; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameForceMono = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameCRCProtected
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameCRCProtected; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameCRCProtected = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameOriginal
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameOriginal; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameOriginal = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbLameCopyright
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbLameCopyright; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbLameCopyright = value; }
        }
        internal virtual System.Windows.Forms.TabPage tbCustom
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tbCustom; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tbCustom = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbCustomMuxFilterIsEncoder
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomMuxFilterIsEncoder; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomMuxFilterIsEncoder = value; }
        }
        internal virtual System.Windows.Forms.Button btCustomFilewriterSettings
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btCustomFilewriterSettings; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(btCustomFilewriterSettings_Click);
                if (_btCustomFilewriterSettings != null)
                {
                    _btCustomFilewriterSettings.Click -= handler;
                }

                _btCustomFilewriterSettings = value;
                if (_btCustomFilewriterSettings != null)
                {
                    _btCustomFilewriterSettings.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.ComboBox cbCustomFilewriter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomFilewriter; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomFilewriter = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbUseSpecialFilewriter
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbUseSpecialFilewriter; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(cbUseSpecialFilewriter_CheckedChanged);
                if (_cbUseSpecialFilewriter != null)
                {
                    _cbUseSpecialFilewriter.CheckedChanged -= handler;
                }

                _cbUseSpecialFilewriter = value;
                if (_cbUseSpecialFilewriter != null)
                {
                    _cbUseSpecialFilewriter.CheckedChanged += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.Button btCustomMuxerSettings
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btCustomMuxerSettings; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(btCustomMuxerSettings_Click);
                if (_btCustomMuxerSettings != null)
                {
                    _btCustomMuxerSettings.Click -= handler;
                }

                _btCustomMuxerSettings = value;
                if (_btCustomMuxerSettings != null)
                {
                    _btCustomMuxerSettings.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.ComboBox cbCustomMuxer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomMuxer; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomMuxer = value; }
        }
        internal virtual System.Windows.Forms.Label label19
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label19; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label19 = value; }
        }
        internal virtual System.Windows.Forms.GroupBox groupBox11
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _groupBox11; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _groupBox11 = value; }
        }
        internal virtual System.Windows.Forms.Button btCustomDSFiltersASettings
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btCustomDSFiltersASettings; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(btCustomDSFiltersASettings_Click);
                if (_btCustomDSFiltersASettings != null)
                {
                    _btCustomDSFiltersASettings.Click -= handler;
                }

                _btCustomDSFiltersASettings = value;
                if (_btCustomDSFiltersASettings != null)
                {
                    _btCustomDSFiltersASettings.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.ComboBox cbCustomDSFilterA
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomDSFilterA; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomDSFilterA = value; }
        }
        internal virtual System.Windows.Forms.RadioButton rbCustomUseDSFiltersCat
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbCustomUseDSFiltersCat; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbCustomUseDSFiltersCat = value; }
        }
        internal virtual System.Windows.Forms.Button btCustomAudioCodecSettings
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btCustomAudioCodecSettings; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(btCustomAudioCodecSettings_Click);
                if (_btCustomAudioCodecSettings != null)
                {
                    _btCustomAudioCodecSettings.Click -= handler;
                }

                _btCustomAudioCodecSettings = value;
                if (_btCustomAudioCodecSettings != null)
                {
                    _btCustomAudioCodecSettings.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.ComboBox cbCustomAudioCodecs
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomAudioCodecs; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomAudioCodecs = value; }
        }
        internal virtual System.Windows.Forms.RadioButton rbCustomUseAudioCodecsCat
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbCustomUseAudioCodecsCat; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbCustomUseAudioCodecsCat = value; }
        }
        internal virtual System.Windows.Forms.GroupBox groupBox12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _groupBox12; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _groupBox12 = value; }
        }
        internal virtual System.Windows.Forms.Button btCustomDSFiltersVSettings
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btCustomDSFiltersVSettings; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(btCustomDSFiltersVSettings_Click);
                if (_btCustomDSFiltersVSettings != null)
                {
                    _btCustomDSFiltersVSettings.Click -= handler;
                }

                _btCustomDSFiltersVSettings = value;
                if (_btCustomDSFiltersVSettings != null)
                {
                    _btCustomDSFiltersVSettings.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.ComboBox cbCustomDSFilterV
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomDSFilterV; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomDSFilterV = value; }
        }
        internal virtual System.Windows.Forms.RadioButton rbCustomUseDSFiltersCap
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbCustomUseDSFiltersCap; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbCustomUseDSFiltersCap = value; }
        }
        internal virtual System.Windows.Forms.Button btCustomVideoCodecSettings
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btCustomVideoCodecSettings; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(btCustomVideoCodecSettings_Click);
                if (_btCustomVideoCodecSettings != null)
                {
                    _btCustomVideoCodecSettings.Click -= handler;
                }

                _btCustomVideoCodecSettings = value;
                if (_btCustomVideoCodecSettings != null)
                {
                    _btCustomVideoCodecSettings.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.ComboBox cbCustomVideoCodecs
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbCustomVideoCodecs; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbCustomVideoCodecs = value; }
        }
        internal virtual System.Windows.Forms.RadioButton rbCustomUseVideoCodecsCat
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _rbCustomUseVideoCodecsCat; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _rbCustomUseVideoCodecsCat = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbRecordAudio
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbRecordAudio; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbRecordAudio = value; }
        }
        internal virtual System.Windows.Forms.Label label7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label7; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label7 = value; }
        }
        internal virtual System.Windows.Forms.TabPage tabPage2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabPage2; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabPage2 = value; }
        }
        internal virtual System.Windows.Forms.TabControl tabControl17
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabControl17; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabControl17 = value; }
        }
        internal virtual System.Windows.Forms.TabPage tabPage68
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabPage68; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabPage68 = value; }
        }
        internal virtual System.Windows.Forms.Label label201
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label201; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label201 = value; }
        }
        internal virtual System.Windows.Forms.Label label200
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label200; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label200 = value; }
        }
        internal virtual System.Windows.Forms.Label label199
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label199; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label199 = value; }
        }
        internal virtual System.Windows.Forms.Label label198
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label198; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label198 = value; }
        }
        internal virtual System.Windows.Forms.TabControl tabControl7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabControl7; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabControl7 = value; }
        }
        internal virtual System.Windows.Forms.TabPage tabPage29
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabPage29; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabPage29 = value; }
        }
        internal virtual System.Windows.Forms.Button btTextLogoUpdateParams
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _btTextLogoUpdateParams; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _btTextLogoUpdateParams = value; }
        }
        internal virtual System.Windows.Forms.TabControl tabControl8
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabControl8; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabControl8 = value; }
        }
        internal virtual System.Windows.Forms.TabPage tabPage35
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabPage35; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabPage35 = value; }
        }
        internal virtual System.Windows.Forms.Label label20
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label20; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label20 = value; }
        }
        internal virtual System.Windows.Forms.Panel pnTextLogoBGColor
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _pnTextLogoBGColor; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set
            {
                global::System.EventHandler handler = new global::System.EventHandler(pnTextLogoBGColor_Click);
                if (_pnTextLogoBGColor != null)
                {
                    _pnTextLogoBGColor.Click -= handler;
                }

                _pnTextLogoBGColor = value;
                if (_pnTextLogoBGColor != null)
                {
                    _pnTextLogoBGColor.Click += handler;
                }
            }
        }
        internal virtual System.Windows.Forms.Label label22
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label22; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label22 = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbTextLogoTranspBG
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbTextLogoTranspBG; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbTextLogoTranspBG = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbTextLogoRightToLeft
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbTextLogoRightToLeft; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbTextLogoRightToLeft = value; }
        }
        internal virtual System.Windows.Forms.CheckBox cbTextLogoVertical
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbTextLogoVertical; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbTextLogoVertical = value; }
        }
        internal virtual System.Windows.Forms.ComboBox cbTextLogoAlign
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbTextLogoAlign; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbTextLogoAlign = value; }
        }
        internal virtual System.Windows.Forms.Label label25
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label25; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label25 = value; }
        }
        internal virtual System.Windows.Forms.TrackBar tbTextLogoTransp
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tbTextLogoTransp; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tbTextLogoTransp = value; }
        }
        internal virtual System.Windows.Forms.TabPage tabPage36
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _tabPage36; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _tabPage36 = value; }
        }
        internal virtual System.Windows.Forms.ComboBox cbTextLogoGradMode
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _cbTextLogoGradMode; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _cbTextLogoGradMode = value; }
        }
        internal virtual System.Windows.Forms.Label label107
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]get { return _label107; }
            [global::System.Diagnostics.DebuggerNonUserCode()][global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]set { _label107 = value; }
        }
    }
}
#pragma warning restore 1591
