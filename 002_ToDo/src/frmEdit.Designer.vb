<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdit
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdit))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.txtAlarmFile = New System.Windows.Forms.TextBox()
        Me.btnClearAlarmFile = New System.Windows.Forms.Button()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnBrowseAlarm = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpToT = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpToD = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.dtpFromD = New System.Windows.Forms.DateTimePicker()
        Me.dtpFromT = New System.Windows.Forms.DateTimePicker()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lblCategoryColor = New System.Windows.Forms.Label()
        Me.lblColorValue = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.btnClearFile = New System.Windows.Forms.Button()
        Me.btnBrowseFile = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkAlarmToT = New System.Windows.Forms.CheckBox()
        Me.chkAlarmToD = New System.Windows.Forms.CheckBox()
        Me.chkAlarmFromT = New System.Windows.Forms.CheckBox()
        Me.chkAlarmFromD = New System.Windows.Forms.CheckBox()
        Me.chkResetAlarm = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cldCategory = New System.Windows.Forms.ColorDialog()
        Me.ofdFile = New System.Windows.Forms.OpenFileDialog()
        Me.ofdAlarm = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer3, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtURL, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpToT, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpToD, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDescription, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTitle, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpFromD, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpFromT, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer2, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.chkResetAlarm, 1, 11)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(386, 406)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(0, 375)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 31)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "アラーム再設定"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Location = New System.Drawing.Point(103, 348)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.txtAlarmFile)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnClearAlarmFile)
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnPlay)
        Me.SplitContainer3.Panel2.Controls.Add(Me.btnBrowseAlarm)
        Me.SplitContainer3.Size = New System.Drawing.Size(280, 24)
        Me.SplitContainer3.SplitterDistance = 175
        Me.SplitContainer3.TabIndex = 22
        '
        'txtAlarmFile
        '
        Me.txtAlarmFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAlarmFile.Location = New System.Drawing.Point(0, 0)
        Me.txtAlarmFile.Name = "txtAlarmFile"
        Me.txtAlarmFile.ReadOnly = True
        Me.txtAlarmFile.Size = New System.Drawing.Size(175, 25)
        Me.txtAlarmFile.TabIndex = 1
        '
        'btnClearAlarmFile
        '
        Me.btnClearAlarmFile.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnClearAlarmFile.Image = CType(resources.GetObject("btnClearAlarmFile.Image"), System.Drawing.Image)
        Me.btnClearAlarmFile.Location = New System.Drawing.Point(70, 0)
        Me.btnClearAlarmFile.Name = "btnClearAlarmFile"
        Me.btnClearAlarmFile.Size = New System.Drawing.Size(28, 24)
        Me.btnClearAlarmFile.TabIndex = 2
        Me.btnClearAlarmFile.UseVisualStyleBackColor = True
        '
        'btnPlay
        '
        Me.btnPlay.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPlay.Image = CType(resources.GetObject("btnPlay.Image"), System.Drawing.Image)
        Me.btnPlay.Location = New System.Drawing.Point(36, 0)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(28, 24)
        Me.btnPlay.TabIndex = 1
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'btnBrowseAlarm
        '
        Me.btnBrowseAlarm.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnBrowseAlarm.Location = New System.Drawing.Point(2, 0)
        Me.btnBrowseAlarm.Name = "btnBrowseAlarm"
        Me.btnBrowseAlarm.Size = New System.Drawing.Size(28, 24)
        Me.btnBrowseAlarm.TabIndex = 0
        Me.btnBrowseAlarm.Text = "..."
        Me.btnBrowseAlarm.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(0, 345)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 30)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "アラーム音"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(0, 315)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 30)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "アラーム設定"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtURL
        '
        Me.txtURL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtURL.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtURL.Location = New System.Drawing.Point(103, 288)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(280, 25)
        Me.txtURL.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(0, 285)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 30)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "関連URL"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(0, 255)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 30)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "関連ファイル"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpToT
        '
        Me.dtpToT.Checked = False
        Me.dtpToT.CustomFormat = "HH:mm"
        Me.dtpToT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToT.Location = New System.Drawing.Point(103, 228)
        Me.dtpToT.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.dtpToT.MinDate = New Date(2001, 1, 1, 0, 0, 0, 0)
        Me.dtpToT.Name = "dtpToT"
        Me.dtpToT.ShowCheckBox = True
        Me.dtpToT.ShowUpDown = True
        Me.dtpToT.Size = New System.Drawing.Size(96, 25)
        Me.dtpToT.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(0, 225)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 30)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "期限終了時刻"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpToD
        '
        Me.dtpToD.Checked = False
        Me.dtpToD.CustomFormat = "yyyy/MM/dd"
        Me.dtpToD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToD.Location = New System.Drawing.Point(103, 198)
        Me.dtpToD.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.dtpToD.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.dtpToD.Name = "dtpToD"
        Me.dtpToD.ShowCheckBox = True
        Me.dtpToD.Size = New System.Drawing.Size(135, 25)
        Me.dtpToD.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(0, 195)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 30)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "期限終了日"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(0, 165)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 30)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "期限開始時刻"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(0, 135)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 30)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "期限開始日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.AcceptsReturn = True
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(103, 63)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(280, 69)
        Me.txtDescription.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(0, 60)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 75)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "詳細"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(0, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "分類色指定"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkSalmon
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "タイトル"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTitle
        '
        Me.txtTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTitle.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(103, 3)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(280, 25)
        Me.txtTitle.TabIndex = 1
        '
        'dtpFromD
        '
        Me.dtpFromD.Checked = False
        Me.dtpFromD.CustomFormat = "yyyy/MM/dd"
        Me.dtpFromD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFromD.Location = New System.Drawing.Point(103, 138)
        Me.dtpFromD.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.dtpFromD.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.dtpFromD.Name = "dtpFromD"
        Me.dtpFromD.ShowCheckBox = True
        Me.dtpFromD.Size = New System.Drawing.Size(135, 25)
        Me.dtpFromD.TabIndex = 7
        '
        'dtpFromT
        '
        Me.dtpFromT.Checked = False
        Me.dtpFromT.CustomFormat = "HH:mm"
        Me.dtpFromT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFromT.Location = New System.Drawing.Point(103, 168)
        Me.dtpFromT.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.dtpFromT.MinDate = New Date(2001, 1, 1, 0, 0, 0, 0)
        Me.dtpFromT.Name = "dtpFromT"
        Me.dtpFromT.ShowCheckBox = True
        Me.dtpFromT.ShowUpDown = True
        Me.dtpFromT.Size = New System.Drawing.Size(96, 25)
        Me.dtpFromT.TabIndex = 9
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(100, 30)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblCategoryColor)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblColorValue)
        Me.SplitContainer1.Size = New System.Drawing.Size(286, 30)
        Me.SplitContainer1.SplitterDistance = 53
        Me.SplitContainer1.TabIndex = 15
        '
        'lblCategoryColor
        '
        Me.lblCategoryColor.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblCategoryColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCategoryColor.Location = New System.Drawing.Point(7, 3)
        Me.lblCategoryColor.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblCategoryColor.Name = "lblCategoryColor"
        Me.lblCategoryColor.Size = New System.Drawing.Size(36, 24)
        Me.lblCategoryColor.TabIndex = 3
        '
        'lblColorValue
        '
        Me.lblColorValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColorValue.Location = New System.Drawing.Point(0, 0)
        Me.lblColorValue.Name = "lblColorValue"
        Me.lblColorValue.Size = New System.Drawing.Size(229, 30)
        Me.lblColorValue.TabIndex = 0
        Me.lblColorValue.Text = "#FFFFFF"
        Me.lblColorValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Location = New System.Drawing.Point(103, 258)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtFileName)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnClearFile)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnBrowseFile)
        Me.SplitContainer2.Size = New System.Drawing.Size(280, 24)
        Me.SplitContainer2.SplitterDistance = 207
        Me.SplitContainer2.TabIndex = 16
        '
        'txtFileName
        '
        Me.txtFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFileName.Location = New System.Drawing.Point(0, 0)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(207, 25)
        Me.txtFileName.TabIndex = 0
        '
        'btnClearFile
        '
        Me.btnClearFile.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnClearFile.Image = CType(resources.GetObject("btnClearFile.Image"), System.Drawing.Image)
        Me.btnClearFile.Location = New System.Drawing.Point(37, 0)
        Me.btnClearFile.Name = "btnClearFile"
        Me.btnClearFile.Size = New System.Drawing.Size(28, 24)
        Me.btnClearFile.TabIndex = 3
        Me.btnClearFile.UseVisualStyleBackColor = True
        '
        'btnBrowseFile
        '
        Me.btnBrowseFile.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnBrowseFile.Location = New System.Drawing.Point(3, 0)
        Me.btnBrowseFile.Name = "btnBrowseFile"
        Me.btnBrowseFile.Size = New System.Drawing.Size(28, 24)
        Me.btnBrowseFile.TabIndex = 0
        Me.btnBrowseFile.Text = "..."
        Me.btnBrowseFile.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkAlarmToT)
        Me.Panel1.Controls.Add(Me.chkAlarmToD)
        Me.Panel1.Controls.Add(Me.chkAlarmFromT)
        Me.Panel1.Controls.Add(Me.chkAlarmFromD)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(100, 315)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(286, 30)
        Me.Panel1.TabIndex = 20
        '
        'chkAlarmToT
        '
        Me.chkAlarmToT.AutoSize = True
        Me.chkAlarmToT.Location = New System.Drawing.Point(213, 4)
        Me.chkAlarmToT.Name = "chkAlarmToT"
        Me.chkAlarmToT.Size = New System.Drawing.Size(63, 22)
        Me.chkAlarmToT.TabIndex = 3
        Me.chkAlarmToT.Text = "終了時"
        Me.chkAlarmToT.UseVisualStyleBackColor = True
        '
        'chkAlarmToD
        '
        Me.chkAlarmToD.AutoSize = True
        Me.chkAlarmToD.Location = New System.Drawing.Point(144, 4)
        Me.chkAlarmToD.Name = "chkAlarmToD"
        Me.chkAlarmToD.Size = New System.Drawing.Size(63, 22)
        Me.chkAlarmToD.TabIndex = 2
        Me.chkAlarmToD.Text = "終了日"
        Me.chkAlarmToD.UseVisualStyleBackColor = True
        '
        'chkAlarmFromT
        '
        Me.chkAlarmFromT.AutoSize = True
        Me.chkAlarmFromT.Location = New System.Drawing.Point(75, 4)
        Me.chkAlarmFromT.Name = "chkAlarmFromT"
        Me.chkAlarmFromT.Size = New System.Drawing.Size(63, 22)
        Me.chkAlarmFromT.TabIndex = 1
        Me.chkAlarmFromT.Text = "開始時"
        Me.chkAlarmFromT.UseVisualStyleBackColor = True
        '
        'chkAlarmFromD
        '
        Me.chkAlarmFromD.AutoSize = True
        Me.chkAlarmFromD.Location = New System.Drawing.Point(6, 4)
        Me.chkAlarmFromD.Name = "chkAlarmFromD"
        Me.chkAlarmFromD.Size = New System.Drawing.Size(63, 22)
        Me.chkAlarmFromD.TabIndex = 0
        Me.chkAlarmFromD.Text = "開始日"
        Me.chkAlarmFromD.UseVisualStyleBackColor = True
        '
        'chkResetAlarm
        '
        Me.chkResetAlarm.AutoSize = True
        Me.chkResetAlarm.Location = New System.Drawing.Point(106, 380)
        Me.chkResetAlarm.Margin = New System.Windows.Forms.Padding(6, 5, 0, 0)
        Me.chkResetAlarm.Name = "chkResetAlarm"
        Me.chkResetAlarm.Size = New System.Drawing.Size(51, 22)
        Me.chkResetAlarm.TabIndex = 24
        Me.chkResetAlarm.Text = "する"
        Me.chkResetAlarm.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkResetAlarm.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(200, 439)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 28)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(302, 439)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cldCategory
        '
        Me.cldCategory.AnyColor = True
        '
        'ofdFile
        '
        Me.ofdFile.Filter = "すべてのファイル(*.*)|*.*"
        Me.ofdFile.Title = "ファイルの選択"
        '
        'ofdAlarm
        '
        Me.ofdAlarm.Filter = "サウンドファイル(*.wav;*.mp3;*.wma)|*.wav;*.mp3;*.wma"
        '
        'frmEdit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(410, 474)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEdit"
        Me.Opacity = 0.85R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ToDo : 予定の編集"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCategoryColor As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpFromD As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cldCategory As System.Windows.Forms.ColorDialog
    Friend WithEvents dtpFromT As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpToD As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpToT As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblColorValue As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnBrowseFile As System.Windows.Forms.Button
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkAlarmFromD As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmToT As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmToD As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmFromT As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnBrowseAlarm As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents ofdFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ofdAlarm As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents txtAlarmFile As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkResetAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearAlarmFile As System.Windows.Forms.Button
    Friend WithEvents btnClearFile As System.Windows.Forms.Button

End Class
