' Shows a print preview of a document already assigned to the preview control, with page stepping
' and five fixed zoom levels. On load it prints the document once into memory to count the pages,
' then sets ToPage and the buttons from that count. The zoom buttons move an index that is pushed
' into the combo box, and the combo's change handler applies the matching zoom, so the combo and
' the view stay in step. The document's original print controller is saved on load and put back
' when the form closes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Namespace Printing
Public Class PrintPreviewForm
    Inherits System.Windows.Forms.Form


    'プレビュー時の倍率リスト
    Const widthpercentsize As Integer = 4
    ''' <summary>
    ''' The entries must match, in order, the five combo items added on load, since one
    ''' SelectedIndex indexes both. widthpercentsize, 4, is the last index, which is 100%.
    ''' </summary>
    Dim zoomValue() As Single = {0.1F, 0.15F, 0.2F, 0.5F, 1.0F}
    Dim plotPages As Integer                             'プロットページ数
    Dim currentPlot As Integer                                  'カレントページ
    Dim currentZoom As Integer                                  '倍率
    Dim savedController As PrintController                      '開いたときの文書の PrintController

    Public Sub New()
        InitializeComponent()
    End Sub


    'フォーム生成時
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim curStyle As Integer                               'デフォルトの倍率

        '*****PrintPreviewControl作成
        With Me.PreviewControl
            .Dock = DockStyle.Fill                          'ドッキング
            .Columns = 1                                    '1列で表示
            .Rows = 1                                       '1行で表示
            .BackColor = System.Drawing.SystemColors.ControlDarkDark '背景色
            .AutoZoom = True                                '自動で倍率を変更する/しない
        End With
        'ComboBoxに表示する文字列を追加する
        With StyleComboBox
            .Items.Add("10%")
            .Items.Add("15%")
            .Items.Add("20%")
            .Items.Add("50%")
            .Items.Add("100%")
        End With
        StyleComboBox.DropDownStyle = ComboBoxStyle.DropDownList

        curStyle = widthpercentsize
        currentZoom = curStyle

        '*****ページの設定
        savedController = Me.PreviewControl.Document.PrintController
        plotPages = CountPages(Me.PreviewControl.Document)
        Me.PreviewControl.Document.PrinterSettings.ToPage = plotPages

        currentPlot = 1

        '*****ボタン設定
        '次に進むボタン
        If plotPages < 2 Then
            Me.NextButton.Enabled = False
        End If

        '*****プレビュー初期表示
        Me.StatusStrip.Visible = True                         'ステータスバー表示
        ' Setting the index raises SelectedIndexChanged, which applies zoomValue(4), 1.0, to the
        ' control.
        Me.StyleComboBox.SelectedIndex = curStyle                   '倍率ボックス初期表示
        Me.PreviewControl.Columns = 1                     '1列で表示
        Me.PreviewControl.Rows = 1                        '1行で表示

        Me.PreviewControl.Document.PrinterSettings.ToPage = plotPages

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub


    '前のページボタン押下時(ページを一つ戻す)
    Private Sub btnBefore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousButton.Click

        '次に進むボタン
        Me.NextButton.Enabled = True

        ' Going back always leaves a page after the current one, so Next is re-enabled first. On
        ' page 0 the clamp keeps StartPage at 0.
        currentPlot = Me.PreviewControl.StartPage
        currentPlot = currentPlot - 1                         'カレントページ
        If currentPlot < 0 Then
            currentPlot = 0
        End If

        Me.PreviewControl.StartPage = currentPlot

    End Sub

    '次のページボタン押下時(ページを一つ進める)
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click

        Me.NextButton.Enabled = True

        ' With 3 pages, going from StartPage 0 gives page 1, and since 1 < 2, Next stays on. Going
        ' from 1 gives page 2, and since 2 >= 2, Next turns off.
        currentPlot = Me.PreviewControl.StartPage
        currentPlot = currentPlot + 1

        ' StartPage is zero-based, so the last page is plotPages - 1.
        If currentPlot >= plotPages - 1 Then
            Me.NextButton.Enabled = False
        End If

        Me.PreviewControl.StartPage = currentPlot

    End Sub

    'ページ数(ドキュメントをメモリ上に出力して数える)
    Private Function CountPages(ByVal doc As PrintDocument) As Integer
        ' The preview controller records each page in memory instead of printing it. Finally puts
        ' the old controller back even if Print throws, and the result is the number of pages
        ' recorded.
        Dim saved As PrintController = doc.PrintController
        Dim counter As New PreviewPrintController()
        doc.PrintController = counter
        Try
            doc.Print()
        Finally
            doc.PrintController = saved
        End Try
        Return counter.GetPreviewPageInfo().Length
    End Function

    Private Sub cboStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StyleComboBox.SelectedIndexChanged
        ' Storing the index lets the zoom buttons step from whatever level was picked in the
        ' combo.
        currentZoom = StyleComboBox.SelectedIndex
        Me.PreviewControl.Zoom = zoomValue(StyleComboBox.SelectedIndex)
    End Sub

    '拡大ボタン押下時(現在の倍率を１段階上げる)
    Private Sub btnZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomInButton.Click

        ' The combo is updated instead of Zoom, so its handler applies the value and the combo text
        ' stays in step.
        If currentZoom < widthpercentsize Then
            currentZoom = currentZoom + 1
        End If

        Me.StyleComboBox.SelectedIndex = currentZoom

    End Sub

    '縮小ボタン押下時(現在の倍率を１段階下げる)
    Private Sub btnZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomOutButton.Click

        If currentZoom > 0 Then
            currentZoom = currentZoom - 1
        End If

        Me.StyleComboBox.SelectedIndex = currentZoom

    End Sub


    '印刷ボタン押下時(印刷するためのフォームを表示)
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

        ' The standard controller sends pages to the printer without a status dialog. It stays on
        ' the document until the Closed handler restores the saved controller.
        Me.PreviewControl.Document.PrintController = New StandardPrintController()
        Me.PreviewControl.Document.Print()
    End Sub


    '閉じるボタン押下時(フォームを閉じる)
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' プレビューが文書に残す PrintController を戻し、ツールの印刷が用紙に出るようにする
        Me.PreviewControl.Document.PrintController = savedController
    End Sub

End Class
End Namespace
