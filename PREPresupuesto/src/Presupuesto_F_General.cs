/*
 * Wraps the form's controls in properties so that assigning a control also moves its event
 * subscriptions from the previous instance to the new one. Text boxes with a KeyUp reaction and
 * buttons with a Click reaction follow a fixed pattern: if a control is already stored, detach the
 * handler from it, store the new reference, then attach the handler to the new control if it is
 * non-null. Labels, combo boxes, the date picker and the other text boxes are plain pass-throughs
 * that only replace the stored reference. Six txtprelinea text boxes share one KeyUp handler, so
 * they all react the same way.
 */
using DevExpress.XtraGrid.Views.Grid;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;
using PREFormFichaFinanciero;
using CLPTextBox;
using CLPDateTimePicker;
using CLPComboBox;
using CLPLabel;

namespace PREPresupuesto
{
    public partial class Presupuesto_F_General : PREFormFichaFinanciero.FormFichaFinanciero
    {
        /// <summary>
        /// Moves the KeyUp subscription to txtprelinea_5_keyup along with the control. Reassigning
        /// the same instance detaches and then re-attaches, so it still ends with exactly one
        /// subscription rather than two.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_10
        {
            get { return _txtprelinea_10; }
            set
            {
                // The first assignment finds no previous control, and reading KeyUp on a null
                // reference would throw a NullReferenceException, so the detach step is skipped in
                // that case.
                if (_txtprelinea_10 != null)
                {
                    _txtprelinea_10.KeyUp -= txtprelinea_5_keyup;
                }
                // The field is updated between the detach and the attach, so the stored control
                // and the one carrying the handler are always the same object. Assigning null
                // leaves the previous control with no handler and attaches nothing.
                _txtprelinea_10 = value;
                if (_txtprelinea_10 != null)
                {
                    _txtprelinea_10.KeyUp += txtprelinea_5_keyup;
                }
            }
        }

