using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace SCol2
{
    public partial class frmMain : Form
    {
        internal virtual Label lblResf1 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label lblResf0 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelPos4 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label31 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label lblResf20 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label lblResf21 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label10 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label17 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label lblSection { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual ComboBox cboMemb { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelMM0 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelX03 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelX02 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelX01 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf23 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf22 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf21 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf20 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelSize { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        private ComboBox _cboShape;

        internal virtual ComboBox cboShape
        {
            [DebuggerNonUserCode()]
            get
            {
                return _cboShape;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                EventHandler handler = cboShape_SelectedIndexChanged;
                if (_cboShape != null)
                {
                    _cboShape.SelectedIndexChanged -= handler;
                }

                _cboShape = value;
                if (_cboShape != null)
                {
                    _cboShape.SelectedIndexChanged += handler;
                }
            }
        }

        internal virtual Label LabelShape { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label11 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label1 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual ComboBox cboAxis { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label30 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelAxis { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelLb { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf12 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label9 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        private CheckBox _chkCon;

        internal virtual CheckBox chkCon
        {
            [DebuggerNonUserCode()]
            get
            {
                return _chkCon;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                EventHandler handler = chkCon_CheckedChanged;
                if (_chkCon != null)
                {
                    _chkCon.CheckedChanged -= handler;
                }

                _chkCon = value;
                if (_chkCon != null)
                {
                    _chkCon.CheckedChanged += handler;
                }
            }
        }

        internal virtual Label Label2 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelT { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label24 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label15 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDati0 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDati1 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelL1 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelLkx { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf10 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label3 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelLky { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf11 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label5 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelQE { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelMED { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label7 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf112 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf111 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf110 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf15 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf16 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf17 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf18 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf19 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label12 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label13 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label37 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label14 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelMLU { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelQL { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelMEU { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf13 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf14 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf113 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf114 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf115 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf116 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf117 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtDatf118 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelNL { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelNE { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelMLD { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelFc { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual TextBox txtFc { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label Label20 { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual ComboBox cboSteelMat { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
        internal virtual Label LabelSteelMat { [DebuggerNonUserCode()] get; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode()] set; }
    }
}
