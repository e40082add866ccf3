Namespace App.Printing.Layout
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageLayoutForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LineWidthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LineWidthLabel As System.Windows.Forms.Label
    Friend WithEvents CapStyleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CapStyleLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PagePositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PagePositionLabel As System.Windows.Forms.Label
    Friend WithEvents Page1Label As System.Windows.Forms.Label
    Friend WithEvents Page1HintLabel As System.Windows.Forms.Label
    Friend WithEvents Page0Label As System.Windows.Forms.Label
    Friend WithEvents PageCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PageCheckLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionSpinFive As System.Windows.Forms.NumericUpDown
    Friend WithEvents Margin4Label As System.Windows.Forms.Label
    Friend WithEvents SpinFiveLabel As System.Windows.Forms.Label
    Friend WithEvents SectionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LineSpaceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CenteringCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SpinFourBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Font1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Margin3Label As System.Windows.Forms.Label
    Friend WithEvents Margin2Label As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Margin1Label As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents Margin0Label As System.Windows.Forms.Label
    Friend WithEvents Font0Combo As System.Windows.Forms.ComboBox
    Friend WithEvents SpinZeroBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpinOneBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents SpinTwoBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents SpinThreeBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents FontNameCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SpinSixBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ResetLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CmqFormCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PicturePreview1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicturePreview2 As System.Windows.Forms.PictureBox
    Friend WithEvents SamplePanel As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents SampleLink As System.Windows.Forms.LinkLabel
    Friend WithEvents CloseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents OptionLabel As System.Windows.Forms.Label
    Friend WithEvents OptionCheck As System.Windows.Forms.CheckBox

End Class
End Namespace
