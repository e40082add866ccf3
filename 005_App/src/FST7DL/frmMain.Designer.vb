Namespace FST7DL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LinkTutrial_2D = New System.Windows.Forms.LinkLabel()
        Me.imgTool = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkTutrial_3D = New System.Windows.Forms.LinkLabel()
        Me.LinkTutrial_Fem = New System.Windows.Forms.LinkLabel()
        Me.LinkTutrial_Bld = New System.Windows.Forms.LinkLabel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Link2D = New System.Windows.Forms.LinkLabel()
        Me.Link3D = New System.Windows.Forms.LinkLabel()
        Me.LinkBld = New System.Windows.Forms.LinkLabel()
        Me.LinkFem = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtExDir = New System.Windows.Forms.TextBox()
        Me.LinkMakeDir = New System.Windows.Forms.LinkLabel()
        Me.LinkDelete = New System.Windows.Forms.LinkLabel()
        Me.LinkMove = New System.Windows.Forms.LinkLabel()
        Me.LinkCopy = New System.Windows.Forms.LinkLabel()
        Me.LinkRename = New System.Windows.Forms.LinkLabel()
        Me.LinkRun = New System.Windows.Forms.LinkLabel()
        Me.ListViewEx = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Img16 = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkUpdateData = New System.Windows.Forms.LinkLabel()
        Me.LinkViewOpt = New System.Windows.Forms.LinkLabel()
        Me.LinkUpperFolder = New System.Windows.Forms.LinkLabel()
        Me.LinkNewFolder = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkManual = New System.Windows.Forms.LinkLabel()
        Me.LinkHistory = New System.Windows.Forms.LinkLabel()
        Me.LinkAbout = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkUserPath = New System.Windows.Forms.LinkLabel()
        Me.txtUserPath = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelVerPlate = New System.Windows.Forms.Label()
        Me.LabelVerBld = New System.Windows.Forms.Label()
        Me.LabelVer3D = New System.Windows.Forms.Label()
        Me.LabelVer2D = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.LinkClose = New System.Windows.Forms.LinkLabel()
        Me.ChkAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LinkUpdateInfo = New System.Windows.Forms.LinkLabel()
        Me.LinkHelp = New System.Windows.Forms.LinkLabel()
        Me.LinkUpdate = New System.Windows.Forms.LinkLabel()
        Me.LinkActivate = New System.Windows.Forms.LinkLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(600, 340)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(592, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "プログラムの起動"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LinkTutrial_2D, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LinkTutrial_3D, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LinkTutrial_Fem, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LinkTutrial_Bld, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(20, 272)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(396, 32)
        Me.TableLayoutPanel2.TabIndex = 17
        '
        'LinkTutrial_2D
        '
        Me.LinkTutrial_2D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkTutrial_2D.ImageIndex = 8
        Me.LinkTutrial_2D.ImageList = Me.imgTool
        Me.LinkTutrial_2D.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkTutrial_2D.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkTutrial_2D.Location = New System.Drawing.Point(3, 0)
        Me.LinkTutrial_2D.Name = "LinkTutrial_2D"
        Me.LinkTutrial_2D.Size = New System.Drawing.Size(76, 20)
        Me.LinkTutrial_2D.TabIndex = 14
        Me.LinkTutrial_2D.TabStop = True
        Me.LinkTutrial_2D.Text = "平面骨組"
        '
        'imgTool
        '
        Me.imgTool.ImageStream = CType(resources.GetObject("imgTool.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTool.TransparentColor = System.Drawing.Color.Fuchsia
        Me.imgTool.Images.SetKeyName(0, "Folder.bmp")
        Me.imgTool.Images.SetKeyName(1, "UpperFolder.bmp")
        Me.imgTool.Images.SetKeyName(2, "DefaultFolder.bmp")
        Me.imgTool.Images.SetKeyName(3, "ViewUpdte.bmp")
        Me.imgTool.Images.SetKeyName(4, "ChartPrint.bmp")
        Me.imgTool.Images.SetKeyName(5, "Update.bmp")
        Me.imgTool.Images.SetKeyName(6, "Help-2.bmp")
        Me.imgTool.Images.SetKeyName(7, "Htm.bmp")
        Me.imgTool.Images.SetKeyName(8, "Pdf.bmp")
        Me.imgTool.Images.SetKeyName(9, "Copyright1.bmp")
        Me.imgTool.Images.SetKeyName(10, "Activate.bmp")
        '
        'LinkTutrial_3D
        '
        Me.LinkTutrial_3D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkTutrial_3D.ImageIndex = 8
        Me.LinkTutrial_3D.ImageList = Me.imgTool
        Me.LinkTutrial_3D.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkTutrial_3D.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkTutrial_3D.Location = New System.Drawing.Point(102, 0)
        Me.LinkTutrial_3D.Name = "LinkTutrial_3D"
        Me.LinkTutrial_3D.Size = New System.Drawing.Size(76, 20)
        Me.LinkTutrial_3D.TabIndex = 15
        Me.LinkTutrial_3D.TabStop = True
        Me.LinkTutrial_3D.Text = "立体骨組"
        '
        'LinkTutrial_Fem
        '
        Me.LinkTutrial_Fem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkTutrial_Fem.ImageIndex = 8
        Me.LinkTutrial_Fem.ImageList = Me.imgTool
        Me.LinkTutrial_Fem.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkTutrial_Fem.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkTutrial_Fem.Location = New System.Drawing.Point(300, 0)
        Me.LinkTutrial_Fem.Name = "LinkTutrial_Fem"
        Me.LinkTutrial_Fem.Size = New System.Drawing.Size(64, 20)
        Me.LinkTutrial_Fem.TabIndex = 15
        Me.LinkTutrial_Fem.TabStop = True
        Me.LinkTutrial_Fem.Text = "平面板"
        '
        'LinkTutrial_Bld
        '
        Me.LinkTutrial_Bld.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkTutrial_Bld.ImageIndex = 8
        Me.LinkTutrial_Bld.ImageList = Me.imgTool
        Me.LinkTutrial_Bld.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkTutrial_Bld.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkTutrial_Bld.Location = New System.Drawing.Point(201, 0)
        Me.LinkTutrial_Bld.Name = "LinkTutrial_Bld"
        Me.LinkTutrial_Bld.Size = New System.Drawing.Size(76, 20)
        Me.LinkTutrial_Bld.TabIndex = 15
        Me.LinkTutrial_Bld.TabStop = True
        Me.LinkTutrial_Bld.Text = "建築骨組"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Link2D, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Link3D, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkBld, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkFem, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(16, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(436, 56)
        Me.TableLayoutPanel1.TabIndex = 16
        '
        'Link2D
        '
        Me.Link2D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Link2D.Image = CType(resources.GetObject("Link2D.Image"), System.Drawing.Image)
        Me.Link2D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Link2D.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Link2D.LinkColor = System.Drawing.SystemColors.ControlText
        Me.Link2D.Location = New System.Drawing.Point(3, 0)
        Me.Link2D.Name = "Link2D"
        Me.Link2D.Size = New System.Drawing.Size(96, 40)
        Me.Link2D.TabIndex = 8
        Me.Link2D.TabStop = True
        Me.Link2D.Text = "平面骨組"
        '
        'Link3D
        '
        Me.Link3D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Link3D.Image = CType(resources.GetObject("Link3D.Image"), System.Drawing.Image)
        Me.Link3D.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Link3D.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Link3D.LinkColor = System.Drawing.SystemColors.ControlText
        Me.Link3D.Location = New System.Drawing.Point(112, 0)
        Me.Link3D.Name = "Link3D"
        Me.Link3D.Size = New System.Drawing.Size(96, 40)
        Me.Link3D.TabIndex = 9
        Me.Link3D.TabStop = True
        Me.Link3D.Text = "立体骨組"
        '
        'LinkBld
        '
        Me.LinkBld.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkBld.Image = CType(resources.GetObject("LinkBld.Image"), System.Drawing.Image)
        Me.LinkBld.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkBld.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkBld.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkBld.Location = New System.Drawing.Point(221, 0)
        Me.LinkBld.Name = "LinkBld"
        Me.LinkBld.Size = New System.Drawing.Size(96, 40)
        Me.LinkBld.TabIndex = 10
        Me.LinkBld.TabStop = True
        Me.LinkBld.Text = "建築骨組"
        '
        'LinkFem
        '
        Me.LinkFem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkFem.Image = CType(resources.GetObject("LinkFem.Image"), System.Drawing.Image)
        Me.LinkFem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkFem.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkFem.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkFem.Location = New System.Drawing.Point(330, 0)
        Me.LinkFem.Name = "LinkFem"
        Me.LinkFem.Size = New System.Drawing.Size(84, 40)
        Me.LinkFem.TabIndex = 11
        Me.LinkFem.TabStop = True
        Me.LinkFem.Text = "平面板"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(20, 252)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(316, 12)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "以下の文書にある例題にしたがって操作してみることをお勧めします"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(20, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 12)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "初めてプログラムを使用される方へ"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtExDir)
        Me.TabPage2.Controls.Add(Me.LinkMakeDir)
        Me.TabPage2.Controls.Add(Me.LinkDelete)
        Me.TabPage2.Controls.Add(Me.LinkMove)
        Me.TabPage2.Controls.Add(Me.LinkCopy)
        Me.TabPage2.Controls.Add(Me.LinkRename)
        Me.TabPage2.Controls.Add(Me.LinkRun)
        Me.TabPage2.Controls.Add(Me.ListViewEx)
        Me.TabPage2.Controls.Add(Me.LinkUpdateData)
        Me.TabPage2.Controls.Add(Me.LinkViewOpt)
        Me.TabPage2.Controls.Add(Me.LinkUpperFolder)
        Me.TabPage2.Controls.Add(Me.LinkNewFolder)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(592, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "データの一覧"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtExDir
        '
        Me.txtExDir.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExDir.Location = New System.Drawing.Point(108, 8)
        Me.txtExDir.Name = "txtExDir"
        Me.txtExDir.ReadOnly = True
        Me.txtExDir.Size = New System.Drawing.Size(368, 21)
        Me.txtExDir.TabIndex = 32
        '
        'LinkMakeDir
        '
        Me.LinkMakeDir.AutoSize = True
        Me.LinkMakeDir.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkMakeDir.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkMakeDir.Location = New System.Drawing.Point(488, 184)
        Me.LinkMakeDir.Name = "LinkMakeDir"
        Me.LinkMakeDir.Size = New System.Drawing.Size(92, 12)
        Me.LinkMakeDir.TabIndex = 29
        Me.LinkMakeDir.TabStop = True
        Me.LinkMakeDir.Text = "フォルダを作成する"
        '
        'LinkDelete
        '
        Me.LinkDelete.AutoSize = True
        Me.LinkDelete.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkDelete.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkDelete.Location = New System.Drawing.Point(488, 136)
        Me.LinkDelete.Name = "LinkDelete"
        Me.LinkDelete.Size = New System.Drawing.Size(48, 12)
        Me.LinkDelete.TabIndex = 27
        Me.LinkDelete.TabStop = True
        Me.LinkDelete.Text = "削除する"
        '
        'LinkMove
        '
        Me.LinkMove.AutoSize = True
        Me.LinkMove.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkMove.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkMove.Location = New System.Drawing.Point(488, 112)
        Me.LinkMove.Name = "LinkMove"
        Me.LinkMove.Size = New System.Drawing.Size(48, 12)
        Me.LinkMove.TabIndex = 26
        Me.LinkMove.TabStop = True
        Me.LinkMove.Text = "移動する"
        '
        'LinkCopy
        '
        Me.LinkCopy.AutoSize = True
        Me.LinkCopy.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkCopy.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkCopy.Location = New System.Drawing.Point(488, 88)
        Me.LinkCopy.Name = "LinkCopy"
        Me.LinkCopy.Size = New System.Drawing.Size(51, 12)
        Me.LinkCopy.TabIndex = 25
        Me.LinkCopy.TabStop = True
        Me.LinkCopy.Text = "コピーする"
        '
        'LinkRename
        '
        Me.LinkRename.AutoSize = True
        Me.LinkRename.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkRename.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkRename.Location = New System.Drawing.Point(488, 160)
        Me.LinkRename.Name = "LinkRename"
        Me.LinkRename.Size = New System.Drawing.Size(81, 12)
        Me.LinkRename.TabIndex = 28
        Me.LinkRename.TabStop = True
        Me.LinkRename.Text = "名前を変更する"
        '
        'LinkRun
        '
        Me.LinkRun.AutoSize = True
        Me.LinkRun.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkRun.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkRun.Location = New System.Drawing.Point(488, 64)
        Me.LinkRun.Name = "LinkRun"
        Me.LinkRun.Size = New System.Drawing.Size(66, 12)
        Me.LinkRun.TabIndex = 24
        Me.LinkRun.TabStop = True
        Me.LinkRun.Text = "ファイルを開く"
        '
        'ListViewEx
        '
        Me.ListViewEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListViewEx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewEx.FullRowSelect = True
        Me.ListViewEx.HideSelection = False
        Me.ListViewEx.Location = New System.Drawing.Point(12, 36)
        Me.ListViewEx.Name = "ListViewEx"
        Me.ListViewEx.Size = New System.Drawing.Size(464, 236)
        Me.ListViewEx.SmallImageList = Me.Img16
        Me.ListViewEx.TabIndex = 12
        Me.ListViewEx.UseCompatibleStateImageBehavior = False
        Me.ListViewEx.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "種類"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "名前"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "更新日時"
        Me.ColumnHeader6.Width = 110
        '
        'Img16
        '
        Me.Img16.ImageStream = CType(resources.GetObject("Img16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Img16.TransparentColor = System.Drawing.Color.Fuchsia
        Me.Img16.Images.SetKeyName(0, "FST7_2D_16.bmp")
        Me.Img16.Images.SetKeyName(1, "FST7_3D_16.bmp")
        Me.Img16.Images.SetKeyName(2, "FST7_BLD_16.bmp")
        Me.Img16.Images.SetKeyName(3, "FST7_FEM_16.bmp")
        Me.Img16.Images.SetKeyName(4, "Folder.bmp")
        '
        'LinkUpdateData
        '
        Me.LinkUpdateData.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkUpdateData.ImageIndex = 3
        Me.LinkUpdateData.ImageList = Me.imgTool
        Me.LinkUpdateData.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkUpdateData.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkUpdateData.Location = New System.Drawing.Point(420, 280)
        Me.LinkUpdateData.Name = "LinkUpdateData"
        Me.LinkUpdateData.Size = New System.Drawing.Size(88, 24)
        Me.LinkUpdateData.TabIndex = 18
        Me.LinkUpdateData.TabStop = True
        Me.LinkUpdateData.Text = "リストの更新"
        '
        'LinkViewOpt
        '
        Me.LinkViewOpt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkViewOpt.ImageIndex = 2
        Me.LinkViewOpt.ImageList = Me.imgTool
        Me.LinkViewOpt.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkViewOpt.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkViewOpt.Location = New System.Drawing.Point(276, 280)
        Me.LinkViewOpt.Name = "LinkViewOpt"
        Me.LinkViewOpt.Size = New System.Drawing.Size(132, 24)
        Me.LinkViewOpt.TabIndex = 17
        Me.LinkViewOpt.TabStop = True
        Me.LinkViewOpt.Text = "既定のフォルダの指定"
        '
        'LinkUpperFolder
        '
        Me.LinkUpperFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkUpperFolder.ImageIndex = 1
        Me.LinkUpperFolder.ImageList = Me.imgTool
        Me.LinkUpperFolder.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkUpperFolder.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkUpperFolder.Location = New System.Drawing.Point(132, 280)
        Me.LinkUpperFolder.Name = "LinkUpperFolder"
        Me.LinkUpperFolder.Size = New System.Drawing.Size(132, 24)
        Me.LinkUpperFolder.TabIndex = 15
        Me.LinkUpperFolder.TabStop = True
        Me.LinkUpperFolder.Text = "上位のフォルダを表示"
        '
        'LinkNewFolder
        '
        Me.LinkNewFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkNewFolder.ImageIndex = 0
        Me.LinkNewFolder.ImageList = Me.imgTool
        Me.LinkNewFolder.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkNewFolder.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkNewFolder.Location = New System.Drawing.Point(20, 280)
        Me.LinkNewFolder.Name = "LinkNewFolder"
        Me.LinkNewFolder.Size = New System.Drawing.Size(100, 24)
        Me.LinkNewFolder.TabIndex = 16
        Me.LinkNewFolder.TabStop = True
        Me.LinkNewFolder.Text = "フォルダの指定"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(20, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "現在のフォルダ ："
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.LinkManual)
        Me.TabPage3.Controls.Add(Me.LinkHistory)
        Me.TabPage3.Controls.Add(Me.LinkAbout)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.LinkUserPath)
        Me.TabPage3.Controls.Add(Me.txtUserPath)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.LabelVerPlate)
        Me.TabPage3.Controls.Add(Me.LabelVerBld)
        Me.TabPage3.Controls.Add(Me.LabelVer3D)
        Me.TabPage3.Controls.Add(Me.LabelVer2D)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(592, 314)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "各種情報・設定"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(376, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Copyright ⓒ"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(444, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "2016  [株] サンプル商会"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 12)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "各種情報"
        '
        'LinkManual
        '
        Me.LinkManual.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkManual.ImageIndex = 8
        Me.LinkManual.ImageList = Me.imgTool
        Me.LinkManual.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkManual.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkManual.Location = New System.Drawing.Point(12, 96)
        Me.LinkManual.Name = "LinkManual"
        Me.LinkManual.Size = New System.Drawing.Size(128, 24)
        Me.LinkManual.TabIndex = 27
        Me.LinkManual.TabStop = True
        Me.LinkManual.Text = "製品マニュアルを見る"
        '
        'LinkHistory
        '
        Me.LinkHistory.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkHistory.ImageIndex = 7
        Me.LinkHistory.ImageList = Me.imgTool
        Me.LinkHistory.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkHistory.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkHistory.Location = New System.Drawing.Point(12, 64)
        Me.LinkHistory.Name = "LinkHistory"
        Me.LinkHistory.Size = New System.Drawing.Size(160, 24)
        Me.LinkHistory.TabIndex = 26
        Me.LinkHistory.TabStop = True
        Me.LinkHistory.Text = "プログラムの更新履歴を見る"
        '
        'LinkAbout
        '
        Me.LinkAbout.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkAbout.ImageIndex = 7
        Me.LinkAbout.ImageList = Me.imgTool
        Me.LinkAbout.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkAbout.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkAbout.Location = New System.Drawing.Point(12, 32)
        Me.LinkAbout.Name = "LinkAbout"
        Me.LinkAbout.Size = New System.Drawing.Size(160, 24)
        Me.LinkAbout.TabIndex = 25
        Me.LinkAbout.TabStop = True
        Me.LinkAbout.Text = "プログラムの補足説明を見る"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(208, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 12)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "ユーザー定義ファイルの格納先"
        '
        'LinkUserPath
        '
        Me.LinkUserPath.AutoSize = True
        Me.LinkUserPath.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkUserPath.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkUserPath.Location = New System.Drawing.Point(212, 88)
        Me.LinkUserPath.Name = "LinkUserPath"
        Me.LinkUserPath.Size = New System.Drawing.Size(93, 12)
        Me.LinkUserPath.TabIndex = 21
        Me.LinkUserPath.TabStop = True
        Me.LinkUserPath.Text = "格納先を変更する"
        '
        'txtUserPath
        '
        Me.txtUserPath.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPath.Location = New System.Drawing.Point(208, 56)
        Me.txtUserPath.Name = "txtUserPath"
        Me.txtUserPath.ReadOnly = True
        Me.txtUserPath.Size = New System.Drawing.Size(364, 21)
        Me.txtUserPath.TabIndex = 20
        Me.txtUserPath.WordWrap = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(208, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(333, 12)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "ユーザー定義による断面リストファイルの保存先 ( 下記 ) を変更します"
        '
        'LabelVerPlate
        '
        Me.LabelVerPlate.AutoSize = True
        Me.LabelVerPlate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerPlate.Location = New System.Drawing.Point(80, 220)
        Me.LabelVerPlate.Name = "LabelVerPlate"
        Me.LabelVerPlate.Size = New System.Drawing.Size(11, 13)
        Me.LabelVerPlate.TabIndex = 17
        Me.LabelVerPlate.Text = "-"
        '
        'LabelVerBld
        '
        Me.LabelVerBld.AutoSize = True
        Me.LabelVerBld.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerBld.Location = New System.Drawing.Point(80, 200)
        Me.LabelVerBld.Name = "LabelVerBld"
        Me.LabelVerBld.Size = New System.Drawing.Size(11, 13)
        Me.LabelVerBld.TabIndex = 16
        Me.LabelVerBld.Text = "-"
        '
        'LabelVer3D
        '
        Me.LabelVer3D.AutoSize = True
        Me.LabelVer3D.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVer3D.Location = New System.Drawing.Point(80, 180)
        Me.LabelVer3D.Name = "LabelVer3D"
        Me.LabelVer3D.Size = New System.Drawing.Size(11, 13)
        Me.LabelVer3D.TabIndex = 15
        Me.LabelVer3D.Text = "-"
        '
        'LabelVer2D
        '
        Me.LabelVer2D.AutoSize = True
        Me.LabelVer2D.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVer2D.Location = New System.Drawing.Point(80, 160)
        Me.LabelVer2D.Name = "LabelVer2D"
        Me.LabelVer2D.Size = New System.Drawing.Size(11, 13)
        Me.LabelVer2D.TabIndex = 14
        Me.LabelVer2D.Text = "-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "平面板"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "建築骨組"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "立体骨組"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "平面骨組"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "各プログラムのバージョン情報"
        '
        'LinkClose
        '
        Me.LinkClose.AutoSize = True
        Me.LinkClose.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkClose.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkClose.Location = New System.Drawing.Point(560, 484)
        Me.LinkClose.Name = "LinkClose"
        Me.LinkClose.Size = New System.Drawing.Size(35, 12)
        Me.LinkClose.TabIndex = 4
        Me.LinkClose.TabStop = True
        Me.LinkClose.Text = "閉じる"
        '
        'ChkAutoUpdate
        '
        Me.ChkAutoUpdate.AutoSize = True
        Me.ChkAutoUpdate.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChkAutoUpdate.Location = New System.Drawing.Point(220, 358)
        Me.ChkAutoUpdate.Name = "ChkAutoUpdate"
        Me.ChkAutoUpdate.Size = New System.Drawing.Size(235, 16)
        Me.ChkAutoUpdate.TabIndex = 7
        Me.ChkAutoUpdate.Text = "プログラム起動時に情報を自動的に取得する"
        Me.ChkAutoUpdate.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(16, 385)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(464, 111)
        Me.WebBrowser1.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 360)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 12)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "プログラムの最新情報"
        '
        'LinkUpdateInfo
        '
        Me.LinkUpdateInfo.AutoSize = True
        Me.LinkUpdateInfo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkUpdateInfo.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkUpdateInfo.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkUpdateInfo.Location = New System.Drawing.Point(144, 360)
        Me.LinkUpdateInfo.Name = "LinkUpdateInfo"
        Me.LinkUpdateInfo.Size = New System.Drawing.Size(63, 12)
        Me.LinkUpdateInfo.TabIndex = 6
        Me.LinkUpdateInfo.TabStop = True
        Me.LinkUpdateInfo.Text = "情報の更新"
        '
        'LinkHelp
        '
        Me.LinkHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkHelp.ImageIndex = 6
        Me.LinkHelp.ImageList = Me.imgTool
        Me.LinkHelp.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkHelp.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkHelp.Location = New System.Drawing.Point(488, 411)
        Me.LinkHelp.Name = "LinkHelp"
        Me.LinkHelp.Size = New System.Drawing.Size(58, 24)
        Me.LinkHelp.TabIndex = 14
        Me.LinkHelp.TabStop = True
        Me.LinkHelp.Text = "ヘルプ"
        '
        'LinkUpdate
        '
        Me.LinkUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkUpdate.ImageIndex = 5
        Me.LinkUpdate.ImageList = Me.imgTool
        Me.LinkUpdate.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkUpdate.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkUpdate.Location = New System.Drawing.Point(488, 380)
        Me.LinkUpdate.Name = "LinkUpdate"
        Me.LinkUpdate.Size = New System.Drawing.Size(108, 24)
        Me.LinkUpdate.TabIndex = 13
        Me.LinkUpdate.TabStop = True
        Me.LinkUpdate.Text = "プログラムの更新"
        '
        'LinkActivate
        '
        Me.LinkActivate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkActivate.ImageIndex = 10
        Me.LinkActivate.ImageList = Me.imgTool
        Me.LinkActivate.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkActivate.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkActivate.Location = New System.Drawing.Point(488, 444)
        Me.LinkActivate.Name = "LinkActivate"
        Me.LinkActivate.Size = New System.Drawing.Size(92, 24)
        Me.LinkActivate.TabIndex = 15
        Me.LinkActivate.TabStop = True
        Me.LinkActivate.Text = "ユーザー認証"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 509)
        Me.Controls.Add(Me.LinkActivate)
        Me.Controls.Add(Me.LinkHelp)
        Me.Controls.Add(Me.LinkUpdate)
        Me.Controls.Add(Me.ChkAutoUpdate)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LinkUpdateInfo)
        Me.Controls.Add(Me.LinkClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FreeStructure7"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents LinkFem As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkBld As System.Windows.Forms.LinkLabel
    Friend WithEvents Link3D As System.Windows.Forms.LinkLabel
    Friend WithEvents Link2D As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ListViewEx As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LinkUpdateData As System.Windows.Forms.LinkLabel
    Friend WithEvents imgTool As System.Windows.Forms.ImageList
    Friend WithEvents LinkViewOpt As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkUpperFolder As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkNewFolder As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkMakeDir As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkDelete As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkMove As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkCopy As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkRename As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkRun As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents LabelVerPlate As System.Windows.Forms.Label
    Friend WithEvents LabelVerBld As System.Windows.Forms.Label
    Friend WithEvents LabelVer3D As System.Windows.Forms.Label
    Friend WithEvents LabelVer2D As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkUserPath As System.Windows.Forms.LinkLabel
    Friend WithEvents txtUserPath As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Img16 As System.Windows.Forms.ImageList
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LinkClose As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkTutrial_2D As System.Windows.Forms.LinkLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LinkTutrial_Bld As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkTutrial_3D As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkTutrial_Fem As System.Windows.Forms.LinkLabel
    Friend WithEvents ChkAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LinkUpdateInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkManual As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkHistory As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtExDir As System.Windows.Forms.TextBox
    Friend WithEvents LinkActivate As System.Windows.Forms.LinkLabel

End Class
End Namespace