        /// <summary>
        /// A plain pass-through: the setter only swaps the stored reference and wires no events,
        /// which is how every LabelEx property in this class behaves.
        /// </summary>
        internal virtual CLPLabel.LabelEx LabelEx24
        {
            get { return _LabelEx24; }
            set
            {
                _LabelEx24 = value;
            }
        }
        /// <summary>
        /// Uses the same shared handler txtprelinea_5_keyup as txtprelinea_10, _8, _13, _6 and _7,
        /// so any change to that handler affects all six boxes at once.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_9
        {
            get { return _txtprelinea_9; }
            set
            {
                if (_txtprelinea_9 != null)
                {
                    _txtprelinea_9.KeyUp -= txtprelinea_5_keyup;
                }
                _txtprelinea_9 = value;
                if (_txtprelinea_9 != null)
                {
                    _txtprelinea_9.KeyUp += txtprelinea_5_keyup;
                }
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx17
        {
            get { return _LabelEx17; }
            set
            {
                _LabelEx17 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx15
        {
            get { return _LabelEx15; }
            set
            {
                _LabelEx15 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx5
        {
            get { return _LabelEx5; }
            set
            {
                _LabelEx5 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx3
        {
            get { return _LabelEx3; }
            set
            {
                _LabelEx3 = value;
            }
        }
        /// <summary>
        /// text_1 is the only text_ box here with its own KeyUp handler, text_1_KeyUp1, which is
        /// separate from the handler shared by the txtprelinea group. The detach-then-attach order
        /// keeps exactly one subscription on whichever control is currently stored.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx text_1
        {
            get { return _text_1; }
            set
            {
                if (_text_1 != null)
                {
                    _text_1.KeyUp -= text_1_KeyUp1;
                }
                _text_1 = value;
                if (_text_1 != null)
                {
                    _text_1.KeyUp += text_1_KeyUp1;
                }
            }
        }
        /// <summary>
        /// No event wiring: replacing text_3 moves no subscriptions, so any reaction to this
        /// control has to be attached outside this property.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx text_3
        {
            get { return _text_3; }
            set
            {
                _text_3 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_2
        {
            get { return _text_2; }
            set
            {
                _text_2 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_8
        {
            get { return _text_8; }
            set
            {
                _text_8 = value;
            }
        }
        /// <summary>
        /// Binds Click on the stored button to BusquedaCliente_Click. Detaching from the previous
        /// button first means a replaced button no longer triggers the handler, even if it is still
        /// on screen.
        /// </summary>
        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnBuscarCliente
        {
            get { return _BtnBuscarCliente; }
            set
            {
                if (_BtnBuscarCliente != null)
                {
                    _BtnBuscarCliente.Click -= BusquedaCliente_Click;
                }
                _BtnBuscarCliente = value;
                if (_BtnBuscarCliente != null)
                {
                    _BtnBuscarCliente.Click += BusquedaCliente_Click;
                }
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx7
        {
            get { return _LabelEx7; }
            set
            {
                _LabelEx7 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx2
        {
            get { return _LabelEx2; }
            set
            {
                _LabelEx2 = value;
            }
        }
        /// <summary>
        /// A plain combo box reference. Unlike the buttons and the KeyUp text boxes, assigning a
        /// new one changes no event subscriptions.
        /// </summary>
        internal virtual CLPComboBox.ComboBoxEx cmbpreanexo_9
        {
            get { return _cmbpreanexo_9; }
            set
            {
                _cmbpreanexo_9 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_4
        {
            get { return _text_4; }
            set
            {
                _text_4 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx6
        {
            get { return _LabelEx6; }
            set
            {
                _LabelEx6 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx40
        {
            get { return _LabelEx40; }
            set
            {
                _LabelEx40 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx38
        {
            get { return _LabelEx38; }
            set
            {
                _LabelEx38 = value;
            }
        }
        /// <summary>
        /// Despite the text_ prefix, this property holds a ComboBoxEx, not a TextBoxEx, so code
        /// that reads it must treat it as a combo box.
        /// </summary>
        internal virtual CLPComboBox.ComboBoxEx text_6
        {
            get { return _text_6; }
            set
            {
                _text_6 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx13
        {
            get { return _LabelEx13; }
            set
            {
                _LabelEx13 = value;
            }
        }
        /// <summary>
        /// Like text_6, text_5 is a ComboBoxEx under a text_ name, with a plain setter and no event
        /// wiring.
        /// </summary>
        internal virtual CLPComboBox.ComboBoxEx text_5
        {
            get { return _text_5; }
            set
            {
                _text_5 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx txtprelinea_4
        {
            get { return _txtprelinea_4; }
            set
            {
                _txtprelinea_4 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx25
        {
            get { return _LabelEx25; }
            set
            {
                _LabelEx25 = value;
            }
        }
        /// <summary>
        /// A plain combo box. It is the only cmbprelinea control here, and its setter wires no
        /// handlers.
        /// </summary>
        internal virtual CLPComboBox.ComboBoxEx cmbprelinea_15
        {
            get { return _cmbprelinea_15; }
            set
            {
                _cmbprelinea_15 = value;
            }
        }
        /// <summary>
        /// Keeps Click on the stored button bound to BtnBuscarCfgContador_Click using the same
        /// null-guarded detach, store and attach order as the other buttons.
        /// </summary>
        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnBuscarCfgContador
        {
            get { return _BtnBuscarCfgContador; }
            set
            {
                if (_BtnBuscarCfgContador != null)
                {
                    _BtnBuscarCfgContador.Click -= BtnBuscarCfgContador_Click;
                }
                _BtnBuscarCfgContador = value;
                if (_BtnBuscarCfgContador != null)
                {
                    _BtnBuscarCfgContador.Click += BtnBuscarCfgContador_Click;
                }
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_20
        {
            get { return _text_20; }
            set
            {
                _text_20 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx26
        {
            get { return _LabelEx26; }
            set
            {
                _LabelEx26 = value;
            }
        }
        /// <summary>
        /// text_21 holds a DateTimePickerEx, not a text box, despite its name, and its setter only
        /// stores the reference.
        /// </summary>
        internal virtual CLPDateTimePicker.DateTimePickerEx text_21
        {
            get { return _text_21; }
            set
            {
                _text_21 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx1
        {
            get { return _LabelEx1; }
            set
            {
                _LabelEx1 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx31
        {
            get { return _LabelEx31; }
            set
            {
                _LabelEx31 = value;
            }
        }
        /// <summary>
        /// Another member of the shared KeyUp group. Its setter mirrors txtprelinea_10 step for
        /// step, so both null checks are needed for the first assignment and for clearing the
        /// control.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_8
        {
            get { return _txtprelinea_8; }
            set
            {
                if (_txtprelinea_8 != null)
                {
                    _txtprelinea_8.KeyUp -= txtprelinea_5_keyup;
                }
                _txtprelinea_8 = value;
                if (_txtprelinea_8 != null)
                {
                    _txtprelinea_8.KeyUp += txtprelinea_5_keyup;
                }
            }
        }

        /// <summary>
        /// Joins the shared txtprelinea_5_keyup group. Swapping this box for a new instance moves
        /// the KeyUp subscription with it.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_13
        {
            get { return _txtprelinea_13; }
            set
            {
                if (_txtprelinea_13 != null)
                {
                    _txtprelinea_13.KeyUp -= txtprelinea_5_keyup;
                }
                _txtprelinea_13 = value;
                if (_txtprelinea_13 != null)
                {
                    _txtprelinea_13.KeyUp += txtprelinea_5_keyup;
                }
            }
        }
        /// <summary>
        /// Same detach, store and attach sequence on KeyUp as the other shared-handler text boxes.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_6
        {
            get { return _txtprelinea_6; }
            set
            {
                if (_txtprelinea_6 != null)
                {
                    _txtprelinea_6.KeyUp -= txtprelinea_5_keyup;
                }
                _txtprelinea_6 = value;
                if (_txtprelinea_6 != null)
                {
                    _txtprelinea_6.KeyUp += txtprelinea_5_keyup;
                }
            }
        }
        /// <summary>
        /// The last box in the shared KeyUp group. Setting it to null detaches the handler from the
        /// old box and attaches none.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_7
        {
            get { return _txtprelinea_7; }
            set
            {
                if (_txtprelinea_7 != null)
                {
                    _txtprelinea_7.KeyUp -= txtprelinea_5_keyup;
                }
                _txtprelinea_7 = value;
                if (_txtprelinea_7 != null)
                {
                    _txtprelinea_7.KeyUp += txtprelinea_5_keyup;
                }
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx33
        {
            get { return _LabelEx33; }
            set
            {
                _LabelEx33 = value;
            }
        }
        /// <summary>
        /// A plain text box. Its setter adds no handlers, unlike most of the txtprelinea boxes.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtpreanexo_11
        {
            get { return _txtpreanexo_11; }
            set
            {
                _txtpreanexo_11 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_7
        {
            get { return _text_7; }
            set
            {
                _text_7 = value;
            }
        }
        /// <summary>
        /// Binds Click on the stored button to BtnCnPago_Click and unbinds it from any button being
        /// replaced, so only the current button triggers it.
        /// </summary>
        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnCnPago
        {
            get { return _BtnCnPago; }
            set
            {
                if (_BtnCnPago != null)
                {
                    _BtnCnPago.Click -= BtnCnPago_Click;
                }
                _BtnCnPago = value;
                if (_BtnCnPago != null)
                {
                    _BtnCnPago.Click += BtnCnPago_Click;
                }
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_23
        {
            get { return _text_23; }
            set
            {
                _text_23 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_22
        {
            get { return _text_22; }
            set
            {
                _text_22 = value;
            }
        }
        /// <summary>
        /// Follows the same button pattern for BtnBuscarCliDomicilio_Click. Removing the handler
        /// before the swap prevents a replaced button from triggering it.
        /// </summary>
        internal virtual ComponentFactory.Krypton.Toolkit.KryptonButton BtnBuscarCliDomicilio
        {
            get { return _BtnBuscarCliDomicilio; }
            set
            {
                if (_BtnBuscarCliDomicilio != null)
                {
                    _BtnBuscarCliDomicilio.Click -= BtnBuscarCliDomicilio_Click;
                }
                _BtnBuscarCliDomicilio = value;
                if (_BtnBuscarCliDomicilio != null)
                {
                    _BtnBuscarCliDomicilio.Click += BtnBuscarCliDomicilio_Click;
                }
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx39
        {
            get { return _LabelEx39; }
            set
            {
                _LabelEx39 = value;
            }
        }
       
        /// <summary>
        /// A plain text box reference with no event wiring. text_22 through text_26 all behave this
        /// way.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx text_25
        {
            get { return _text_25; }
            set
            {
                _text_25 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx41
        {
            get { return _LabelEx41; }
            set
            {
                _LabelEx41 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_24
        {
            get { return _text_24; }
            set
            {
                _text_24 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx42
        {
            get { return _LabelEx42; }
            set
            {
                _LabelEx42 = value;
            }
        }
        internal virtual CLPTextBox.TextBoxEx text_26
        {
            get { return _text_26; }
            set
            {
                _text_26 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx53
        {
            get { return _LabelEx53; }
            set
            {
                _LabelEx53 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx49
        {
            get { return _LabelEx49; }
            set
            {
                _LabelEx49 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx52
        {
            get { return _LabelEx52; }
            set
            {
                _LabelEx52 = value;
            }
        }
        /// <summary>
        /// Although it carries the txtprelinea prefix, this box is not subscribed to
        /// txtprelinea_5_keyup. Its setter only stores the reference.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_16
        {
            get { return _txtprelinea_16; }
            set
            {
                _txtprelinea_16 = value;
            }
        }
        /// <summary>
        /// Also outside the shared KeyUp group. Wiring it in would require the same null-guarded
        /// detach and attach steps used by txtprelinea_6 to _10 and _13.
        /// </summary>
        internal virtual CLPTextBox.TextBoxEx txtprelinea_17
        {
            get { return _txtprelinea_17; }
            set
            {
                _txtprelinea_17 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx55
        {
            get { return _LabelEx55; }
            set
            {
                _LabelEx55 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx56
        {
            get { return _LabelEx56; }
            set
            {
                _LabelEx56 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx57
        {
            get { return _LabelEx57; }
            set
            {
                _LabelEx57 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx58
        {
            get { return _LabelEx58; }
            set
            {
                _LabelEx58 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx59
        {
            get { return _LabelEx59; }
            set
            {
                _LabelEx59 = value;
            }
        }
        /// <summary>
        /// A pass-through label property. Replacing it only swaps the stored reference, and no
        /// subscriptions are involved.
        /// </summary>
        internal virtual CLPLabel.LabelEx LabelEx67
        {
            get { return _LabelEx67; }
            set
            {
                _LabelEx67 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx66
        {
            get { return _LabelEx66; }
            set
            {
                _LabelEx66 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx60
        {
            get { return _LabelEx60; }
            set
            {
                _LabelEx60 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx65
        {
            get { return _LabelEx65; }
            set
            {
                _LabelEx65 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx61
        {
            get { return _LabelEx61; }
            set
            {
                _LabelEx61 = value;
            }
        }
        internal virtual CLPLabel.LabelEx LabelEx62
        {
            get { return _LabelEx62; }
            set
            {
                _LabelEx62 = value;
            }
        }
        /// <summary>
        /// The last label property, with the same plain store-only setter as every other LabelEx
        /// here.
        /// </summary>
        internal virtual CLPLabel.LabelEx LabelEx63
        {
            get { return _LabelEx63; }
            set
            {
                _LabelEx63 = value;
            }
        }
    }
}
