using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace VideoCapture_VBNet_Demo
{
	public partial class Form1 : Form
	{

        private System.Windows.Forms.CheckBox cbFlipVertical3 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbFlipVertical3;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbFlipVertical3_CheckedChanged;
                if (_cbFlipVertical3 != null)
                {
                    _cbFlipVertical3.CheckedChanged -= obj;
                }
                _cbFlipVertical3 = value;
                if (_cbFlipVertical3 != null)
                {
                    _cbFlipVertical3.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbStretch3 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbStretch3;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbStretch3_CheckedChanged;
                if (_cbStretch3 != null)
                {
                    _cbStretch3.CheckedChanged -= obj;
                }
                _cbStretch3 = value;
                if (_cbStretch3 != null)
                {
                    _cbStretch3.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbFlipHorizontal2 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbFlipHorizontal2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbFlipHorizontal2_CheckedChanged;
                if (_cbFlipHorizontal2 != null)
                {
                    _cbFlipHorizontal2.CheckedChanged -= obj;
                }
                _cbFlipHorizontal2 = value;
                if (_cbFlipHorizontal2 != null)
                {
                    _cbFlipHorizontal2.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbFlipVertical2 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbFlipVertical2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbFlipVertical2_CheckedChanged;
                if (_cbFlipVertical2 != null)
                {
                    _cbFlipVertical2.CheckedChanged -= obj;
                }
                _cbFlipVertical2 = value;
                if (_cbFlipVertical2 != null)
                {
                    _cbFlipVertical2.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbStretch2 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbStretch2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbStretch2_CheckedChanged;
                if (_cbStretch2 != null)
                {
                    _cbStretch2.CheckedChanged -= obj;
                }
                _cbStretch2 = value;
                if (_cbStretch2 != null)
                {
                    _cbStretch2.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbFlipHorizontal1 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbFlipHorizontal1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbFlipHorizontal1_CheckedChanged;
                if (_cbFlipHorizontal1 != null)
                {
                    _cbFlipHorizontal1.CheckedChanged -= obj;
                }
                _cbFlipHorizontal1 = value;
                if (_cbFlipHorizontal1 != null)
                {
                    _cbFlipHorizontal1.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbFlipVertical1 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbFlipVertical1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbFlipVertical1_CheckedChanged;
                if (_cbFlipVertical1 != null)
                {
                    _cbFlipVertical1.CheckedChanged -= obj;
                }
                _cbFlipVertical1 = value;
                if (_cbFlipVertical1 != null)
                {
                    _cbFlipVertical1.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbStretch1 {

            [DebuggerNonUserCode()]
            get
            {
                return _cbStretch1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbStretch1_CheckedChanged;
                if (_cbStretch1 != null)
                {
                    _cbStretch1.CheckedChanged -= obj;
                }
                _cbStretch1 = value;
                if (_cbStretch1 != null)
                {
                    _cbStretch1.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.Panel pnScreen3 {

            [DebuggerNonUserCode()]
            get
            {
                return _pnScreen3;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _pnScreen3 = value;
            }
        }

        private System.Windows.Forms.Panel panel3 {

            [DebuggerNonUserCode()]
            get
            {
                return _panel3;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _panel3 = value;
            }
        }

        private System.Windows.Forms.Panel pnScreen2 {

            [DebuggerNonUserCode()]
            get
            {
                return _pnScreen2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _pnScreen2 = value;
            }
        }

        private System.Windows.Forms.Panel panel2 {

            [DebuggerNonUserCode()]
            get
            {
                return _panel2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _panel2 = value;
            }
        }

        private System.Windows.Forms.Panel pnScreen1 {

            [DebuggerNonUserCode()]
            get
            {
                return _pnScreen1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _pnScreen1 = value;
            }
        }

        private System.Windows.Forms.CheckBox cbUseAdditionalScreens {

            [DebuggerNonUserCode()]
            get
            {
                return _cbUseAdditionalScreens;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbUseAdditionalScreens = value;
            }
        }

        private System.Windows.Forms.TabPage tabPage51 {

            [DebuggerNonUserCode()]
            get
            {
                return _tabPage51;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _tabPage51 = value;
            }
        }

        private System.Windows.Forms.GroupBox groupBox28 {

            [DebuggerNonUserCode()]
            get
            {
                return _groupBox28;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _groupBox28 = value;
            }
        }

        private System.Windows.Forms.Button btZoomShiftRight {

            [DebuggerNonUserCode()]
            get
            {
                return _btZoomShiftRight;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btZoomShiftRight_Click;
                if (_btZoomShiftRight != null)
                {
                    _btZoomShiftRight.Click -= obj;
                }
                _btZoomShiftRight = value;
                if (_btZoomShiftRight != null)
                {
                    _btZoomShiftRight.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btZoomShiftLeft {

            [DebuggerNonUserCode()]
            get
            {
                return _btZoomShiftLeft;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btZoomShiftLeft_Click;
                if (_btZoomShiftLeft != null)
                {
                    _btZoomShiftLeft.Click -= obj;
                }
                _btZoomShiftLeft = value;
                if (_btZoomShiftLeft != null)
                {
                    _btZoomShiftLeft.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btZoomOut {

            [DebuggerNonUserCode()]
            get
            {
                return _btZoomOut;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btZoomOut_Click;
                if (_btZoomOut != null)
                {
                    _btZoomOut.Click -= obj;
                }
                _btZoomOut = value;
                if (_btZoomOut != null)
                {
                    _btZoomOut.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btZoomIn {

            [DebuggerNonUserCode()]
            get
            {
                return _btZoomIn;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btZoomIn_Click;
                if (_btZoomIn != null)
                {
                    _btZoomIn.Click -= obj;
                }
                _btZoomIn = value;
                if (_btZoomIn != null)
                {
                    _btZoomIn.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btZoomShiftDown {

            [DebuggerNonUserCode()]
            get
            {
                return _btZoomShiftDown;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btZoomShiftDown_Click;
                if (_btZoomShiftDown != null)
                {
                    _btZoomShiftDown.Click -= obj;
                }
                _btZoomShiftDown = value;
                if (_btZoomShiftDown != null)
                {
                    _btZoomShiftDown.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btZoomShiftUp {

            [DebuggerNonUserCode()]
            get
            {
                return _btZoomShiftUp;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btZoomShiftUp_Click;
                if (_btZoomShiftUp != null)
                {
                    _btZoomShiftUp.Click -= obj;
                }
                _btZoomShiftUp = value;
                if (_btZoomShiftUp != null)
                {
                    _btZoomShiftUp.Click += obj;
                }
            }
        }

        private System.Windows.Forms.GroupBox groupBox14 {

            [DebuggerNonUserCode()]
            get
            {
                return _groupBox14;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _groupBox14 = value;
            }
        }

        private System.Windows.Forms.CheckBox cbDeinterlaceUseDefault {

            [DebuggerNonUserCode()]
            get
            {
                return _cbDeinterlaceUseDefault;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbDeinterlaceUseDefault_CheckedChanged;
                if (_cbDeinterlaceUseDefault != null)
                {
                    _cbDeinterlaceUseDefault.CheckedChanged -= obj;
                }
                _cbDeinterlaceUseDefault = value;
                if (_cbDeinterlaceUseDefault != null)
                {
                    _cbDeinterlaceUseDefault.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.ComboBox cbDeinterlaceModes {

            [DebuggerNonUserCode()]
            get
            {
                return _cbDeinterlaceModes;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbDeinterlaceModes = value;
            }
        }

        private System.Windows.Forms.CheckBox cbScreenFlipVertical {

            [DebuggerNonUserCode()]
            get
            {
                return _cbScreenFlipVertical;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbScreenFlipVertical_CheckedChanged;
                if (_cbScreenFlipVertical != null)
                {
                    _cbScreenFlipVertical.CheckedChanged -= obj;
                }
                _cbScreenFlipVertical = value;
                if (_cbScreenFlipVertical != null)
                {
                    _cbScreenFlipVertical.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbScreenFlipHorizontal {

            [DebuggerNonUserCode()]
            get
            {
                return _cbScreenFlipHorizontal;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbScreenFlipHorizontal_CheckedChanged;
                if (_cbScreenFlipHorizontal != null)
                {
                    _cbScreenFlipHorizontal.CheckedChanged -= obj;
                }
                _cbScreenFlipHorizontal = value;
                if (_cbScreenFlipHorizontal != null)
                {
                    _cbScreenFlipHorizontal.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbStretch {

            [DebuggerNonUserCode()]
            get
            {
                return _cbStretch;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbStretch_CheckedChanged;
                if (_cbStretch != null)
                {
                    _cbStretch.CheckedChanged -= obj;
                }
                _cbStretch = value;
                if (_cbStretch != null)
                {
                    _cbStretch.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.GroupBox groupBox13 {

            [DebuggerNonUserCode()]
            get
            {
                return _groupBox13;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _groupBox13 = value;
            }
        }

        private System.Windows.Forms.RadioButton rbNone {

            [DebuggerNonUserCode()]
            get
            {
                return _rbNone;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _rbNone = value;
            }
        }

        private System.Windows.Forms.RadioButton rbEVR {

            [DebuggerNonUserCode()]
            get
            {
                return _rbEVR;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _rbEVR = value;
            }
        }

        private System.Windows.Forms.RadioButton rbVMR9 {

            [DebuggerNonUserCode()]
            get
            {
                return _rbVMR9;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _rbVMR9 = value;
            }
        }

        private System.Windows.Forms.RadioButton rbVR {

            [DebuggerNonUserCode()]
            get
            {
                return _rbVR;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _rbVR = value;
            }
        }

        private System.Windows.Forms.Button btResume {

            [DebuggerNonUserCode()]
            get
            {
                return _btResume;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btResume_Click;
                if (_btResume != null)
                {
                    _btResume.Click -= obj;
                }
                _btResume = value;
                if (_btResume != null)
                {
                    _btResume.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btPause {

            [DebuggerNonUserCode()]
            get
            {
                return _btPause;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btPause_Click;
                if (_btPause != null)
                {
                    _btPause.Click -= obj;
                }
                _btPause = value;
                if (_btPause != null)
                {
                    _btPause.Click += obj;
                }
            }
        }

        private System.Windows.Forms.ComboBox cbMode {

            [DebuggerNonUserCode()]
            get
            {
                return _cbMode;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbMode = value;
            }
        }

        private System.Windows.Forms.Label label8 {

            [DebuggerNonUserCode()]
            get
            {
                return _label8;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label8 = value;
            }
        }

        private System.Windows.Forms.Button btStop {

            [DebuggerNonUserCode()]
            get
            {
                return _btStop;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btStop_Click;
                if (_btStop != null)
                {
                    _btStop.Click -= obj;
                }
                _btStop = value;
                if (_btStop != null)
                {
                    _btStop.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btStart {

            [DebuggerNonUserCode()]
            get
            {
                return _btStart;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btStart_Click;
                if (_btStart != null)
                {
                    _btStart.Click -= obj;
                }
                _btStart = value;
                if (_btStart != null)
                {
                    _btStart.Click += obj;
                }
            }
        }

        private System.Windows.Forms.TabControl tabControl1 {

            [DebuggerNonUserCode()]
            get
            {
                return _tabControl1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _tabControl1 = value;
            }
        }

        private System.Windows.Forms.TabPage tabPage1 {

            [DebuggerNonUserCode()]
            get
            {
                return _tabPage1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _tabPage1 = value;
            }
        }

        private System.Windows.Forms.ComboBox cbOutputFormat {

            [DebuggerNonUserCode()]
            get
            {
                return _cbOutputFormat;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbOutputFormat = value;
            }
        }

        private System.Windows.Forms.Button btSelectOutput {

            [DebuggerNonUserCode()]
            get
            {
                return _btSelectOutput;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btSelectOutput_Click;
                if (_btSelectOutput != null)
                {
                    _btSelectOutput.Click -= obj;
                }
                _btSelectOutput = value;
                if (_btSelectOutput != null)
                {
                    _btSelectOutput.Click += obj;
                }
            }
        }

        private System.Windows.Forms.TextBox edOutput {

            [DebuggerNonUserCode()]
            get
            {
                return _edOutput;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _edOutput = value;
            }
        }

        private System.Windows.Forms.Label label9 {

            [DebuggerNonUserCode()]
            get
            {
                return _label9;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label9 = value;
            }
        }

        private System.Windows.Forms.TabControl tbOutput {

            [DebuggerNonUserCode()]
            get
            {
                return _tbOutput;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _tbOutput = value;
            }
        }

        private System.Windows.Forms.TabPage tbAVI {

            [DebuggerNonUserCode()]
            get
            {
                return _tbAVI;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _tbAVI = value;
            }
        }

        private System.Windows.Forms.CheckBox cbUncAudio {

            [DebuggerNonUserCode()]
            get
            {
                return _cbUncAudio;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbUncAudio = value;
            }
        }

        private System.Windows.Forms.CheckBox cbDecodeToRGB {

            [DebuggerNonUserCode()]
            get
            {
                return _cbDecodeToRGB;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbDecodeToRGB = value;
            }
        }

        private System.Windows.Forms.CheckBox cbUncVideo {

            [DebuggerNonUserCode()]
            get
            {
                return _cbUncVideo;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = cbUncVideo_CheckedChanged;
                if (_cbUncVideo != null)
                {
                    _cbUncVideo.CheckedChanged -= obj;
                }
                _cbUncVideo = value;
                if (_cbUncVideo != null)
                {
                    _cbUncVideo.CheckedChanged += obj;
                }
            }
        }

        private System.Windows.Forms.CheckBox cbUseLameInAVI {

            [DebuggerNonUserCode()]
            get
            {
                return _cbUseLameInAVI;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbUseLameInAVI = value;
            }
        }

        private System.Windows.Forms.Label label3 {

            [DebuggerNonUserCode()]
            get
            {
                return _label3;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label3 = value;
            }
        }

        private System.Windows.Forms.Button btAudioSettings {

            [DebuggerNonUserCode()]
            get
            {
                return _btAudioSettings;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btAudioSettings_Click;
                if (_btAudioSettings != null)
                {
                    _btAudioSettings.Click -= obj;
                }
                _btAudioSettings = value;
                if (_btAudioSettings != null)
                {
                    _btAudioSettings.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Button btVideoSettings {

            [DebuggerNonUserCode()]
            get
            {
                return _btVideoSettings;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler obj = btVideoSettings_Click;
                if (_btVideoSettings != null)
                {
                    _btVideoSettings.Click -= obj;
                }
                _btVideoSettings = value;
                if (_btVideoSettings != null)
                {
                    _btVideoSettings.Click += obj;
                }
            }
        }

        private System.Windows.Forms.Label label5 {

            [DebuggerNonUserCode()]
            get
            {
                return _label5;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label5 = value;
            }
        }

        private System.Windows.Forms.Label label4 {

            [DebuggerNonUserCode()]
            get
            {
                return _label4;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label4 = value;
            }
        }

        private System.Windows.Forms.Label label2 {

            [DebuggerNonUserCode()]
            get
            {
                return _label2;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label2 = value;
            }
        }

        private System.Windows.Forms.Label label1 {

            [DebuggerNonUserCode()]
            get
            {
                return _label1;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _label1 = value;
            }
        }

        private System.Windows.Forms.ComboBox cbChannels {

            [DebuggerNonUserCode()]
            get
            {
                return _cbChannels;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbChannels = value;
            }
        }

        private System.Windows.Forms.ComboBox cbBPS {

            [DebuggerNonUserCode()]
            get
            {
                return _cbBPS;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbBPS = value;
            }
        }

        private System.Windows.Forms.ComboBox cbAudioCodecs {

            [DebuggerNonUserCode()]
            get
            {
                return _cbAudioCodecs;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbAudioCodecs = value;
            }
        }

        private System.Windows.Forms.ComboBox cbSampleRate {

            [DebuggerNonUserCode()]
            get
            {
                return _cbSampleRate;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbSampleRate = value;
            }
        }

        private System.Windows.Forms.ComboBox cbVideoCodecs {

            [DebuggerNonUserCode()]
            get
            {
                return _cbVideoCodecs;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _cbVideoCodecs = value;
            }
        }
    }
}
