namespace VideoCapture_VBNet_Demo
{
    public partial class Form1
    {

        private System.Windows.Forms.ComboBox cbFramerate
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbFramerate; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbFramerate = value; }
        }

        private System.Windows.Forms.ComboBox cbVideoInputFormat
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbVideoInputFormat; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbVideoInputFormat = value; }
        }

        private System.Windows.Forms.ComboBox cbVideoInputDevice
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbVideoInputDevice; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbVideoInputDevice = value; }
        }

        private System.Windows.Forms.Label label13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label13; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label13 = value; }
        }

        private System.Windows.Forms.Label label11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label11; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label11 = value; }
        }

        private System.Windows.Forms.TabPage tabPage9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabPage9; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabPage9 = value; }
        }

        private System.Windows.Forms.PictureBox pbVUMeter2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _pbVUMeter2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _pbVUMeter2 = value; }
        }

        private System.Windows.Forms.PictureBox pbVUMeter1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _pbVUMeter1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _pbVUMeter1 = value; }
        }

        private System.Windows.Forms.TextBox edVUMeterValues
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _edVUMeterValues; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _edVUMeterValues = value; }
        }

        private System.Windows.Forms.CheckBox cbVUMeters
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbVUMeters; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbVUMeters = value; }
        }

        private System.Windows.Forms.Label label55
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label55; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label55 = value; }
        }

        private System.Windows.Forms.TrackBar tbAudioBalance
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tbAudioBalance; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(tbAudioBalance_Scroll);
                if (_tbAudioBalance != null)
                    _tbAudioBalance.Scroll -= EventHandler;
                _tbAudioBalance = value;
                if (_tbAudioBalance != null)
                    _tbAudioBalance.Scroll += EventHandler;
            }
        }

        private System.Windows.Forms.Label label54
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label54; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label54 = value; }
        }

        private System.Windows.Forms.TrackBar tbAudioVolume
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tbAudioVolume; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(tbAudioVolume_Scroll);

                if (_tbAudioVolume != null)
                    _tbAudioVolume.Scroll -= EventHandler;
                _tbAudioVolume = value;
                if (_tbAudioVolume != null)
                    _tbAudioVolume.Scroll += EventHandler;
            }
        }

        private System.Windows.Forms.CheckBox cbPlayAudio
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbPlayAudio; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbPlayAudio = value; }
        }

        private System.Windows.Forms.CheckBox cbUseBestAudioInputFormat
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbUseBestAudioInputFormat; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbUseBestAudioInputFormat_CheckedChanged);

                if (_cbUseBestAudioInputFormat != null)
                    _cbUseBestAudioInputFormat.CheckedChanged -= EventHandler;
                _cbUseBestAudioInputFormat = value;
                if (_cbUseBestAudioInputFormat != null)
                    _cbUseBestAudioInputFormat.CheckedChanged += EventHandler;
            }
        }

        private System.Windows.Forms.CheckBox cbUseAudioInputFromVideoCaptureDevice
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbUseAudioInputFromVideoCaptureDevice; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbUseAudioInputFromVideoCaptureDevice_CheckedChanged);

                if (_cbUseAudioInputFromVideoCaptureDevice != null)
                    _cbUseAudioInputFromVideoCaptureDevice.CheckedChanged -= EventHandler;
                _cbUseAudioInputFromVideoCaptureDevice = value;
                if (_cbUseAudioInputFromVideoCaptureDevice != null)
                    _cbUseAudioInputFromVideoCaptureDevice.CheckedChanged += EventHandler;
            }
        }

        private System.Windows.Forms.Button btAudioInputDeviceSettings
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btAudioInputDeviceSettings; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(btAudioInputDeviceSettings_Click);

                if (_btAudioInputDeviceSettings != null)
                    _btAudioInputDeviceSettings.Click -= EventHandler;
                _btAudioInputDeviceSettings = value;
                if (_btAudioInputDeviceSettings != null)
                    _btAudioInputDeviceSettings.Click += EventHandler;
            }
        }

        private System.Windows.Forms.ComboBox cbAudioOutputDevice
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbAudioOutputDevice; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbAudioOutputDevice = value; }
        }

        private System.Windows.Forms.Label label15
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label15; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label15 = value; }
        }

        private System.Windows.Forms.ComboBox cbAudioInputLine
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbAudioInputLine; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbAudioInputLine = value; }
        }

        private System.Windows.Forms.ComboBox cbAudioInputFormat
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbAudioInputFormat; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbAudioInputFormat = value; }
        }

        private System.Windows.Forms.ComboBox cbAudioInputDevice
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbAudioInputDevice; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbAudioInputDevice = value; }
        }

        private System.Windows.Forms.Label label14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label14; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label14 = value; }
        }

        private System.Windows.Forms.Label label12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label12; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label12 = value; }
        }

        private System.Windows.Forms.Label label10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label10 = value; }
        }

        private System.Windows.Forms.TabPage tabPage52
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabPage52; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabPage52 = value; }
        }

        private System.Windows.Forms.CheckBox cbCrossBarAvailable
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbCrossBarAvailable; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbCrossBarAvailable = value; }
        }

        private System.Windows.Forms.ListBox lbRotes
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _lbRotes; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _lbRotes = value; }
        }

        private System.Windows.Forms.Label label61
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label61; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label61 = value; }
        }

        private System.Windows.Forms.Label label60
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label60; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label60 = value; }
        }

        private System.Windows.Forms.CheckBox cbConnectRelated
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbConnectRelated; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbConnectRelated = value; }
        }

        private System.Windows.Forms.Button btConnect
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btConnect; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(btConnect_Click);

                if (_btConnect != null)
                    _btConnect.Click -= EventHandler;
                _btConnect = value;
                if (_btConnect != null)
                    _btConnect.Click += EventHandler;
            }
        }

        private System.Windows.Forms.ComboBox cbCrossbarVideoInput
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbCrossbarVideoInput; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbCrossbarVideoInput = value; }
        }

        private System.Windows.Forms.Label label59
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label59; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label59 = value; }
        }

        private System.Windows.Forms.RadioButton rbCrossbarAdvanced
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _rbCrossbarAdvanced; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _rbCrossbarAdvanced = value; }
        }

        private System.Windows.Forms.RadioButton rbCrossbarSimple
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _rbCrossbarSimple; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _rbCrossbarSimple = value; }
        }

        private System.Windows.Forms.ComboBox cbCrossbarOutput
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbCrossbarOutput; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbCrossbarOutput = value; }
        }

        private System.Windows.Forms.ComboBox cbCrossbarInput
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbCrossbarInput; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbCrossbarInput = value; }
        }

        private System.Windows.Forms.Label label16
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label16; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label16 = value; }
        }

        private System.Windows.Forms.TabPage tabPage10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabPage10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabPage10 = value; }
        }

        private System.Windows.Forms.TabControl tabControl3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabControl3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabControl3 = value; }
        }

        private System.Windows.Forms.TabPage tabPage14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabPage14; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabPage14 = value; }
        }

        private System.Windows.Forms.TextBox edTVDefaultFormat
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _edTVDefaultFormat; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _edTVDefaultFormat = value; }
        }

        private System.Windows.Forms.Label label57
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label57; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label57 = value; }
        }

        private System.Windows.Forms.ComboBox cbTVCountry
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbTVCountry; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbTVCountry_SelectedIndexChanged);

                if (_cbTVCountry != null)
                    _cbTVCountry.SelectedIndexChanged -= EventHandler;
                _cbTVCountry = value;
                if (_cbTVCountry != null)
                    _cbTVCountry.SelectedIndexChanged += EventHandler;
            }
        }

        private System.Windows.Forms.Label label56
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label56; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label56 = value; }
        }

        private System.Windows.Forms.ComboBox cbTVMode
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbTVMode; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbTVMode_SelectedIndexChanged);

                if (_cbTVMode != null)
                    _cbTVMode.SelectedIndexChanged -= EventHandler;
                _cbTVMode = value;
                if (_cbTVMode != null)
                    _cbTVMode.SelectedIndexChanged += EventHandler;
            }
        }

        private System.Windows.Forms.ComboBox cbTVInput
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbTVInput; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbTVInput_SelectedIndexChanged);

                if (_cbTVInput != null)
                    _cbTVInput.SelectedIndexChanged -= EventHandler;
                _cbTVInput = value;
                if (_cbTVInput != null)
                    _cbTVInput.SelectedIndexChanged += EventHandler;
            }
        }

        private System.Windows.Forms.ComboBox cbTVTuner
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbTVTuner; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbTVTuner = value; }
        }

        private System.Windows.Forms.Label label33
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label33; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label33 = value; }
        }

        private System.Windows.Forms.Label label32
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label32; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label32 = value; }
        }

        private System.Windows.Forms.Label label27
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label27; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label27 = value; }
        }

        private System.Windows.Forms.TabPage tabPage15
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabPage15; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabPage15 = value; }
        }

        private System.Windows.Forms.TextBox edChannel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _edChannel; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _edChannel = value; }
        }


        private System.Windows.Forms.Button btUseThisChannel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btUseThisChannel; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(btUseThisChannel_Click);

                if (_btUseThisChannel != null)
                    _btUseThisChannel.Click -= EventHandler;
                _btUseThisChannel = value;
                if (_btUseThisChannel != null)
                    _btUseThisChannel.Click += EventHandler;
            }
        }

        private System.Windows.Forms.GroupBox groupBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _groupBox1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _groupBox1 = value; }
        }

        private System.Windows.Forms.ComboBox cbTVChannel
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbTVChannel; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbTVChannel_SelectedIndexChanged);

                if (_cbTVChannel != null)
                    _cbTVChannel.SelectedIndexChanged -= EventHandler;
                _cbTVChannel = value;
                if (_cbTVChannel != null)
                    _cbTVChannel.SelectedIndexChanged += EventHandler;
            }
        }

        private System.Windows.Forms.Label label58
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label58; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label58 = value; }
        }

        private System.Windows.Forms.ProgressBar pbChannels
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _pbChannels; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _pbChannels = value; }
        }

        private System.Windows.Forms.Button btStopTune
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btStopTune; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(btStopTune_Click);

                if (_btStopTune != null)
                    _btStopTune.Click -= EventHandler;
                _btStopTune = value;
                if (_btStopTune != null)
                    _btStopTune.Click += EventHandler;
            }
        }

        private System.Windows.Forms.Button btStartTune
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btStartTune; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(btStartTune_Click);

                if (_btStartTune != null)
                    _btStartTune.Click -= EventHandler;
                _btStartTune = value;
                if (_btStartTune != null)
                    _btStartTune.Click += EventHandler;
            }
        }

        private System.Windows.Forms.ComboBox cbTVSystem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbTVSystem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(cbTVSystem_SelectedIndexChanged);

                if (_cbTVSystem != null)
                    _cbTVSystem.SelectedIndexChanged -= EventHandler;
                _cbTVSystem = value;
                if (_cbTVSystem != null)
                    _cbTVSystem.SelectedIndexChanged += EventHandler;
            }
        }

        private System.Windows.Forms.TextBox edAudioFreq
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _edAudioFreq; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _edAudioFreq = value; }
        }

        private System.Windows.Forms.Label label36
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label36; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label36 = value; }
        }

        private System.Windows.Forms.TextBox edVideoFreq
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _edVideoFreq; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _edVideoFreq = value; }
        }

        private System.Windows.Forms.Label label37
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label37; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label37 = value; }
        }

        private System.Windows.Forms.Label label34
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _label34; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _label34 = value; }
        }

        private System.Windows.Forms.TabPage tabPage21
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabPage21; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _tabPage21 = value; }
        }

        private System.Windows.Forms.Button btMPEGEncoderShowDialog
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btMPEGEncoderShowDialog; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                System.EventHandler EventHandler = new System.EventHandler(btMPEGEncoderShowDialog_Click);

                if (_btMPEGEncoderShowDialog != null)
                    _btMPEGEncoderShowDialog.Click -= EventHandler;
                _btMPEGEncoderShowDialog = value;
                if (_btMPEGEncoderShowDialog != null)
                    _btMPEGEncoderShowDialog.Click += EventHandler;
            }
        }

        private System.Windows.Forms.ComboBox cbMPEGEncoder
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cbMPEGEncoder; }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set { _cbMPEGEncoder = value; }
        }
    }
}
