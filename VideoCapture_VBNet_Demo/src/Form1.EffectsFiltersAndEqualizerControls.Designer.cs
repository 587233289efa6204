namespace VideoCapture_VBNet_Demo
{
    using System;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    public partial class Form1 : Form
    {
        private Label label155
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label155;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label155 = value;
            }
        }

        private TextBox edGraphicLogoLeft
        {
            [DebuggerNonUserCode]
            get
            {
                return this._edGraphicLogoLeft;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._edGraphicLogoLeft = value;
            }
        }

        private Label label156
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label156;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label156 = value;
            }
        }

        private Button btSelectImage
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btSelectImage;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.btSelectImage_Click);
                if (this._btSelectImage != null)
                {
                    this._btSelectImage.Click -= handler;
                }
                this._btSelectImage = value;
                if (this._btSelectImage != null)
                {
                    this._btSelectImage.Click += handler;
                }
            }
        }

        private Label label157
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label157;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label157 = value;
            }
        }

        private TextBox edGraphicLogoFilename
        {
            [DebuggerNonUserCode]
            get
            {
                return this._edGraphicLogoFilename;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._edGraphicLogoFilename = value;
            }
        }

        private CheckBox cbGraphicLogo
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbGraphicLogo;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._cbGraphicLogo = value;
            }
        }

        private TrackBar tbContrast
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbContrast;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbContrast_Scroll);
                if (this._tbContrast != null)
                {
                    this._tbContrast.Scroll -= handler;
                }
                this._tbContrast = value;
                if (this._tbContrast != null)
                {
                    this._tbContrast.Scroll += handler;
                }
            }
        }

        private TrackBar tbDarkness
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbDarkness;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbDarkness_Scroll);
                if (this._tbDarkness != null)
                {
                    this._tbDarkness.Scroll -= handler;
                }
                this._tbDarkness = value;
                if (this._tbDarkness != null)
                {
                    this._tbDarkness.Scroll += handler;
                }
            }
        }

        private TrackBar tbLightness
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbLightness;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbLightness_Scroll);
                if (this._tbLightness != null)
                {
                    this._tbLightness.Scroll -= handler;
                }
                this._tbLightness = value;
                if (this._tbLightness != null)
                {
                    this._tbLightness.Scroll += handler;
                }
            }
        }

        private TrackBar tbSaturation
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbSaturation;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbSaturation_Scroll);
                if (this._tbSaturation != null)
                {
                    this._tbSaturation.Scroll -= handler;
                }
                this._tbSaturation = value;
                if (this._tbSaturation != null)
                {
                    this._tbSaturation.Scroll += handler;
                }
            }
        }

        private CheckBox cbInvert
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbInvert;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.cbInvert_CheckedChanged);
                if (this._cbInvert != null)
                {
                    this._cbInvert.CheckedChanged -= handler;
                }
                this._cbInvert = value;
                if (this._cbInvert != null)
                {
                    this._cbInvert.CheckedChanged += handler;
                }
            }
        }

        private CheckBox cbGreyscale
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbGreyscale;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.cbGreyscale_CheckedChanged);
                if (this._cbGreyscale != null)
                {
                    this._cbGreyscale.CheckedChanged -= handler;
                }
                this._cbGreyscale = value;
                if (this._cbGreyscale != null)
                {
                    this._cbGreyscale.CheckedChanged += handler;
                }
            }
        }

        private CheckBox cbEffects
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbEffects;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._cbEffects = value;
            }
        }

        private TabPage tabPage69
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage69;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage69 = value;
            }
        }

        private TabPage tabPage26
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage26;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage26 = value;
            }
        }

        private Button btVirtualDubDelete
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btVirtualDubDelete;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._btVirtualDubDelete = value;
            }
        }

        private Button btVirtualDubClear
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btVirtualDubClear;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._btVirtualDubClear = value;
            }
        }

        private Button btVirtualDubSettings
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btVirtualDubSettings;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._btVirtualDubSettings = value;
            }
        }

        private ListBox lbVirtualDubFilters
        {
            [DebuggerNonUserCode]
            get
            {
                return this._lbVirtualDubFilters;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._lbVirtualDubFilters = value;
            }
        }

        private Label label228
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label228;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label228 = value;
            }
        }

        private Button btVirtualDubAdd
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btVirtualDubAdd;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._btVirtualDubAdd = value;
            }
        }

        private Button btVirtualDubFileName
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btVirtualDubFileName;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._btVirtualDubFileName = value;
            }
        }

        private TextBox edVirtualDubFileName
        {
            [DebuggerNonUserCode]
            get
            {
                return this._edVirtualDubFileName;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._edVirtualDubFileName = value;
            }
        }

        private Label label227
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label227;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label227 = value;
            }
        }

        private CheckBox cbVirtualDubEnabled
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbVirtualDubEnabled;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._cbVirtualDubEnabled = value;
            }
        }

        private TabPage tabPage70
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage70;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage70 = value;
            }
        }

        private Button btFilterDelete
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btFilterDelete;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.btFilterDelete_Click);
                if (this._btFilterDelete != null)
                {
                    this._btFilterDelete.Click -= handler;
                }
                this._btFilterDelete = value;
                if (this._btFilterDelete != null)
                {
                    this._btFilterDelete.Click += handler;
                }
            }
        }

        private Button btFilterDeleteAll
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btFilterDeleteAll;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.btFilterDeleteAll_Click);
                if (this._btFilterDeleteAll != null)
                {
                    this._btFilterDeleteAll.Click -= handler;
                }
                this._btFilterDeleteAll = value;
                if (this._btFilterDeleteAll != null)
                {
                    this._btFilterDeleteAll.Click += handler;
                }
            }
        }

        private Button btFilterSettings2
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btFilterSettings2;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.btFilterSettings2_Click);
                if (this._btFilterSettings2 != null)
                {
                    this._btFilterSettings2.Click -= handler;
                }
                this._btFilterSettings2 = value;
                if (this._btFilterSettings2 != null)
                {
                    this._btFilterSettings2.Click += handler;
                }
            }
        }

        private ListBox lbFilters
        {
            [DebuggerNonUserCode]
            get
            {
                return this._lbFilters;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.lbFilters_SelectedIndexChanged);
                if (this._lbFilters != null)
                {
                    this._lbFilters.SelectedIndexChanged -= handler;
                }
                this._lbFilters = value;
                if (this._lbFilters != null)
                {
                    this._lbFilters.SelectedIndexChanged += handler;
                }
            }
        }

        private Label label106
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label106;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label106 = value;
            }
        }

        private Button btFilterSettings
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btFilterSettings;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.btFilterSettings_Click);
                if (this._btFilterSettings != null)
                {
                    this._btFilterSettings.Click -= handler;
                }
                this._btFilterSettings = value;
                if (this._btFilterSettings != null)
                {
                    this._btFilterSettings.Click += handler;
                }
            }
        }

        private Button btFilterAdd
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btFilterAdd;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.btFilterAdd_Click);
                if (this._btFilterAdd != null)
                {
                    this._btFilterAdd.Click -= handler;
                }
                this._btFilterAdd = value;
                if (this._btFilterAdd != null)
                {
                    this._btFilterAdd.Click += handler;
                }
            }
        }

        private ComboBox cbFilters
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbFilters;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.cbFilters_SelectedIndexChanged);
                if (this._cbFilters != null)
                {
                    this._cbFilters.SelectedIndexChanged -= handler;
                }
                this._cbFilters = value;
                if (this._cbFilters != null)
                {
                    this._cbFilters.SelectedIndexChanged += handler;
                }
            }
        }

        private Label label105
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label105;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label105 = value;
            }
        }

        private TabControl tabControl14
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabControl14;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._tabControl14 = value;
            }
        }

        private TabPage tabPage5
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage5;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage5 = value;
            }
        }

        private TabPage tabPage58
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage58;
            }
            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._tabPage58 = value;
            }
        }

        private TabPage tabPage27
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage27;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage27 = value;
            }
        }

        private TabControl tabControl18
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabControl18;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabControl18 = value;
            }
        }

        private TabPage tabPage71
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage71;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage71 = value;
            }
        }

        private Label label231
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label231;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label231 = value;
            }
        }

        private Label label230
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label230;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label230 = value;
            }
        }

        private TrackBar tbAudAmplifyAmp
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbAudAmplifyAmp;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbAudAmplifyAmp_Scroll);
                if (this._tbAudAmplifyAmp != null)
                {
                    this._tbAudAmplifyAmp.Scroll -= handler;
                }
                this._tbAudAmplifyAmp = value;
                if (this._tbAudAmplifyAmp != null)
                {
                    this._tbAudAmplifyAmp.Scroll += handler;
                }
            }
        }

        private Label label95
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label95;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label95 = value;
            }
        }

        private CheckBox cbAudAmplifyEnabled
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbAudAmplifyEnabled;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.cbAudAmplifyEnabled_CheckedChanged);
                if (this._cbAudAmplifyEnabled != null)
                {
                    this._cbAudAmplifyEnabled.CheckedChanged -= handler;
                }
                this._cbAudAmplifyEnabled = value;
                if (this._cbAudAmplifyEnabled != null)
                {
                    this._cbAudAmplifyEnabled.CheckedChanged += handler;
                }
            }
        }

        private TabPage tabPage72
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tabPage72;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._tabPage72 = value;
            }
        }

        private Button btAudEqRefresh
        {
            [DebuggerNonUserCode]
            get
            {
                return this._btAudEqRefresh;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._btAudEqRefresh = value;
            }
        }

        private ComboBox cbAudEqualizerPreset
        {
            [DebuggerNonUserCode]
            get
            {
                return this._cbAudEqualizerPreset;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.cbAudEqualizerPreset_SelectedIndexChanged);
                if (this._cbAudEqualizerPreset != null)
                {
                    this._cbAudEqualizerPreset.SelectedIndexChanged -= handler;
                }
                this._cbAudEqualizerPreset = value;
                if (this._cbAudEqualizerPreset != null)
                {
                    this._cbAudEqualizerPreset.SelectedIndexChanged += handler;
                }
            }
        }

        private Label label243
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label243;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label243 = value;
            }
        }

        private Label label242
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label242;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label242 = value;
            }
        }

        private Label label241
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label241;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label241 = value;
            }
        }

        private Label label240
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label240;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label240 = value;
            }
        }

        private Label label239
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label239;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label239 = value;
            }
        }

        private Label label238
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label238;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label238 = value;
            }
        }

        private Label label237
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label237;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label237 = value;
            }
        }

        private Label label236
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label236;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label236 = value;
            }
        }

        private Label label235
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label235;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label235 = value;
            }
        }

        private Label label234
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label234;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label234 = value;
            }
        }

        private Label label233
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label233;
            }

            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._label233 = value;
            }
        }

        private Label label232
        {
            [DebuggerNonUserCode]
            get
            {
                return this._label232;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                this._label232 = value;
            }
        }

        private TrackBar tbAudEq9
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbAudEq9;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbAudEq9_Scroll);
                if (this._tbAudEq9 != null)
                {
                    this._tbAudEq9.Scroll -= handler;
                }
                this._tbAudEq9 = value;
                if (this._tbAudEq9 != null)
                {
                    this._tbAudEq9.Scroll += handler;
                }
            }
        }

        private TrackBar tbAudEq8
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbAudEq8;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.tbAudEq8_Scroll);
                if (this._tbAudEq8 != null)
                {
                    this._tbAudEq8.Scroll -= handler;
                }
                this._tbAudEq8 = value;
                if (this._tbAudEq8 != null)
                {
                    this._tbAudEq8.Scroll += handler;
                }
            }
        }

        private TrackBar tbAudEq7
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbAudEq7;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbAudEq7_Scroll);
                if (this._tbAudEq7 != null)
                {
                    this._tbAudEq7.Scroll -= handler;
                }
                this._tbAudEq7 = value;
                if (this._tbAudEq7 != null)
                {
                    this._tbAudEq7.Scroll += handler;
                }
            }
        }

        private TrackBar tbAudEq6
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbAudEq6;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode]
            set
            {
                EventHandler handler = new EventHandler(this.tbAudEq6_Scroll);
                if (this._tbAudEq6 != null)
                {
                    this._tbAudEq6.Scroll -= handler;
                }
                this._tbAudEq6 = value;
                if (this._tbAudEq6 != null)
                {
                    this._tbAudEq6.Scroll += handler;
                }
            }
        }

        private TrackBar tbAudEq5
        {
            [DebuggerNonUserCode]
            get
            {
                return this._tbAudEq5;
            }
            [DebuggerNonUserCode, MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.tbAudEq5_Scroll);
                if (this._tbAudEq5 != null)
                {
                    this._tbAudEq5.Scroll -= handler;
                }
                this._tbAudEq5 = value;
                if (this._tbAudEq5 != null)
                {
                    this._tbAudEq5.Scroll += handler;
                }
            }
        }
    }
}
