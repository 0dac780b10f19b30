using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace PREPresupuesto
{
    public partial class Presupuesto_F_General : PREFormFichaFinanciero.FormFichaFinanciero
    {
        internal virtual CLPLabel.LabelEx LabelEx64
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx64;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx64 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx64;

        internal virtual CLPCheckBox.CheckBoxEx chkprepersonal_3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _chkprepersonal_3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_chkprepersonal_3 != null)
                {
                    _chkprepersonal_3.CheckedChanged -= chkprepersonal_3_CheckedChanged;
                }

                _chkprepersonal_3 = value;
                if (_chkprepersonal_3 != null)
                {
                    _chkprepersonal_3.CheckedChanged += chkprepersonal_3_CheckedChanged;
                }
            }
        }
        private CLPCheckBox.CheckBoxEx _chkprepersonal_3;
        internal virtual CLPLabel.LabelEx LabelEx72
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx72;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx72 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx72;

        internal virtual CLPTextBox.TextBoxEx txtprelinea_19
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _txtprelinea_19;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _txtprelinea_19 = value;
            }
        }
        private CLPTextBox.TextBoxEx _txtprelinea_19;

        internal virtual CLPLabel.LabelEx LabelEx21
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx21;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx21 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx21;

        internal virtual CLPTextBox.TextBoxEx txtprelinea_18
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _txtprelinea_18;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _txtprelinea_18 = value;
            }
        }
        private CLPTextBox.TextBoxEx _txtprelinea_18;
        internal virtual CLPLabel.LabelEx LabelEx71
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx71;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx71 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx71;

        internal virtual CLPDateTimePicker.DateTimePickerEx text_30
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_30;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_30 = value;
            }
        }
        private CLPDateTimePicker.DateTimePickerEx _text_30;

        internal virtual CLPLabel.LabelEx LabelEx74
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx74;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx74 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx74;

        internal virtual CLPLabel.LabelEx LabelEx75
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx75;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx75 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx75;

        internal virtual CLPTextBox.TextBoxEx text_29
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_29;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_29 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_29;

        internal virtual CLPTextBox.TextBoxEx text_31
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_31;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_31 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_31;
        internal virtual CLPTextBox.TextBoxEx text_32
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_32;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_32 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_32;

        internal virtual CLPLabel.LabelEx LabelEx48
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx48;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx48 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx48;

        internal virtual CLPLabel.LabelEx LabelEx18
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx18;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx18 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx18;

        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnPresupuesto
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BtnPresupuesto;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_BtnPresupuesto != null)
                {
                    _BtnPresupuesto.Click -= Btn_CopPresu_Click;
                }

                _BtnPresupuesto = value;
                if (_BtnPresupuesto != null)
                {
                    _BtnPresupuesto.Click += Btn_CopPresu_Click;
                }
            }
        }
        private ComponentFactory.Krypton.Toolkit.KryptonButton _BtnPresupuesto;

        internal virtual CLPTextBox.TextBoxEx text_9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_9;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_9 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_9;

        internal virtual CLPTextBox.TextBoxEx text_10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_10;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_text_10 != null)
                {
                    _text_10.KeyUp -= text_11_keyup;
                }

                _text_10 = value;
                if (_text_10 != null)
                {
                    _text_10.KeyUp += text_11_keyup;
                }
            }
        }
        private CLPTextBox.TextBoxEx _text_10;

        internal virtual CLPTextBox.TextBoxEx text_11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_11;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_11 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_11;

        internal virtual CLPComboBox.ComboBoxEx text_13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_13;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_text_13 != null)
                {
                    _text_13.SelectedIndexChanged -= text_13_SelectedIndexChanged;
                }

                _text_13 = value;
                if (_text_13 != null)
                {
                    _text_13.SelectedIndexChanged += text_13_SelectedIndexChanged;
                }
            }
        }
        private CLPComboBox.ComboBoxEx _text_13;

        internal virtual CLPTextBox.TextBoxEx text_14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_14;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_14 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_14;

        internal virtual CLPTextBox.TextBoxEx text_15
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_15;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_text_15 != null)
                {
                    _text_15.KeyUp -= text_11_keyup;
                }

                _text_15 = value;
                if (_text_15 != null)
                {
                    _text_15.KeyUp += text_11_keyup;
                }
            }
        }
        private CLPTextBox.TextBoxEx _text_15;

        internal virtual CLPTextBox.TextBoxEx text_16
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_16;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_16 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_16;
        internal virtual CLPTextBox.TextBoxEx text_17
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_17;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_text_17 != null)
                {
                    _text_17.KeyUp -= text_11_keyup;
                }

                _text_17 = value;
                if (_text_17 != null)
                {
                    _text_17.KeyUp += text_11_keyup;
                }
            }
        }
        private CLPTextBox.TextBoxEx _text_17;

        internal virtual CLPTextBox.TextBoxEx text_18
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_18;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_18 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_18;

        internal virtual CLPTextBox.TextBoxEx text_19
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_19;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_19 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_19;

        internal virtual CLPTextBox.TextBoxEx text_27
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_27;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_text_27 != null)
                {
                    _text_27.KeyUp -= text_11_keyup;
                }

                _text_27 = value;
                if (_text_27 != null)
                {
                    _text_27.KeyUp += text_11_keyup;
                }
            }
        }
        private CLPTextBox.TextBoxEx _text_27;

        internal virtual CLPTextBox.TextBoxEx text_28
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_28;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_28 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_28;
        internal virtual CLPLabel.LabelEx LabelEx16
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx16;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx16 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx16;

        internal virtual CLPLabel.LabelEx LabelEx19
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx19;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx19 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx19;

        internal virtual CLPLabel.LabelEx LabelEx20
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx20;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx20 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx20;

        internal virtual CLPLabel.LabelEx LabelEx22
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx22;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx22 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx22;

        internal virtual CLPLabel.LabelEx LabelEx23
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx23;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx23 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx23;

        internal virtual CLPLabel.LabelEx LabelEx37
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx37;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx37 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx37;
        internal virtual CLPLabel.LabelEx LabelEx54
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx54;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx54 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx54;
        internal virtual CLPLabel.LabelEx LabelEx68
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx68;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx68 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx68;

        internal virtual CLPLabel.LabelEx LabelEx69
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx69;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx69 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx69;

        internal virtual CLPLabel.LabelEx LabelEx70
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx70;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx70 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx70;

        internal virtual CLPLabel.LabelEx LabelEx76
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx76;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx76 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx76;

        internal virtual CLPLabel.LabelEx LabelEx73
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx73;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx73 = value;
            }
        }

        private CLPLabel.LabelEx _LabelEx73;
        internal virtual CLPDateTimePicker.DateTimePickerEx txtpretransporte_12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _txtpretransporte_12;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _txtpretransporte_12 = value;
            }
        }
        private CLPDateTimePicker.DateTimePickerEx _txtpretransporte_12;

        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnBuscarDomicilioEnvio
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BtnBuscarDomicilioEnvio;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_BtnBuscarDomicilioEnvio != null)
                {
                    _BtnBuscarDomicilioEnvio.Click -= BtnBuscarDomicilioEnvio_Click;
                }

                _BtnBuscarDomicilioEnvio = value;
                if (_BtnBuscarDomicilioEnvio != null)
                {
                    _BtnBuscarDomicilioEnvio.Click += BtnBuscarDomicilioEnvio_Click;
                }
            }
        }
        private ComponentFactory.Krypton.Toolkit.KryptonButton _BtnBuscarDomicilioEnvio;

        internal virtual CLPTextBox.TextBoxEx direccionenvio_0
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _direccionenvio_0;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _direccionenvio_0 = value;
            }
        }
        private CLPTextBox.TextBoxEx _direccionenvio_0;
        internal virtual CLPTextBox.TextBoxEx txtpretransporte_11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _txtpretransporte_11;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _txtpretransporte_11 = value;
            }
        }
        private CLPTextBox.TextBoxEx _txtpretransporte_11;

        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnAsignarProyecto
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BtnAsignarProyecto;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_BtnAsignarProyecto != null)
                {
                    _BtnAsignarProyecto.Click -= BtnAsignarProyecto_Click;
                }

                _BtnAsignarProyecto = value;
                if (_BtnAsignarProyecto != null)
                {
                    _BtnAsignarProyecto.Click += BtnAsignarProyecto_Click;
                }
            }
        }
        private ComponentFactory.Krypton.Toolkit.KryptonButton _BtnAsignarProyecto;
        internal virtual CLPTextBox.TextBoxEx text_0
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_0;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_0 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_0;

        internal virtual System.Windows.Forms.ContextMenuStrip CMPresupuesto
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CMPresupuesto;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_CMPresupuesto != null)
                {
                    _CMPresupuesto.ItemClicked -= CMPresupuesto_ItemClicked;
                }

                _CMPresupuesto = value;
                if (_CMPresupuesto != null)
                {
                    _CMPresupuesto.ItemClicked += CMPresupuesto_ItemClicked;
                }
            }
        }
        private System.Windows.Forms.ContextMenuStrip _CMPresupuesto;
        internal virtual System.Windows.Forms.ToolStripMenuItem TSMCopiarPresupuesto
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TSMCopiarPresupuesto;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TSMCopiarPresupuesto = value;
            }
        }
        private System.Windows.Forms.ToolStripMenuItem _TSMCopiarPresupuesto;

        internal virtual System.Windows.Forms.ToolStripMenuItem TSMNuevaVersion
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TSMNuevaVersion;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TSMNuevaVersion = value;
            }
        }
        private System.Windows.Forms.ToolStripMenuItem _TSMNuevaVersion;

        internal virtual Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ShapeContainer1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ShapeContainer1 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer1;
        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape3 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape3;
        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape2 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape2;
        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape1 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape1;
        internal virtual CLPLabel.LabelEx LabelEx78
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx78;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx78 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx78;

        internal virtual CLPLabel.LabelEx LabelEx77
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx77;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx77 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx77;
        internal virtual Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ShapeContainer2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ShapeContainer2 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer2;
        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape4 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape4;
        internal virtual Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ShapeContainer3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ShapeContainer3 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer3;

        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape5;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape5 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape5;
        internal virtual CLPLabel.LabelEx LabelEx79
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx79;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx79 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx79;
        internal virtual CLPLabel.LabelEx LabelEx81
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx81;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx81 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx81;
        internal virtual CLPLabel.LabelEx LabelEx80
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LabelEx80;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelEx80 = value;
            }
        }
        private CLPLabel.LabelEx _LabelEx80;

        internal virtual Microsoft.VisualBasic.PowerPacks.ShapeContainer ShapeContainer4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ShapeContainer4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ShapeContainer4 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.ShapeContainer _ShapeContainer4;

        internal virtual Microsoft.VisualBasic.PowerPacks.RectangleShape RectangleShape6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RectangleShape6;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _RectangleShape6 = value;
            }
        }
        private Microsoft.VisualBasic.PowerPacks.RectangleShape _RectangleShape6;

        internal virtual CLPTextBox.TextBoxEx text_12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _text_12;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _text_12 = value;
            }
        }
        private CLPTextBox.TextBoxEx _text_12;
    }
}
