Namespace ShapeForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParameterForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ParamList As System.Windows.Forms.ListView
    Friend WithEvents ParamPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ParamLabel0 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel1 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel2 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel3 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel4 As System.Windows.Forms.Label
    Friend WithEvents ParamBox0 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox4 As System.Windows.Forms.TextBox
    Friend WithEvents UnitLabel0 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel3 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel4 As System.Windows.Forms.Label
    Friend WithEvents BothCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ShapePicture As System.Windows.Forms.PictureBox
    Friend WithEvents LabelTwo As System.Windows.Forms.Label
    Friend WithEvents LabelThree As System.Windows.Forms.Label
    Friend WithEvents LabelFour As System.Windows.Forms.Label
    Friend WithEvents LabelFive As System.Windows.Forms.Label
    Friend WithEvents ShowAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EditLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DrawLink As System.Windows.Forms.LinkLabel
End Class
End Namespace
