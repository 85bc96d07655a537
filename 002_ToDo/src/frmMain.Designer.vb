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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ctmMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mniNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mniQuit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbcMain = New System.Windows.Forms.TabControl()
        Me.tbpToday = New System.Windows.Forms.TabPage()
        Me.dgvToday = New System.Windows.Forms.DataGridView()
        Me.ID_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromD_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromT_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToD_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToT_tdy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpTomorrow = New System.Windows.Forms.TabPage()
        Me.dgvTomorrow = New System.Windows.Forms.DataGridView()
        Me.ID_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromD_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromT_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToD_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToT_tmr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpSoon = New System.Windows.Forms.TabPage()
        Me.dgvSoon = New System.Windows.Forms.DataGridView()
        Me.ID_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromD_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromT_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToD_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToT_soon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpSomeday = New System.Windows.Forms.TabPage()
        Me.dgvSomeday = New System.Windows.Forms.DataGridView()
        Me.ID_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromD_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromT_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToD_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToT_Smd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpLeft = New System.Windows.Forms.TabPage()
        Me.dgvLeft = New System.Windows.Forms.DataGridView()
        Me.ID_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromD_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromT_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToD_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToT_left = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpAll = New System.Windows.Forms.TabPage()
        Me.dgvAll = New System.Windows.Forms.DataGridView()
        Me.ID_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromD_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromT_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToD_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToT_all = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblDragHandle = New System.Windows.Forms.Label()
        Me.tipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblStretch = New System.Windows.Forms.Label()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNow = New System.Windows.Forms.Label()
        Me.ctmDGV = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mniEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mniDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctmMain.SuspendLayout()
        Me.tbcMain.SuspendLayout()
        Me.tbpToday.SuspendLayout()
        CType(Me.dgvToday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpTomorrow.SuspendLayout()
        CType(Me.dgvTomorrow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpSoon.SuspendLayout()
        CType(Me.dgvSoon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpSomeday.SuspendLayout()
        CType(Me.dgvSomeday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpLeft.SuspendLayout()
        CType(Me.dgvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpAll.SuspendLayout()
        CType(Me.dgvAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctmDGV.SuspendLayout()
        Me.SuspendLayout()
        '
        'ctmMain
        '
        Me.ctmMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mniNew, Me.ToolStripMenuItem1, Me.mniQuit})
        Me.ctmMain.Name = "ctmMain"
        Me.ctmMain.Size = New System.Drawing.Size(180, 54)
        '
        'mniNew
        '
        Me.mniNew.Image = CType(resources.GetObject("mniNew.Image"), System.Drawing.Image)
        Me.mniNew.Name = "mniNew"
        Me.mniNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mniNew.Size = New System.Drawing.Size(179, 22)
        Me.mniNew.Text = "新規(&N)..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 6)
        '
        'mniQuit
        '
        Me.mniQuit.Image = CType(resources.GetObject("mniQuit.Image"), System.Drawing.Image)
        Me.mniQuit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mniQuit.ImageTransparentColor = System.Drawing.Color.White
        Me.mniQuit.Name = "mniQuit"
        Me.mniQuit.ShortcutKeyDisplayString = ""
        Me.mniQuit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.mniQuit.Size = New System.Drawing.Size(179, 22)
        Me.mniQuit.Text = "終了(&Q)"
        '
        'tbcMain
        '
        Me.tbcMain.Controls.Add(Me.tbpToday)
        Me.tbcMain.Controls.Add(Me.tbpTomorrow)
        Me.tbcMain.Controls.Add(Me.tbpSoon)
        Me.tbcMain.Controls.Add(Me.tbpSomeday)
        Me.tbcMain.Controls.Add(Me.tbpLeft)
        Me.tbcMain.Controls.Add(Me.tbpAll)
        Me.tbcMain.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbcMain.Location = New System.Drawing.Point(12, 30)
        Me.tbcMain.Name = "tbcMain"
        Me.tbcMain.SelectedIndex = 0
        Me.tbcMain.Size = New System.Drawing.Size(478, 233)
        Me.tbcMain.TabIndex = 2
        '
        'tbpToday
        '
        Me.tbpToday.Controls.Add(Me.dgvToday)
        Me.tbpToday.Location = New System.Drawing.Point(4, 27)
        Me.tbpToday.Name = "tbpToday"
        Me.tbpToday.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpToday.Size = New System.Drawing.Size(470, 202)
        Me.tbpToday.TabIndex = 0
        Me.tbpToday.Text = "今日"
        Me.tipMain.SetToolTip(Me.tbpToday, "今日の予定")
        Me.tbpToday.UseVisualStyleBackColor = True
        '
        'dgvToday
        '
        Me.dgvToday.AllowUserToAddRows = False
        Me.dgvToday.AllowUserToDeleteRows = False
        Me.dgvToday.AllowUserToResizeRows = False
        Me.dgvToday.BackgroundColor = System.Drawing.Color.White
        Me.dgvToday.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvToday.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvToday.ColumnHeadersHeight = 22
        Me.dgvToday.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvToday.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_tdy, Me.Category_tdy, Me.Title_tdy, Me.FromD_tdy, Me.FromT_tdy, Me.ToD_tdy, Me.ToT_tdy})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvToday.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvToday.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvToday.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvToday.Location = New System.Drawing.Point(3, 3)
        Me.dgvToday.MultiSelect = False
        Me.dgvToday.Name = "dgvToday"
        Me.dgvToday.ReadOnly = True
        Me.dgvToday.RowHeadersVisible = False
        Me.dgvToday.RowTemplate.Height = 21
        Me.dgvToday.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvToday.Size = New System.Drawing.Size(464, 196)
        Me.dgvToday.TabIndex = 0
        Me.tipMain.SetToolTip(Me.dgvToday, "今日の予定")
        '
        'ID_tdy
        '
        Me.ID_tdy.DataPropertyName = "ID"
        Me.ID_tdy.HeaderText = "ID"
        Me.ID_tdy.Name = "ID_tdy"
        Me.ID_tdy.ReadOnly = True
        Me.ID_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_tdy.Visible = False
        '
        'Category_tdy
        '
        Me.Category_tdy.DataPropertyName = "Category"
        Me.Category_tdy.HeaderText = "分類色"
        Me.Category_tdy.Name = "Category_tdy"
        Me.Category_tdy.ReadOnly = True
        Me.Category_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category_tdy.Visible = False
        '
        'Title_tdy
        '
        Me.Title_tdy.DataPropertyName = "Title"
        Me.Title_tdy.HeaderText = "タイトル"
        Me.Title_tdy.Name = "Title_tdy"
        Me.Title_tdy.ReadOnly = True
        Me.Title_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title_tdy.Width = 160
        '
        'FromD_tdy
        '
        Me.FromD_tdy.DataPropertyName = "FromD"
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.FromD_tdy.DefaultCellStyle = DataGridViewCellStyle6
        Me.FromD_tdy.HeaderText = "開始日"
        Me.FromD_tdy.Name = "FromD_tdy"
        Me.FromD_tdy.ReadOnly = True
        Me.FromD_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromD_tdy.Width = 90
        '
        'FromT_tdy
        '
        Me.FromT_tdy.DataPropertyName = "FromT"
        DataGridViewCellStyle1.Format = "t"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.FromT_tdy.DefaultCellStyle = DataGridViewCellStyle1
        Me.FromT_tdy.HeaderText = "開始時"
        Me.FromT_tdy.Name = "FromT_tdy"
        Me.FromT_tdy.ReadOnly = True
        Me.FromT_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromT_tdy.Width = 60
        '
        'ToD_tdy
        '
        Me.ToD_tdy.DataPropertyName = "ToD"
        DataGridViewCellStyle2.Format = "d"
        Me.ToD_tdy.DefaultCellStyle = DataGridViewCellStyle2
        Me.ToD_tdy.HeaderText = "終了日"
        Me.ToD_tdy.Name = "ToD_tdy"
        Me.ToD_tdy.ReadOnly = True
        Me.ToD_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToD_tdy.Width = 90
        '
        'ToT_tdy
        '
        Me.ToT_tdy.DataPropertyName = "ToT"
        DataGridViewCellStyle3.Format = "t"
        Me.ToT_tdy.DefaultCellStyle = DataGridViewCellStyle3
        Me.ToT_tdy.HeaderText = "終了時"
        Me.ToT_tdy.Name = "ToT_tdy"
        Me.ToT_tdy.ReadOnly = True
        Me.ToT_tdy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToT_tdy.Width = 60
        '
        'tbpTomorrow
        '
        Me.tbpTomorrow.Controls.Add(Me.dgvTomorrow)
        Me.tbpTomorrow.Location = New System.Drawing.Point(4, 27)
        Me.tbpTomorrow.Name = "tbpTomorrow"
        Me.tbpTomorrow.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpTomorrow.Size = New System.Drawing.Size(470, 202)
        Me.tbpTomorrow.TabIndex = 1
        Me.tbpTomorrow.Text = "明日"
        Me.tipMain.SetToolTip(Me.tbpTomorrow, "明日の予定")
        Me.tbpTomorrow.UseVisualStyleBackColor = True
        '
        'dgvTomorrow
        '
        Me.dgvTomorrow.AllowUserToAddRows = False
        Me.dgvTomorrow.AllowUserToDeleteRows = False
        Me.dgvTomorrow.AllowUserToResizeRows = False
        Me.dgvTomorrow.BackgroundColor = System.Drawing.Color.White
        Me.dgvTomorrow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvTomorrow.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvTomorrow.ColumnHeadersHeight = 22
        Me.dgvTomorrow.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTomorrow.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_tmr, Me.Category_tmr, Me.Title_tmr, Me.FromD_tmr, Me.FromT_tmr, Me.ToD_tmr, Me.ToT_tmr})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTomorrow.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgvTomorrow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTomorrow.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvTomorrow.Location = New System.Drawing.Point(3, 3)
        Me.dgvTomorrow.MultiSelect = False
        Me.dgvTomorrow.Name = "dgvTomorrow"
        Me.dgvTomorrow.ReadOnly = True
        Me.dgvTomorrow.RowHeadersVisible = False
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Transparent
        Me.dgvTomorrow.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvTomorrow.RowTemplate.Height = 21
        Me.dgvTomorrow.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTomorrow.Size = New System.Drawing.Size(464, 196)
        Me.dgvTomorrow.TabIndex = 1
        Me.tipMain.SetToolTip(Me.dgvTomorrow, "今日の予定")
        '
        'ID_tmr
        '
        Me.ID_tmr.DataPropertyName = "ID"
        Me.ID_tmr.HeaderText = "ID"
        Me.ID_tmr.Name = "ID_tmr"
        Me.ID_tmr.ReadOnly = True
        Me.ID_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_tmr.Visible = False
        '
        'Category_tmr
        '
        Me.Category_tmr.DataPropertyName = "Category"
        Me.Category_tmr.HeaderText = "分類色"
        Me.Category_tmr.Name = "Category_tmr"
        Me.Category_tmr.ReadOnly = True
        Me.Category_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category_tmr.Visible = False
        '
        'Title_tmr
        '
        Me.Title_tmr.DataPropertyName = "Title"
        Me.Title_tmr.HeaderText = "タイトル"
        Me.Title_tmr.Name = "Title_tmr"
        Me.Title_tmr.ReadOnly = True
        Me.Title_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title_tmr.Width = 160
        '
        'FromD_tmr
        '
        Me.FromD_tmr.DataPropertyName = "FromD"
        DataGridViewCellStyle23.Format = "d"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.FromD_tmr.DefaultCellStyle = DataGridViewCellStyle23
        Me.FromD_tmr.HeaderText = "開始日"
        Me.FromD_tmr.Name = "FromD_tmr"
        Me.FromD_tmr.ReadOnly = True
        Me.FromD_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromD_tmr.Width = 90
        '
        'FromT_tmr
        '
        Me.FromT_tmr.DataPropertyName = "FromT"
        DataGridViewCellStyle24.Format = "t"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.FromT_tmr.DefaultCellStyle = DataGridViewCellStyle24
        Me.FromT_tmr.HeaderText = "開始時"
        Me.FromT_tmr.Name = "FromT_tmr"
        Me.FromT_tmr.ReadOnly = True
        Me.FromT_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromT_tmr.Width = 60
        '
        'ToD_tmr
        '
        Me.ToD_tmr.DataPropertyName = "ToD"
        DataGridViewCellStyle8.Format = "d"
        Me.ToD_tmr.DefaultCellStyle = DataGridViewCellStyle8
        Me.ToD_tmr.HeaderText = "終了日"
        Me.ToD_tmr.Name = "ToD_tmr"
        Me.ToD_tmr.ReadOnly = True
        Me.ToD_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToD_tmr.Width = 90
        '
        'ToT_tmr
        '
        Me.ToT_tmr.DataPropertyName = "ToT"
        DataGridViewCellStyle9.Format = "t"
        Me.ToT_tmr.DefaultCellStyle = DataGridViewCellStyle9
        Me.ToT_tmr.HeaderText = "終了時"
        Me.ToT_tmr.Name = "ToT_tmr"
        Me.ToT_tmr.ReadOnly = True
        Me.ToT_tmr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToT_tmr.Width = 60
        '
        'tbpSoon
        '
        Me.tbpSoon.Controls.Add(Me.dgvSoon)
        Me.tbpSoon.Location = New System.Drawing.Point(4, 27)
        Me.tbpSoon.Name = "tbpSoon"
        Me.tbpSoon.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSoon.Size = New System.Drawing.Size(470, 202)
        Me.tbpSoon.TabIndex = 2
        Me.tbpSoon.Text = "近く"
        Me.tipMain.SetToolTip(Me.tbpSoon, "近日中の予定")
        Me.tbpSoon.UseVisualStyleBackColor = True
        '
        'dgvSoon
        '
        Me.dgvSoon.AllowUserToAddRows = False
        Me.dgvSoon.AllowUserToDeleteRows = False
        Me.dgvSoon.AllowUserToResizeRows = False
        Me.dgvSoon.BackgroundColor = System.Drawing.Color.White
        Me.dgvSoon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSoon.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvSoon.ColumnHeadersHeight = 22
        Me.dgvSoon.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSoon.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_soon, Me.Category_soon, Me.Title_soon, Me.FromD_soon, Me.FromT_soon, Me.ToD_soon, Me.ToT_soon})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle40.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSoon.DefaultCellStyle = DataGridViewCellStyle40
        Me.dgvSoon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSoon.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSoon.Location = New System.Drawing.Point(3, 3)
        Me.dgvSoon.MultiSelect = False
        Me.dgvSoon.Name = "dgvSoon"
        Me.dgvSoon.ReadOnly = True
        Me.dgvSoon.RowHeadersVisible = False
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.Transparent
        Me.dgvSoon.RowsDefaultCellStyle = DataGridViewCellStyle41
        Me.dgvSoon.RowTemplate.Height = 21
        Me.dgvSoon.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSoon.Size = New System.Drawing.Size(464, 196)
        Me.dgvSoon.TabIndex = 1
        Me.tipMain.SetToolTip(Me.dgvSoon, "今日の予定")
        '
        'ID_soon
        '
        Me.ID_soon.DataPropertyName = "ID"
        Me.ID_soon.HeaderText = "ID"
        Me.ID_soon.Name = "ID_soon"
        Me.ID_soon.ReadOnly = True
        Me.ID_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_soon.Visible = False
        '
        'Category_soon
        '
        Me.Category_soon.DataPropertyName = "Category"
        Me.Category_soon.HeaderText = "分類色"
        Me.Category_soon.Name = "Category_soon"
        Me.Category_soon.ReadOnly = True
        Me.Category_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category_soon.Visible = False
        '
        'Title_soon
        '
        Me.Title_soon.DataPropertyName = "Title"
        Me.Title_soon.HeaderText = "タイトル"
        Me.Title_soon.Name = "Title_soon"
        Me.Title_soon.ReadOnly = True
        Me.Title_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title_soon.Width = 160
        '
        'FromD_soon
        '
        Me.FromD_soon.DataPropertyName = "FromD"
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.FromD_soon.DefaultCellStyle = DataGridViewCellStyle12
        Me.FromD_soon.HeaderText = "開始日"
        Me.FromD_soon.Name = "FromD_soon"
        Me.FromD_soon.ReadOnly = True
        Me.FromD_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromD_soon.Width = 90
        '
        'FromT_soon
        '
        Me.FromT_soon.DataPropertyName = "FromT"
        DataGridViewCellStyle13.Format = "t"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.FromT_soon.DefaultCellStyle = DataGridViewCellStyle13
        Me.FromT_soon.HeaderText = "開始時"
        Me.FromT_soon.Name = "FromT_soon"
        Me.FromT_soon.ReadOnly = True
        Me.FromT_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromT_soon.Width = 60
        '
        'ToD_soon
        '
        Me.ToD_soon.DataPropertyName = "ToD"
        DataGridViewCellStyle14.Format = "d"
        Me.ToD_soon.DefaultCellStyle = DataGridViewCellStyle14
        Me.ToD_soon.HeaderText = "終了日"
        Me.ToD_soon.Name = "ToD_soon"
        Me.ToD_soon.ReadOnly = True
        Me.ToD_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToD_soon.Width = 90
        '
        'ToT_soon
        '
        Me.ToT_soon.DataPropertyName = "ToT"
        DataGridViewCellStyle15.Format = "t"
        Me.ToT_soon.DefaultCellStyle = DataGridViewCellStyle15
        Me.ToT_soon.HeaderText = "終了時"
        Me.ToT_soon.Name = "ToT_soon"
        Me.ToT_soon.ReadOnly = True
        Me.ToT_soon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToT_soon.Width = 60
        '
        'tbpSomeday
        '
        Me.tbpSomeday.Controls.Add(Me.dgvSomeday)
        Me.tbpSomeday.Location = New System.Drawing.Point(4, 27)
        Me.tbpSomeday.Name = "tbpSomeday"
        Me.tbpSomeday.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSomeday.Size = New System.Drawing.Size(470, 202)
        Me.tbpSomeday.TabIndex = 3
        Me.tbpSomeday.Text = "いつか"
        Me.tipMain.SetToolTip(Me.tbpSomeday, "将来の予定")
        Me.tbpSomeday.UseVisualStyleBackColor = True
        '
        'dgvSomeday
        '
        Me.dgvSomeday.AllowUserToAddRows = False
        Me.dgvSomeday.AllowUserToDeleteRows = False
        Me.dgvSomeday.AllowUserToResizeRows = False
        Me.dgvSomeday.BackgroundColor = System.Drawing.Color.White
        Me.dgvSomeday.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSomeday.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvSomeday.ColumnHeadersHeight = 22
        Me.dgvSomeday.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSomeday.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_Smd, Me.Category_Smd, Me.Title_Smd, Me.FromD_Smd, Me.FromT_Smd, Me.ToD_Smd, Me.ToT_Smd})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSomeday.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvSomeday.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSomeday.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSomeday.Location = New System.Drawing.Point(3, 3)
        Me.dgvSomeday.MultiSelect = False
        Me.dgvSomeday.Name = "dgvSomeday"
        Me.dgvSomeday.ReadOnly = True
        Me.dgvSomeday.RowHeadersVisible = False
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Transparent
        Me.dgvSomeday.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSomeday.RowTemplate.Height = 21
        Me.dgvSomeday.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSomeday.Size = New System.Drawing.Size(464, 196)
        Me.dgvSomeday.TabIndex = 1
        Me.tipMain.SetToolTip(Me.dgvSomeday, "今日の予定")
        '
        'ID_Smd
        '
        Me.ID_Smd.DataPropertyName = "ID"
        Me.ID_Smd.HeaderText = "ID"
        Me.ID_Smd.Name = "ID_Smd"
        Me.ID_Smd.ReadOnly = True
        Me.ID_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_Smd.Visible = False
        '
        'Category_Smd
        '
        Me.Category_Smd.DataPropertyName = "Category"
        Me.Category_Smd.HeaderText = "分類色"
        Me.Category_Smd.Name = "Category_Smd"
        Me.Category_Smd.ReadOnly = True
        Me.Category_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category_Smd.Visible = False
        '
        'Title_Smd
        '
        Me.Title_Smd.DataPropertyName = "Title"
        Me.Title_Smd.HeaderText = "タイトル"
        Me.Title_Smd.Name = "Title_Smd"
        Me.Title_Smd.ReadOnly = True
        Me.Title_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title_Smd.Width = 160
        '
        'FromD_Smd
        '
        Me.FromD_Smd.DataPropertyName = "FromD"
        DataGridViewCellStyle42.Format = "d"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.FromD_Smd.DefaultCellStyle = DataGridViewCellStyle42
        Me.FromD_Smd.HeaderText = "開始日"
        Me.FromD_Smd.Name = "FromD_Smd"
        Me.FromD_Smd.ReadOnly = True
        Me.FromD_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromD_Smd.Width = 90
        '
        'FromT_Smd
        '
        Me.FromT_Smd.DataPropertyName = "FromT"
        DataGridViewCellStyle43.Format = "t"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.FromT_Smd.DefaultCellStyle = DataGridViewCellStyle43
        Me.FromT_Smd.HeaderText = "開始時"
        Me.FromT_Smd.Name = "FromT_Smd"
        Me.FromT_Smd.ReadOnly = True
        Me.FromT_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromT_Smd.Width = 60
        '
        'ToD_Smd
        '
        Me.ToD_Smd.DataPropertyName = "ToD"
        DataGridViewCellStyle26.Format = "d"
        Me.ToD_Smd.DefaultCellStyle = DataGridViewCellStyle26
        Me.ToD_Smd.HeaderText = "終了日"
        Me.ToD_Smd.Name = "ToD_Smd"
        Me.ToD_Smd.ReadOnly = True
        Me.ToD_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToD_Smd.Width = 90
        '
        'ToT_Smd
        '
        Me.ToT_Smd.DataPropertyName = "ToT"
        DataGridViewCellStyle27.Format = "t"
        Me.ToT_Smd.DefaultCellStyle = DataGridViewCellStyle27
        Me.ToT_Smd.HeaderText = "終了時"
        Me.ToT_Smd.Name = "ToT_Smd"
        Me.ToT_Smd.ReadOnly = True
        Me.ToT_Smd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToT_Smd.Width = 60
        '
        'tbpLeft
        '
        Me.tbpLeft.Controls.Add(Me.dgvLeft)
        Me.tbpLeft.Location = New System.Drawing.Point(4, 27)
        Me.tbpLeft.Name = "tbpLeft"
        Me.tbpLeft.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpLeft.Size = New System.Drawing.Size(470, 202)
        Me.tbpLeft.TabIndex = 4
        Me.tbpLeft.Text = "やり残し"
        Me.tipMain.SetToolTip(Me.tbpLeft, "期限を過ぎた予定")
        Me.tbpLeft.UseVisualStyleBackColor = True
        '
        'dgvLeft
        '
        Me.dgvLeft.AllowUserToAddRows = False
        Me.dgvLeft.AllowUserToDeleteRows = False
        Me.dgvLeft.AllowUserToResizeRows = False
        Me.dgvLeft.BackgroundColor = System.Drawing.Color.White
        Me.dgvLeft.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvLeft.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvLeft.ColumnHeadersHeight = 22
        Me.dgvLeft.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvLeft.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_left, Me.Category_left, Me.Title_left, Me.FromD_left, Me.FromT_left, Me.ToD_left, Me.ToT_left})
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle44.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvLeft.DefaultCellStyle = DataGridViewCellStyle44
        Me.dgvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLeft.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvLeft.Location = New System.Drawing.Point(3, 3)
        Me.dgvLeft.MultiSelect = False
        Me.dgvLeft.Name = "dgvLeft"
        Me.dgvLeft.ReadOnly = True
        Me.dgvLeft.RowHeadersVisible = False
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Transparent
        Me.dgvLeft.RowsDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvLeft.RowTemplate.Height = 21
        Me.dgvLeft.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLeft.Size = New System.Drawing.Size(464, 196)
        Me.dgvLeft.TabIndex = 1
        Me.tipMain.SetToolTip(Me.dgvLeft, "今日の予定")
        '
        'ID_left
        '
        Me.ID_left.DataPropertyName = "ID"
        Me.ID_left.HeaderText = "ID"
        Me.ID_left.Name = "ID_left"
        Me.ID_left.ReadOnly = True
        Me.ID_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_left.Visible = False
        '
        'Category_left
        '
        Me.Category_left.DataPropertyName = "Category"
        Me.Category_left.HeaderText = "分類色"
        Me.Category_left.Name = "Category_left"
        Me.Category_left.ReadOnly = True
        Me.Category_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category_left.Visible = False
        '
        'Title_left
        '
        Me.Title_left.DataPropertyName = "Title"
        Me.Title_left.HeaderText = "タイトル"
        Me.Title_left.Name = "Title_left"
        Me.Title_left.ReadOnly = True
        Me.Title_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title_left.Width = 160
        '
        'FromD_left
        '
        Me.FromD_left.DataPropertyName = "FromD"
        DataGridViewCellStyle36.Format = "d"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.FromD_left.DefaultCellStyle = DataGridViewCellStyle36
        Me.FromD_left.HeaderText = "開始日"
        Me.FromD_left.Name = "FromD_left"
        Me.FromD_left.ReadOnly = True
        Me.FromD_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromD_left.Width = 90
        '
        'FromT_left
        '
        Me.FromT_left.DataPropertyName = "FromT"
        DataGridViewCellStyle37.Format = "t"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.FromT_left.DefaultCellStyle = DataGridViewCellStyle37
        Me.FromT_left.HeaderText = "開始時"
        Me.FromT_left.Name = "FromT_left"
        Me.FromT_left.ReadOnly = True
        Me.FromT_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromT_left.Width = 60
        '
        'ToD_left
        '
        Me.ToD_left.DataPropertyName = "ToD"
        DataGridViewCellStyle38.Format = "d"
        Me.ToD_left.DefaultCellStyle = DataGridViewCellStyle38
        Me.ToD_left.HeaderText = "終了日"
        Me.ToD_left.Name = "ToD_left"
        Me.ToD_left.ReadOnly = True
        Me.ToD_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToD_left.Width = 90
        '
        'ToT_left
        '
        Me.ToT_left.DataPropertyName = "ToT"
        DataGridViewCellStyle39.Format = "t"
        Me.ToT_left.DefaultCellStyle = DataGridViewCellStyle39
        Me.ToT_left.HeaderText = "終了時"
        Me.ToT_left.Name = "ToT_left"
        Me.ToT_left.ReadOnly = True
        Me.ToT_left.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToT_left.Width = 60
        '
        'tbpAll
        '
        Me.tbpAll.Controls.Add(Me.dgvAll)
        Me.tbpAll.Location = New System.Drawing.Point(4, 27)
        Me.tbpAll.Name = "tbpAll"
        Me.tbpAll.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpAll.Size = New System.Drawing.Size(470, 202)
        Me.tbpAll.TabIndex = 5
        Me.tbpAll.Text = "すべて"
        Me.tipMain.SetToolTip(Me.tbpAll, "すべての予定")
        Me.tbpAll.UseVisualStyleBackColor = True
        '
        'dgvAll
        '
        Me.dgvAll.AllowUserToAddRows = False
        Me.dgvAll.AllowUserToDeleteRows = False
        Me.dgvAll.AllowUserToResizeRows = False
        Me.dgvAll.BackgroundColor = System.Drawing.Color.White
        Me.dgvAll.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAll.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvAll.ColumnHeadersHeight = 22
        Me.dgvAll.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvAll.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_all, Me.Category_all, Me.Title_all, Me.FromD_all, Me.FromT_all, Me.ToD_all, Me.ToT_all})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAll.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgvAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAll.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAll.Location = New System.Drawing.Point(3, 3)
        Me.dgvAll.MultiSelect = False
        Me.dgvAll.Name = "dgvAll"
        Me.dgvAll.ReadOnly = True
        Me.dgvAll.RowHeadersVisible = False
        Me.dgvAll.RowTemplate.Height = 21
        Me.dgvAll.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAll.Size = New System.Drawing.Size(464, 196)
        Me.dgvAll.TabIndex = 1
        Me.tipMain.SetToolTip(Me.dgvAll, "今日の予定")
        '
        'ID_all
        '
        Me.ID_all.DataPropertyName = "ID"
        Me.ID_all.HeaderText = "ID"
        Me.ID_all.Name = "ID_all"
        Me.ID_all.ReadOnly = True
        Me.ID_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_all.Visible = False
        '
        'Category_all
        '
        Me.Category_all.DataPropertyName = "Category"
        Me.Category_all.HeaderText = "分類色"
        Me.Category_all.Name = "Category_all"
        Me.Category_all.ReadOnly = True
        Me.Category_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Category_all.Visible = False
        '
        'Title_all
        '
        Me.Title_all.DataPropertyName = "Title"
        Me.Title_all.HeaderText = "タイトル"
        Me.Title_all.Name = "Title_all"
        Me.Title_all.ReadOnly = True
        Me.Title_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Title_all.Width = 160
        '
        'FromD_all
        '
        Me.FromD_all.DataPropertyName = "FromD"
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.FromD_all.DefaultCellStyle = DataGridViewCellStyle10
        Me.FromD_all.HeaderText = "開始日"
        Me.FromD_all.Name = "FromD_all"
        Me.FromD_all.ReadOnly = True
        Me.FromD_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromD_all.Width = 90
        '
        'FromT_all
        '
        Me.FromT_all.DataPropertyName = "FromT"
        DataGridViewCellStyle28.Format = "t"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.FromT_all.DefaultCellStyle = DataGridViewCellStyle28
        Me.FromT_all.HeaderText = "開始時"
        Me.FromT_all.Name = "FromT_all"
        Me.FromT_all.ReadOnly = True
        Me.FromT_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FromT_all.Width = 60
        '
        'ToD_all
        '
        Me.ToD_all.DataPropertyName = "ToD"
        DataGridViewCellStyle29.Format = "d"
        Me.ToD_all.DefaultCellStyle = DataGridViewCellStyle29
        Me.ToD_all.HeaderText = "終了日"
        Me.ToD_all.Name = "ToD_all"
        Me.ToD_all.ReadOnly = True
        Me.ToD_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToD_all.Width = 90
        '
        'ToT_all
        '
        Me.ToT_all.DataPropertyName = "ToT"
        DataGridViewCellStyle30.Format = "t"
        Me.ToT_all.DefaultCellStyle = DataGridViewCellStyle30
        Me.ToT_all.HeaderText = "終了時"
        Me.ToT_all.Name = "ToT_all"
        Me.ToT_all.ReadOnly = True
        Me.ToT_all.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ToT_all.Width = 60
        '
        'lblDragHandle
        '
        Me.lblDragHandle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDragHandle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDragHandle.Image = CType(resources.GetObject("lblDragHandle.Image"), System.Drawing.Image)
        Me.lblDragHandle.Location = New System.Drawing.Point(467, 7)
        Me.lblDragHandle.Name = "lblDragHandle"
        Me.lblDragHandle.Size = New System.Drawing.Size(22, 20)
        Me.lblDragHandle.TabIndex = 3
        Me.lblDragHandle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tipMain.SetToolTip(Me.lblDragHandle, "ドラッグハンドル")
        '
        'lblStretch
        '
        Me.lblStretch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStretch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStretch.Image = CType(resources.GetObject("lblStretch.Image"), System.Drawing.Image)
        Me.lblStretch.Location = New System.Drawing.Point(439, 7)
        Me.lblStretch.Name = "lblStretch"
        Me.lblStretch.Size = New System.Drawing.Size(22, 20)
        Me.lblStretch.TabIndex = 6
        Me.lblStretch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tipMain.SetToolTip(Me.lblStretch, "おりたたみ")
        '
        'lblHelp
        '
        Me.lblHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHelp.Image = CType(resources.GetObject("lblHelp.Image"), System.Drawing.Image)
        Me.lblHelp.Location = New System.Drawing.Point(411, 7)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(22, 20)
        Me.lblHelp.TabIndex = 7
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tipMain.SetToolTip(Me.lblHelp, "ヘルプ")
        '
        'tmrMain
        '
        Me.tmrMain.Interval = 1000
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(393, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "ToDo"
        '
        'lblNow
        '
        Me.lblNow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblNow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNow.Location = New System.Drawing.Point(267, 7)
        Me.lblNow.Name = "lblNow"
        Me.lblNow.Size = New System.Drawing.Size(138, 20)
        Me.lblNow.TabIndex = 5
        Me.lblNow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ctmDGV
        '
        Me.ctmDGV.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mniEdit, Me.mniDelete})
        Me.ctmDGV.Name = "ctmDGV"
        Me.ctmDGV.Size = New System.Drawing.Size(176, 70)
        '
        'mniEdit
        '
        Me.mniEdit.Image = CType(resources.GetObject("mniEdit.Image"), System.Drawing.Image)
        Me.mniEdit.Name = "mniEdit"
        Me.mniEdit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mniEdit.Size = New System.Drawing.Size(175, 22)
        Me.mniEdit.Text = "編集(&E)..."
        '
        'mniDelete
        '
        Me.mniDelete.Image = CType(resources.GetObject("mniDelete.Image"), System.Drawing.Image)
        Me.mniDelete.Name = "mniDelete"
        Me.mniDelete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.mniDelete.Size = New System.Drawing.Size(175, 22)
        Me.mniDelete.Text = "削除(&D)"
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(499, 275)
        Me.ContextMenuStrip = Me.ctmMain
        Me.ControlBox = False
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lblStretch)
        Me.Controls.Add(Me.lblNow)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDragHandle)
        Me.Controls.Add(Me.tbcMain)
        Me.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Opacity = 0.85R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "ToDo"
        Me.ctmMain.ResumeLayout(False)
        Me.tbcMain.ResumeLayout(False)
        Me.tbpToday.ResumeLayout(False)
        CType(Me.dgvToday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpTomorrow.ResumeLayout(False)
        CType(Me.dgvTomorrow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpSoon.ResumeLayout(False)
        CType(Me.dgvSoon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpSomeday.ResumeLayout(False)
        CType(Me.dgvSomeday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpLeft.ResumeLayout(False)
        CType(Me.dgvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpAll.ResumeLayout(False)
        CType(Me.dgvAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctmDGV.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ctmMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mniQuit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbcMain As System.Windows.Forms.TabControl
    Friend WithEvents tbpToday As System.Windows.Forms.TabPage
    Friend WithEvents tbpTomorrow As System.Windows.Forms.TabPage
    Friend WithEvents lblDragHandle As System.Windows.Forms.Label
    Friend WithEvents tipMain As System.Windows.Forms.ToolTip
    Friend WithEvents tbpSoon As System.Windows.Forms.TabPage
    Friend WithEvents tbpSomeday As System.Windows.Forms.TabPage
    Friend WithEvents tbpLeft As System.Windows.Forms.TabPage
    Friend WithEvents tbpAll As System.Windows.Forms.TabPage
    Friend WithEvents mniNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvToday As System.Windows.Forms.DataGridView
    Friend WithEvents tmrMain As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblNow As System.Windows.Forms.Label
    Friend WithEvents dgvTomorrow As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSoon As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSomeday As System.Windows.Forms.DataGridView
    Friend WithEvents dgvLeft As System.Windows.Forms.DataGridView
    Friend WithEvents dgvAll As System.Windows.Forms.DataGridView
    Friend WithEvents ID_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromD_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromT_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToD_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToT_tdy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromD_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromT_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToD_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToT_tmr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromD_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromT_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToD_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToT_soon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromD_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromT_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToD_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToT_Smd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromD_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromT_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToD_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToT_left As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromD_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromT_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToD_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToT_all As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ctmDGV As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mniEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mniDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblStretch As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.Label
End Class
