using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace VideoCapture_VBNet_Demo
{
    public partial class Form1 : Form
    {
        [DebuggerNonUserCode()]
        private TrackBar tbAudEq4
        {
            get
            {
                return _tbAudEq4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudEq4_Scroll;

                if (_tbAudEq4 != null)
                {
                    _tbAudEq4.Scroll -= value2;
                }

                _tbAudEq4 = value;
                if (_tbAudEq4 != null)
                {
                    _tbAudEq4.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudEq3
        {
            get
            {
                return _tbAudEq3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudEq3_Scroll;

                if (_tbAudEq3 != null)
                {
                    _tbAudEq3.Scroll -= value2;
                }

                _tbAudEq3 = value;
                if (_tbAudEq3 != null)
                {
                    _tbAudEq3.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudEq2
        {
            get
            {
                return _tbAudEq2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudEq2_Scroll;

                if (_tbAudEq2 != null)
                {
                    _tbAudEq2.Scroll -= value2;
                }

                _tbAudEq2 = value;
                if (_tbAudEq2 != null)
                {
                    _tbAudEq2.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudEq1
        {
            get
            {
                return _tbAudEq1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudEq1_Scroll;

                if (_tbAudEq1 != null)
                {
                    _tbAudEq1.Scroll -= value2;
                }

                _tbAudEq1 = value;
                if (_tbAudEq1 != null)
                {
                    _tbAudEq1.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudEq0
        {
            get
            {
                return _tbAudEq0;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudEq0_Scroll;

                if (_tbAudEq0 != null)
                {
                    _tbAudEq0.Scroll -= value2;
                }

                _tbAudEq0 = value;
                if (_tbAudEq0 != null)
                {
                    _tbAudEq0.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudEqualizerEnabled
        {
            get
            {
                return _cbAudEqualizerEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudEqualizerEnabled_CheckedChanged;

                if (_cbAudEqualizerEnabled != null)
                {
                    _cbAudEqualizerEnabled.CheckedChanged -= value2;
                }

                _cbAudEqualizerEnabled = value;
                if (_cbAudEqualizerEnabled != null)
                {
                    _cbAudEqualizerEnabled.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage73
        {
            get
            {
                return _tabPage73;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage73 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudRelease
        {
            get
            {
                return _tbAudRelease;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudRelease_Scroll;

                if (_tbAudRelease != null)
                {
                    _tbAudRelease.Scroll -= value2;
                }

                _tbAudRelease = value;
                if (_tbAudRelease != null)
                {
                    _tbAudRelease.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label248
        {
            get
            {
                return _label248;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label248 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label249
        {
            get
            {
                return _label249;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label249 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label246
        {
            get
            {
                return _label246;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label246 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudAttack
        {
            get
            {
                return _tbAudAttack;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudAttack_Scroll;

                if (_tbAudAttack != null)
                {
                    _tbAudAttack.Scroll -= value2;
                }

                _tbAudAttack = value;
                if (_tbAudAttack != null)
                {
                    _tbAudAttack.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label247
        {
            get
            {
                return _label247;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label247 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label244
        {
            get
            {
                return _label244;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label244 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudDynAmp
        {
            get
            {
                return _tbAudDynAmp;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudDynAmp_Scroll;

                if (_tbAudDynAmp != null)
                {
                    _tbAudDynAmp.Scroll -= value2;
                }

                _tbAudDynAmp = value;
                if (_tbAudDynAmp != null)
                {
                    _tbAudDynAmp.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label245
        {
            get
            {
                return _label245;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label245 = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudDynamicAmplifyEnabled
        {
            get
            {
                return _cbAudDynamicAmplifyEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudDynamicAmplifyEnabled_CheckedChanged;

                if (_cbAudDynamicAmplifyEnabled != null)
                {
                    _cbAudDynamicAmplifyEnabled.CheckedChanged -= value2;
                }

                _cbAudDynamicAmplifyEnabled = value;
                if (_cbAudDynamicAmplifyEnabled != null)
                {
                    _cbAudDynamicAmplifyEnabled.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage74
        {
            get
            {
                return _tabPage74;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage74 = value;
            }
        }

        [DebuggerNonUserCode()]
        private DomainUpDown edAudNumEchos
        {
            get
            {
                return _edAudNumEchos;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _edAudNumEchos = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label252
        {
            get
            {
                return _label252;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label252 = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudEchoHighPass
        {
            get
            {
                return _cbAudEchoHighPass;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudEchoHighPass_CheckedChanged;

                if (_cbAudEchoHighPass != null)
                {
                    _cbAudEchoHighPass.CheckedChanged -= value2;
                }

                _cbAudEchoHighPass = value;
                if (_cbAudEchoHighPass != null)
                {
                    _cbAudEchoHighPass.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudKillMain
        {
            get
            {
                return _cbAudKillMain;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudKillMain_CheckedChanged;

                if (_cbAudKillMain != null)
                {
                    _cbAudKillMain.CheckedChanged -= value2;
                }

                _cbAudKillMain = value;
                if (_cbAudKillMain != null)
                {
                    _cbAudKillMain.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudDelayGain
        {
            get
            {
                return _tbAudDelayGain;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudDelayGain_Scroll;

                if (_tbAudDelayGain != null)
                {
                    _tbAudDelayGain.Scroll -= value2;
                }

                _tbAudDelayGain = value;
                if (_tbAudDelayGain != null)
                {
                    _tbAudDelayGain.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label250
        {
            get
            {
                return _label250;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label250 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudDelay
        {
            get
            {
                return _tbAudDelay;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudDelay_Scroll;

                if (_tbAudDelay != null)
                {
                    _tbAudDelay.Scroll -= value2;
                }

                _tbAudDelay = value;
                if (_tbAudDelay != null)
                {
                    _tbAudDelay.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label251
        {
            get
            {
                return _label251;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label251 = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudEchoEnabled
        {
            get
            {
                return _cbAudEchoEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudEchoEnabled_CheckedChanged;

                if (_cbAudEchoEnabled != null)
                {
                    _cbAudEchoEnabled.CheckedChanged -= value2;
                }

                _cbAudEchoEnabled = value;
                if (_cbAudEchoEnabled != null)
                {
                    _cbAudEchoEnabled.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage75
        {
            get
            {
                return _tabPage75;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage75 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAud3DSound
        {
            get
            {
                return _tbAud3DSound;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAud3DSound_Scroll;

                if (_tbAud3DSound != null)
                {
                    _tbAud3DSound.Scroll -= value2;
                }

                _tbAud3DSound = value;
                if (_tbAud3DSound != null)
                {
                    _tbAud3DSound.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label253
        {
            get
            {
                return _label253;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label253 = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudSound3DEnabled
        {
            get
            {
                return _cbAudSound3DEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudSound3DEnabled_CheckedChanged;

                if (_cbAudSound3DEnabled != null)
                {
                    _cbAudSound3DEnabled.CheckedChanged -= value2;
                }

                _cbAudSound3DEnabled = value;
                if (_cbAudSound3DEnabled != null)
                {
                    _cbAudSound3DEnabled.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage76
        {
            get
            {
                return _tabPage76;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage76 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TrackBar tbAudTrueBass
        {
            get
            {
                return _tbAudTrueBass;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = tbAudTrueBass_Scroll;

                if (_tbAudTrueBass != null)
                {
                    _tbAudTrueBass.Scroll -= value2;
                }

                _tbAudTrueBass = value;
                if (_tbAudTrueBass != null)
                {
                    _tbAudTrueBass.Scroll += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private Label label254
        {
            get
            {
                return _label254;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label254 = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudTrueBassEnabled
        {
            get
            {
                return _cbAudTrueBassEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = cbAudTrueBassEnabled_CheckedChanged;

                if (_cbAudTrueBassEnabled != null)
                {
                    _cbAudTrueBassEnabled.CheckedChanged -= value2;
                }

                _cbAudTrueBassEnabled = value;
                if (_cbAudTrueBassEnabled != null)
                {
                    _cbAudTrueBassEnabled.CheckedChanged += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbAudioEffectsEnabled
        {
            get
            {
                return _cbAudioEffectsEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _cbAudioEffectsEnabled = value;
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage7
        {
            get
            {
                return _tabPage7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage7 = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbNetworkStreamingAudioEnabled
        {
            get
            {
                return _cbNetworkStreamingAudioEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _cbNetworkStreamingAudioEnabled = value;
            }
        }

        [DebuggerNonUserCode()]
        private RadioButton rbNetworkStreamingUseExternalProfile
        {
            get
            {
                return _rbNetworkStreamingUseExternalProfile;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _rbNetworkStreamingUseExternalProfile = value;
            }
        }

        [DebuggerNonUserCode()]
        private RadioButton rbNetworkStreamingUseMainWMVSettings
        {
            get
            {
                return _rbNetworkStreamingUseMainWMVSettings;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _rbNetworkStreamingUseMainWMVSettings = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label81
        {
            get
            {
                return _label81;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label81 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Button btRefreshClients
        {
            get
            {
                return _btRefreshClients;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = btRefreshClients_Click;

                if (_btRefreshClients != null)
                {
                    _btRefreshClients.Click -= value2;
                }

                _btRefreshClients = value;
                if (_btRefreshClients != null)
                {
                    _btRefreshClients.Click += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private ListView lvNetworkClients
        {
            get
            {
                return _lvNetworkClients;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _lvNetworkClients = value;
            }
        }

        [DebuggerNonUserCode()]
        private ColumnHeader columnHeader1
        {
            get
            {
                return _columnHeader1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _columnHeader1 = value;
            }
        }

        [DebuggerNonUserCode()]
        private ColumnHeader columnHeader2
        {
            get
            {
                return _columnHeader2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _columnHeader2 = value;
            }
        }

        [DebuggerNonUserCode()]
        private ColumnHeader columnHeader3
        {
            get
            {
                return _columnHeader3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _columnHeader3 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label80
        {
            get
            {
                return _label80;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label80 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label48
        {
            get
            {
                return _label48;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label48 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TextBox edNetworkURL
        {
            get
            {
                return _edNetworkURL;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _edNetworkURL = value;
            }
        }

        [DebuggerNonUserCode()]
        private CheckBox cbNetworkStreaming
        {
            get
            {
                return _cbNetworkStreaming;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _cbNetworkStreaming = value;
            }
        }

        [DebuggerNonUserCode()]
        private TextBox edNetworkPort
        {
            get
            {
                return _edNetworkPort;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _edNetworkPort = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label47
        {
            get
            {
                return _label47;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label47 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TextBox edMaximumClients
        {
            get
            {
                return _edMaximumClients;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _edMaximumClients = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label46
        {
            get
            {
                return _label46;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label46 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Button btSelectWMVProfileNetwork
        {
            get
            {
                return _btSelectWMVProfileNetwork;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = btSelectWMVProfileNetwork_Click;

                if (_btSelectWMVProfileNetwork != null)
                {
                    _btSelectWMVProfileNetwork.Click -= value2;
                }

                _btSelectWMVProfileNetwork = value;
                if (_btSelectWMVProfileNetwork != null)
                {
                    _btSelectWMVProfileNetwork.Click += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TextBox edNetworkStreamingWMVProfile
        {
            get
            {
                return _edNetworkStreamingWMVProfile;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _edNetworkStreamingWMVProfile = value;
            }
        }

        [DebuggerNonUserCode()]
        private Label label44
        {
            get
            {
                return _label44;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label44 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage28
        {
            get
            {
                return _tabPage28;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage28 = value;
            }
        }

        [DebuggerNonUserCode()]
        private GroupBox groupBox19
        {
            get
            {
                return _groupBox19;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _groupBox19 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Button btOSDApplyLayer
        {
            get
            {
                return _btOSDApplyLayer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = btOSDApplyLayer_Click;

                if (_btOSDApplyLayer != null)
                {
                    _btOSDApplyLayer.Click -= value2;
                }

                _btOSDApplyLayer = value;
                if (_btOSDApplyLayer != null)
                {
                    _btOSDApplyLayer.Click += value2;
                }
            }
        }

        [DebuggerNonUserCode()]
        private TabControl tabControl6
        {
            get
            {
                return _tabControl6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabControl6 = value;
            }
        }

        [DebuggerNonUserCode()]
        private TabPage tabPage30
        {
            get
            {
                return _tabPage30;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _tabPage30 = value;
            }
        }

        [DebuggerNonUserCode()]
        private Button btOSDImageDraw
        {
            get
            {
                return _btOSDImageDraw;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = btOSDImageDraw_Click;

                if (_btOSDImageDraw != null)
                {
                    _btOSDImageDraw.Click -= value2;
                }

                _btOSDImageDraw = value;
                if (_btOSDImageDraw != null)
                {
                    _btOSDImageDraw.Click += value2;
                }
            }
        }
    }
}
