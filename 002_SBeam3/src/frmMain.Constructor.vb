Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        g_strProjectName = XML_ROOT

        'コントロール配列と結果表示の配列
        ReDim lblResf(A_LBL_RESF)
        ' ReDim with n gives slots 0 to n, so these arrays match the 0 To A_LBL_RESF loops that
        ' fill the result labels.
        ReDim m_dsp(A_LBL_RESF)
        ReDim dsp_flag(A_LBL_RESF)
        ReDim txtDatf1(12)
        ReDim txtDatf2(2, 3)
        ReDim cboShape(2)
        ReDim cboMemb(2)

        ' MainForm_Load fills the arrays sized above with the designer's controls.
        AddHandler Me.Load, AddressOf MainForm_Load
        AddHandler Me.FormClosing, AddressOf MainForm_FormClosing
    End Sub
#End Region
End Class
