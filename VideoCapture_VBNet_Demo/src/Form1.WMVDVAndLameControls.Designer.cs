namespace VideoCapture_VBNet_Demo
{
	public partial class Form1 : System.Windows.Forms.Form
	{

		private System.Windows.Forms.TabPage _tbWMV;

		private System.Windows.Forms.TabPage tbWMV
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tbWMV; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tbWMV = value; }
		}
		private System.Windows.Forms.TabControl _tabControl11;

		private System.Windows.Forms.TabControl tabControl11
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabControl11; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabControl11 = value; }
		}
		private System.Windows.Forms.TabPage _tabPage13;

		private System.Windows.Forms.TabPage tabPage13
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabPage13; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabPage13 = value; }
		}
		private System.Windows.Forms.Label _label189;

		private System.Windows.Forms.Label label189
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label189; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label189 = value; }
		}
		private System.Windows.Forms.TextBox _edWMVKeyFrameInterval;

		private System.Windows.Forms.TextBox edWMVKeyFrameInterval
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVKeyFrameInterval; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVKeyFrameInterval = value; }
		}
		private System.Windows.Forms.Label _label190;

		private System.Windows.Forms.Label label190
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label190; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label190 = value; }
		}
		private System.Windows.Forms.Label _label191;

		private System.Windows.Forms.Label label191
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label191; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label191 = value; }
		}
		private System.Windows.Forms.TextBox _edWMVFrameRate;

		private System.Windows.Forms.TextBox edWMVFrameRate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVFrameRate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVFrameRate = value; }
		}
		private System.Windows.Forms.Label _label192;

		private System.Windows.Forms.Label label192
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label192; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label192 = value; }
		}
		private System.Windows.Forms.TextBox _edWMVVideoQuality;

		private System.Windows.Forms.TextBox edWMVVideoQuality
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVVideoQuality; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVVideoQuality = value; }
		}
		private System.Windows.Forms.Label _label188;

		private System.Windows.Forms.Label label188
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label188; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label188 = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVTVFormat;

		private System.Windows.Forms.ComboBox cbWMVTVFormat
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVTVFormat; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVTVFormat = value; }
		}
		private System.Windows.Forms.Label _label187;

		private System.Windows.Forms.Label label187
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label187; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label187 = value; }
		}
		private System.Windows.Forms.Label _label183;

		private System.Windows.Forms.Label label183
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label183; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label183 = value; }
		}
		private System.Windows.Forms.TextBox _edWMVVideoPeakBitrate;

		private System.Windows.Forms.TextBox edWMVVideoPeakBitrate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVVideoPeakBitrate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVVideoPeakBitrate = value; }
		}
		private System.Windows.Forms.Label _label184;

		private System.Windows.Forms.Label label184
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label184; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label184 = value; }
		}
		private System.Windows.Forms.Label _label185;

		private System.Windows.Forms.Label label185
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label185; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label185 = value; }
		}
		private System.Windows.Forms.TextBox _edWMVVideoBitrate;

		private System.Windows.Forms.TextBox edWMVVideoBitrate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVVideoBitrate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVVideoBitrate = value; }
		}
		private System.Windows.Forms.Label _label186;

		private System.Windows.Forms.Label label186
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label186; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label186 = value; }
		}
		private System.Windows.Forms.Label _label62;

		private System.Windows.Forms.Label label62
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label62; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label62 = value; }
		}
		private System.Windows.Forms.CheckBox _cbWMVSizeSameAsInput;

		private System.Windows.Forms.CheckBox cbWMVSizeSameAsInput
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVSizeSameAsInput; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVSizeSameAsInput = value; }
		}
		private System.Windows.Forms.TextBox _edWMVHeight;

		private System.Windows.Forms.TextBox edWMVHeight
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVHeight; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVHeight = value; }
		}
		private System.Windows.Forms.TextBox _edWMVWidth;

		private System.Windows.Forms.TextBox edWMVWidth
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVWidth; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVWidth = value; }
		}
		private System.Windows.Forms.Label _label182;

		private System.Windows.Forms.Label label182
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label182; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label182 = value; }
		}
		private System.Windows.Forms.CheckBox _cbWMVVideoEnabled;

		private System.Windows.Forms.CheckBox cbWMVVideoEnabled
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVVideoEnabled; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVVideoEnabled = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVVideoCodec;

		private System.Windows.Forms.ComboBox cbWMVVideoCodec
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVVideoCodec; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVVideoCodec = value; }
		}
		private System.Windows.Forms.Label _label174;

		private System.Windows.Forms.Label label174
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label174; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label174 = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVVideoMode;

		private System.Windows.Forms.ComboBox cbWMVVideoMode
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVVideoMode; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVVideoMode = value; }
		}
		private System.Windows.Forms.Label _label175;

		private System.Windows.Forms.Label label175
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label175; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label175 = value; }
		}
		private System.Windows.Forms.TabPage _tabPage19;

		private System.Windows.Forms.TabPage tabPage19
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabPage19; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabPage19 = value; }
		}
		private System.Windows.Forms.CheckBox _cbWMVAudioEnabled;

		private System.Windows.Forms.CheckBox cbWMVAudioEnabled
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVAudioEnabled; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVAudioEnabled = value; }
		}
		private System.Windows.Forms.Label _label193;

		private System.Windows.Forms.Label label193
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label193; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label193 = value; }
		}
		private System.Windows.Forms.TextBox _edWMVAudioPeakBitrate;

		private System.Windows.Forms.TextBox edWMVAudioPeakBitrate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVAudioPeakBitrate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVAudioPeakBitrate = value; }
		}
		private System.Windows.Forms.Label _label194;

		private System.Windows.Forms.Label label194
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label194; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label194 = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVAudioFormat;

		private System.Windows.Forms.ComboBox cbWMVAudioFormat
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVAudioFormat; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVAudioFormat = value; }
		}
		private System.Windows.Forms.Label _label195;

		private System.Windows.Forms.Label label195
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label195; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label195 = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVAudioCodec;

		private System.Windows.Forms.ComboBox cbWMVAudioCodec
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVAudioCodec; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVAudioCodec = value; }
		}
		private System.Windows.Forms.Label _label196;

		private System.Windows.Forms.Label label196
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label196; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label196 = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVAudioMode;

		private System.Windows.Forms.ComboBox cbWMVAudioMode
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVAudioMode; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVAudioMode = value; }
		}
		private System.Windows.Forms.Label _label197;

		private System.Windows.Forms.Label label197
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label197; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label197 = value; }
		}
		private System.Windows.Forms.RadioButton _rbWMVCustom;

		private System.Windows.Forms.RadioButton rbWMVCustom
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbWMVCustom; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbWMVCustom = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVInternalProfile8;

		private System.Windows.Forms.ComboBox cbWMVInternalProfile8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVInternalProfile8; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVInternalProfile8 = value; }
		}
		private System.Windows.Forms.RadioButton _rbWMVInternal8;

		private System.Windows.Forms.RadioButton rbWMVInternal8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbWMVInternal8; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbWMVInternal8 = value; }
		}
		private System.Windows.Forms.ComboBox _cbWMVInternalProfile9;

		private System.Windows.Forms.ComboBox cbWMVInternalProfile9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbWMVInternalProfile9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbWMVInternalProfile9 = value; }
		}
		private System.Windows.Forms.RadioButton _rbWMVInternal9;

		private System.Windows.Forms.RadioButton rbWMVInternal9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbWMVInternal9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbWMVInternal9 = value; }
		}
		private System.Windows.Forms.RadioButton _rbWMVExternal;

		private System.Windows.Forms.RadioButton rbWMVExternal
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbWMVExternal; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbWMVExternal = value; }
		}
		private System.Windows.Forms.Button _btSelectWM;

		private System.Windows.Forms.Button btSelectWM
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _btSelectWM; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				System.EventHandler value1 = this.btSelectWM_Click;
				if (_btSelectWM != null)
				{
					_btSelectWM.Click -= value1;
				}

				_btSelectWM = value;
				if (_btSelectWM != null)
				{
					_btSelectWM.Click += value1;
				}
			}
		}
		private System.Windows.Forms.TextBox _edWMVProfile;

		private System.Windows.Forms.TextBox edWMVProfile
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _edWMVProfile; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _edWMVProfile = value; }
		}
		private System.Windows.Forms.Label _label6;

		private System.Windows.Forms.Label label6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label6 = value; }
		}
		private System.Windows.Forms.TabPage _tabPage3;

		private System.Windows.Forms.TabPage tabPage3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabPage3; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabPage3 = value; }
		}

		private System.Windows.Forms.GroupBox _groupBox6;

		private System.Windows.Forms.GroupBox groupBox6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _groupBox6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _groupBox6 = value; }
		}
		private System.Windows.Forms.RadioButton _rbDVType2;

		private System.Windows.Forms.RadioButton rbDVType2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbDVType2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbDVType2 = value; }
		}
		private System.Windows.Forms.RadioButton _rbDVType1;

		private System.Windows.Forms.RadioButton rbDVType1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbDVType1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbDVType1 = value; }
		}
		private System.Windows.Forms.GroupBox _groupBox5;

		private System.Windows.Forms.GroupBox groupBox5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _groupBox5; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _groupBox5 = value; }
		}
		private System.Windows.Forms.RadioButton _rbDVNTSC;

		private System.Windows.Forms.RadioButton rbDVNTSC
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbDVNTSC; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbDVNTSC = value; }
		}
		private System.Windows.Forms.RadioButton _rbDVPAL;

		private System.Windows.Forms.RadioButton rbDVPAL
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbDVPAL; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbDVPAL = value; }
		}
		private System.Windows.Forms.GroupBox _groupBox4;

		private System.Windows.Forms.GroupBox groupBox4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _groupBox4; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _groupBox4 = value; }
		}
		private System.Windows.Forms.Label _label30;

		private System.Windows.Forms.Label label30
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label30; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label30 = value; }
		}
		private System.Windows.Forms.Label _label31;

		private System.Windows.Forms.Label label31
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label31; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label31 = value; }
		}
		private System.Windows.Forms.ComboBox _cbDVChannels;

		private System.Windows.Forms.ComboBox cbDVChannels
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbDVChannels; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbDVChannels = value; }
		}
		private System.Windows.Forms.ComboBox _cbDVSampleRate;

		private System.Windows.Forms.ComboBox cbDVSampleRate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbDVSampleRate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbDVSampleRate = value; }
		}
		private System.Windows.Forms.TabPage _tabPage6;

		private System.Windows.Forms.TabPage tabPage6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabPage6; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabPage6 = value; }
		}
		private System.Windows.Forms.Button _btAudioSettings2;

		private System.Windows.Forms.Button btAudioSettings2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _btAudioSettings2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				System.EventHandler value1 = this.btAudioSettings2_Click;
				if (_btAudioSettings2 != null)
				{
					_btAudioSettings2.Click -= value1;
				}

				_btAudioSettings2 = value;
				if (_btAudioSettings2 != null)
				{
					_btAudioSettings2.Click += value1;
				}
			}
		}
		private System.Windows.Forms.Label _label67;

		private System.Windows.Forms.Label label67
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label67; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label67 = value; }
		}
		private System.Windows.Forms.ComboBox _cbAudioCodecs2;

		private System.Windows.Forms.ComboBox cbAudioCodecs2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbAudioCodecs2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbAudioCodecs2 = value; }
		}
		private System.Windows.Forms.ComboBox _cbSampleRate2;

		private System.Windows.Forms.ComboBox cbSampleRate2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbSampleRate2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbSampleRate2 = value; }
		}
		private System.Windows.Forms.Label _label68;

		private System.Windows.Forms.Label label68
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label68; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label68 = value; }
		}
		private System.Windows.Forms.ComboBox _cbBPS2;

		private System.Windows.Forms.ComboBox cbBPS2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbBPS2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbBPS2 = value; }
		}
		private System.Windows.Forms.Label _label69;

		private System.Windows.Forms.Label label69
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label69; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label69 = value; }
		}
		private System.Windows.Forms.ComboBox _cbChannels2;

		private System.Windows.Forms.ComboBox cbChannels2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbChannels2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbChannels2 = value; }
		}
		private System.Windows.Forms.Label _label70;

		private System.Windows.Forms.Label label70
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label70; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label70 = value; }
		}
		private System.Windows.Forms.TabPage _tabPage16;

		private System.Windows.Forms.TabPage tabPage16
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabPage16; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabPage16 = value; }
		}

		private System.Windows.Forms.TabControl _tabControl4;

		private System.Windows.Forms.TabControl tabControl4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabControl4; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabControl4 = value; }
		}
		private System.Windows.Forms.TabPage _tabPage17;

		private System.Windows.Forms.TabPage tabPage17
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tabPage17; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tabPage17 = value; }
		}

		private System.Windows.Forms.Label _label71;

		private System.Windows.Forms.Label label71
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label71; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label71 = value; }
		}
		private System.Windows.Forms.TrackBar _tbLameEncodingQuality;

		private System.Windows.Forms.TrackBar tbLameEncodingQuality
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _tbLameEncodingQuality; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _tbLameEncodingQuality = value; }
		}
		private System.Windows.Forms.Label _label72;

		private System.Windows.Forms.Label label72
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label72; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label72 = value; }
		}
		private System.Windows.Forms.Label _label73;

		private System.Windows.Forms.Label label73
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _label73; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _label73 = value; }
		}
		private System.Windows.Forms.ComboBox _cbLameSampleRate;

		private System.Windows.Forms.ComboBox cbLameSampleRate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _cbLameSampleRate; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _cbLameSampleRate = value; }
		}
		private System.Windows.Forms.GroupBox _groupBox9;

		private System.Windows.Forms.GroupBox groupBox9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _groupBox9; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _groupBox9 = value; }
		}
		private System.Windows.Forms.RadioButton _rbLameMono;

		private System.Windows.Forms.RadioButton rbLameMono
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbLameMono; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbLameMono = value; }
		}
		private System.Windows.Forms.RadioButton _rbLameDualChannels;

		private System.Windows.Forms.RadioButton rbLameDualChannels
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbLameDualChannels; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbLameDualChannels = value; }
		}

		private System.Windows.Forms.RadioButton _rbLameJointStereo;

		private System.Windows.Forms.RadioButton rbLameJointStereo
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _rbLameJointStereo; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set { _rbLameJointStereo = value; }
		}
	}
}
