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
        Me.lblYear = New System.Windows.Forms.Label()
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblDay65 = New System.Windows.Forms.Label()
        Me.lblDay55 = New System.Windows.Forms.Label()
        Me.lblDay45 = New System.Windows.Forms.Label()
        Me.lblDay35 = New System.Windows.Forms.Label()
        Me.lblDay25 = New System.Windows.Forms.Label()
        Me.lblDay15 = New System.Windows.Forms.Label()
        Me.lblDay05 = New System.Windows.Forms.Label()
        Me.lblDay64 = New System.Windows.Forms.Label()
        Me.lblDay54 = New System.Windows.Forms.Label()
        Me.lblDay44 = New System.Windows.Forms.Label()
        Me.lblDay34 = New System.Windows.Forms.Label()
        Me.lblDay24 = New System.Windows.Forms.Label()
        Me.lblDay14 = New System.Windows.Forms.Label()
        Me.lblDay04 = New System.Windows.Forms.Label()
        Me.lblDay63 = New System.Windows.Forms.Label()
        Me.lblDay53 = New System.Windows.Forms.Label()
        Me.lblDay43 = New System.Windows.Forms.Label()
        Me.lblDay33 = New System.Windows.Forms.Label()
        Me.lblDay23 = New System.Windows.Forms.Label()
        Me.lblDay13 = New System.Windows.Forms.Label()
        Me.lblDay03 = New System.Windows.Forms.Label()
        Me.lblDay62 = New System.Windows.Forms.Label()
        Me.lblDay52 = New System.Windows.Forms.Label()
        Me.lblDay42 = New System.Windows.Forms.Label()
        Me.lblDay32 = New System.Windows.Forms.Label()
        Me.lblDay22 = New System.Windows.Forms.Label()
        Me.lblDay12 = New System.Windows.Forms.Label()
        Me.lblDay02 = New System.Windows.Forms.Label()
        Me.lblDay61 = New System.Windows.Forms.Label()
        Me.lblDay51 = New System.Windows.Forms.Label()
        Me.lblDay41 = New System.Windows.Forms.Label()
        Me.lblDay31 = New System.Windows.Forms.Label()
        Me.lblDay21 = New System.Windows.Forms.Label()
        Me.lblDay11 = New System.Windows.Forms.Label()
        Me.lblDay01 = New System.Windows.Forms.Label()
        Me.lblDay60 = New System.Windows.Forms.Label()
        Me.lblDay50 = New System.Windows.Forms.Label()
        Me.lblDay40 = New System.Windows.Forms.Label()
        Me.lblDay30 = New System.Windows.Forms.Label()
        Me.lblDay20 = New System.Windows.Forms.Label()
        Me.lblDay10 = New System.Windows.Forms.Label()
        Me.lblDay00 = New System.Windows.Forms.Label()
        Me.lblSat = New System.Windows.Forms.Label()
        Me.lblFri = New System.Windows.Forms.Label()
        Me.lblThu = New System.Windows.Forms.Label()
        Me.lblWed = New System.Windows.Forms.Label()
        Me.lblTue = New System.Windows.Forms.Label()
        Me.lblMon = New System.Windows.Forms.Label()
        Me.lblSun = New System.Windows.Forms.Label()
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.tipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblDragHandle = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblYear
        '
        Me.lblYear.BackColor = System.Drawing.Color.White
        Me.lblYear.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYear.Location = New System.Drawing.Point(102, 9)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(76, 24)
        Me.lblYear.TabIndex = 0
        Me.lblYear.Text = "2015年"
        Me.lblYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonth
        '
        Me.lblMonth.BackColor = System.Drawing.Color.White
        Me.lblMonth.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(184, 9)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(53, 24)
        Me.lblMonth.TabIndex = 1
        Me.lblMonth.Text = "4月"
        Me.lblMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay65, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay55, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay45, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay35, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay25, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay15, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay05, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay64, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay54, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay44, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay34, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay24, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay14, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay04, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay63, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay53, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay43, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay33, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay23, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay13, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay03, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay62, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay52, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay42, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay32, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay22, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay12, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay02, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay61, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay51, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay41, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay31, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay21, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay11, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay01, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay60, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay50, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay40, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay30, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay20, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay10, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDay00, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSat, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFri, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblThu, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWed, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTue, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMon, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSun, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 36)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(315, 210)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'lblDay65
        '
        Me.lblDay65.BackColor = System.Drawing.Color.Transparent
        Me.lblDay65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay65.ForeColor = System.Drawing.Color.Blue
        Me.lblDay65.Location = New System.Drawing.Point(270, 180)
        Me.lblDay65.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay65.Name = "lblDay65"
        Me.lblDay65.Size = New System.Drawing.Size(45, 30)
        Me.lblDay65.TabIndex = 20
        Me.lblDay65.Text = "0"
        Me.lblDay65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay55
        '
        Me.lblDay55.BackColor = System.Drawing.Color.Transparent
        Me.lblDay55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay55.ForeColor = System.Drawing.Color.Black
        Me.lblDay55.Location = New System.Drawing.Point(225, 180)
        Me.lblDay55.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay55.Name = "lblDay55"
        Me.lblDay55.Size = New System.Drawing.Size(45, 30)
        Me.lblDay55.TabIndex = 19
        Me.lblDay55.Text = "0"
        Me.lblDay55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay45
        '
        Me.lblDay45.BackColor = System.Drawing.Color.Transparent
        Me.lblDay45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay45.ForeColor = System.Drawing.Color.Black
        Me.lblDay45.Location = New System.Drawing.Point(180, 180)
        Me.lblDay45.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay45.Name = "lblDay45"
        Me.lblDay45.Size = New System.Drawing.Size(45, 30)
        Me.lblDay45.TabIndex = 18
        Me.lblDay45.Text = "0"
        Me.lblDay45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay35
        '
        Me.lblDay35.BackColor = System.Drawing.Color.Transparent
        Me.lblDay35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay35.ForeColor = System.Drawing.Color.Black
        Me.lblDay35.Location = New System.Drawing.Point(135, 180)
        Me.lblDay35.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay35.Name = "lblDay35"
        Me.lblDay35.Size = New System.Drawing.Size(45, 30)
        Me.lblDay35.TabIndex = 17
        Me.lblDay35.Text = "0"
        Me.lblDay35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay25
        '
        Me.lblDay25.BackColor = System.Drawing.Color.Transparent
        Me.lblDay25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay25.ForeColor = System.Drawing.Color.Black
        Me.lblDay25.Location = New System.Drawing.Point(90, 180)
        Me.lblDay25.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay25.Name = "lblDay25"
        Me.lblDay25.Size = New System.Drawing.Size(45, 30)
        Me.lblDay25.TabIndex = 16
        Me.lblDay25.Text = "0"
        Me.lblDay25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay15
        '
        Me.lblDay15.BackColor = System.Drawing.Color.Transparent
        Me.lblDay15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay15.ForeColor = System.Drawing.Color.Black
        Me.lblDay15.Location = New System.Drawing.Point(45, 180)
        Me.lblDay15.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay15.Name = "lblDay15"
        Me.lblDay15.Size = New System.Drawing.Size(45, 30)
        Me.lblDay15.TabIndex = 15
        Me.lblDay15.Text = "0"
        Me.lblDay15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay05
        '
        Me.lblDay05.BackColor = System.Drawing.Color.Transparent
        Me.lblDay05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay05.ForeColor = System.Drawing.Color.Red
        Me.lblDay05.Location = New System.Drawing.Point(0, 180)
        Me.lblDay05.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay05.Name = "lblDay05"
        Me.lblDay05.Size = New System.Drawing.Size(45, 30)
        Me.lblDay05.TabIndex = 14
        Me.lblDay05.Text = "0"
        Me.lblDay05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay64
        '
        Me.lblDay64.BackColor = System.Drawing.Color.Transparent
        Me.lblDay64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay64.ForeColor = System.Drawing.Color.Blue
        Me.lblDay64.Location = New System.Drawing.Point(270, 150)
        Me.lblDay64.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay64.Name = "lblDay64"
        Me.lblDay64.Size = New System.Drawing.Size(45, 30)
        Me.lblDay64.TabIndex = 20
        Me.lblDay64.Text = "0"
        Me.lblDay64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay54
        '
        Me.lblDay54.BackColor = System.Drawing.Color.Transparent
        Me.lblDay54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay54.ForeColor = System.Drawing.Color.Black
        Me.lblDay54.Location = New System.Drawing.Point(225, 150)
        Me.lblDay54.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay54.Name = "lblDay54"
        Me.lblDay54.Size = New System.Drawing.Size(45, 30)
        Me.lblDay54.TabIndex = 19
        Me.lblDay54.Text = "0"
        Me.lblDay54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay44
        '
        Me.lblDay44.BackColor = System.Drawing.Color.Transparent
        Me.lblDay44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay44.ForeColor = System.Drawing.Color.Black
        Me.lblDay44.Location = New System.Drawing.Point(180, 150)
        Me.lblDay44.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay44.Name = "lblDay44"
        Me.lblDay44.Size = New System.Drawing.Size(45, 30)
        Me.lblDay44.TabIndex = 18
        Me.lblDay44.Text = "0"
        Me.lblDay44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay34
        '
        Me.lblDay34.BackColor = System.Drawing.Color.Transparent
        Me.lblDay34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay34.ForeColor = System.Drawing.Color.Black
        Me.lblDay34.Location = New System.Drawing.Point(135, 150)
        Me.lblDay34.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay34.Name = "lblDay34"
        Me.lblDay34.Size = New System.Drawing.Size(45, 30)
        Me.lblDay34.TabIndex = 17
        Me.lblDay34.Text = "0"
        Me.lblDay34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay24
        '
        Me.lblDay24.BackColor = System.Drawing.Color.Transparent
        Me.lblDay24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay24.ForeColor = System.Drawing.Color.Black
        Me.lblDay24.Location = New System.Drawing.Point(90, 150)
        Me.lblDay24.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay24.Name = "lblDay24"
        Me.lblDay24.Size = New System.Drawing.Size(45, 30)
        Me.lblDay24.TabIndex = 16
        Me.lblDay24.Text = "0"
        Me.lblDay24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay14
        '
        Me.lblDay14.BackColor = System.Drawing.Color.Transparent
        Me.lblDay14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay14.ForeColor = System.Drawing.Color.Black
        Me.lblDay14.Location = New System.Drawing.Point(45, 150)
        Me.lblDay14.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay14.Name = "lblDay14"
        Me.lblDay14.Size = New System.Drawing.Size(45, 30)
        Me.lblDay14.TabIndex = 15
        Me.lblDay14.Text = "0"
        Me.lblDay14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay04
        '
        Me.lblDay04.BackColor = System.Drawing.Color.Transparent
        Me.lblDay04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay04.ForeColor = System.Drawing.Color.Red
        Me.lblDay04.Location = New System.Drawing.Point(0, 150)
        Me.lblDay04.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay04.Name = "lblDay04"
        Me.lblDay04.Size = New System.Drawing.Size(45, 30)
        Me.lblDay04.TabIndex = 14
        Me.lblDay04.Text = "0"
        Me.lblDay04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay63
        '
        Me.lblDay63.BackColor = System.Drawing.Color.Transparent
        Me.lblDay63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay63.ForeColor = System.Drawing.Color.Blue
        Me.lblDay63.Location = New System.Drawing.Point(270, 120)
        Me.lblDay63.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay63.Name = "lblDay63"
        Me.lblDay63.Size = New System.Drawing.Size(45, 30)
        Me.lblDay63.TabIndex = 20
        Me.lblDay63.Text = "0"
        Me.lblDay63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay53
        '
        Me.lblDay53.BackColor = System.Drawing.Color.Transparent
        Me.lblDay53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay53.ForeColor = System.Drawing.Color.Black
        Me.lblDay53.Location = New System.Drawing.Point(225, 120)
        Me.lblDay53.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay53.Name = "lblDay53"
        Me.lblDay53.Size = New System.Drawing.Size(45, 30)
        Me.lblDay53.TabIndex = 19
        Me.lblDay53.Text = "0"
        Me.lblDay53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay43
        '
        Me.lblDay43.BackColor = System.Drawing.Color.Transparent
        Me.lblDay43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay43.ForeColor = System.Drawing.Color.Black
        Me.lblDay43.Location = New System.Drawing.Point(180, 120)
        Me.lblDay43.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay43.Name = "lblDay43"
        Me.lblDay43.Size = New System.Drawing.Size(45, 30)
        Me.lblDay43.TabIndex = 18
        Me.lblDay43.Text = "0"
        Me.lblDay43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay33
        '
        Me.lblDay33.BackColor = System.Drawing.Color.Transparent
        Me.lblDay33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay33.ForeColor = System.Drawing.Color.Black
        Me.lblDay33.Location = New System.Drawing.Point(135, 120)
        Me.lblDay33.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay33.Name = "lblDay33"
        Me.lblDay33.Size = New System.Drawing.Size(45, 30)
        Me.lblDay33.TabIndex = 17
        Me.lblDay33.Text = "0"
        Me.lblDay33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay23
        '
        Me.lblDay23.BackColor = System.Drawing.Color.Transparent
        Me.lblDay23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay23.ForeColor = System.Drawing.Color.Black
        Me.lblDay23.Location = New System.Drawing.Point(90, 120)
        Me.lblDay23.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay23.Name = "lblDay23"
        Me.lblDay23.Size = New System.Drawing.Size(45, 30)
        Me.lblDay23.TabIndex = 16
        Me.lblDay23.Text = "0"
        Me.lblDay23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay13
        '
        Me.lblDay13.BackColor = System.Drawing.Color.Transparent
        Me.lblDay13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay13.ForeColor = System.Drawing.Color.Black
        Me.lblDay13.Location = New System.Drawing.Point(45, 120)
        Me.lblDay13.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay13.Name = "lblDay13"
        Me.lblDay13.Size = New System.Drawing.Size(45, 30)
        Me.lblDay13.TabIndex = 15
        Me.lblDay13.Text = "0"
        Me.lblDay13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay03
        '
        Me.lblDay03.BackColor = System.Drawing.Color.Transparent
        Me.lblDay03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay03.ForeColor = System.Drawing.Color.Red
        Me.lblDay03.Location = New System.Drawing.Point(0, 120)
        Me.lblDay03.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay03.Name = "lblDay03"
        Me.lblDay03.Size = New System.Drawing.Size(45, 30)
        Me.lblDay03.TabIndex = 14
        Me.lblDay03.Text = "0"
        Me.lblDay03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay62
        '
        Me.lblDay62.BackColor = System.Drawing.Color.Transparent
        Me.lblDay62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay62.ForeColor = System.Drawing.Color.Blue
        Me.lblDay62.Location = New System.Drawing.Point(270, 90)
        Me.lblDay62.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay62.Name = "lblDay62"
        Me.lblDay62.Size = New System.Drawing.Size(45, 30)
        Me.lblDay62.TabIndex = 20
        Me.lblDay62.Text = "0"
        Me.lblDay62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay52
        '
        Me.lblDay52.BackColor = System.Drawing.Color.Transparent
        Me.lblDay52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay52.ForeColor = System.Drawing.Color.Black
        Me.lblDay52.Location = New System.Drawing.Point(225, 90)
        Me.lblDay52.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay52.Name = "lblDay52"
        Me.lblDay52.Size = New System.Drawing.Size(45, 30)
        Me.lblDay52.TabIndex = 19
        Me.lblDay52.Text = "0"
        Me.lblDay52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay42
        '
        Me.lblDay42.BackColor = System.Drawing.Color.Transparent
        Me.lblDay42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay42.ForeColor = System.Drawing.Color.Black
        Me.lblDay42.Location = New System.Drawing.Point(180, 90)
        Me.lblDay42.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay42.Name = "lblDay42"
        Me.lblDay42.Size = New System.Drawing.Size(45, 30)
        Me.lblDay42.TabIndex = 18
        Me.lblDay42.Text = "0"
        Me.lblDay42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay32
        '
        Me.lblDay32.BackColor = System.Drawing.Color.Transparent
        Me.lblDay32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay32.ForeColor = System.Drawing.Color.Black
        Me.lblDay32.Location = New System.Drawing.Point(135, 90)
        Me.lblDay32.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay32.Name = "lblDay32"
        Me.lblDay32.Size = New System.Drawing.Size(45, 30)
        Me.lblDay32.TabIndex = 17
        Me.lblDay32.Text = "0"
        Me.lblDay32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay22
        '
        Me.lblDay22.BackColor = System.Drawing.Color.Transparent
        Me.lblDay22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay22.ForeColor = System.Drawing.Color.Black
        Me.lblDay22.Location = New System.Drawing.Point(90, 90)
        Me.lblDay22.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay22.Name = "lblDay22"
        Me.lblDay22.Size = New System.Drawing.Size(45, 30)
        Me.lblDay22.TabIndex = 16
        Me.lblDay22.Text = "0"
        Me.lblDay22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay12
        '
        Me.lblDay12.BackColor = System.Drawing.Color.Transparent
        Me.lblDay12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay12.ForeColor = System.Drawing.Color.Black
        Me.lblDay12.Location = New System.Drawing.Point(45, 90)
        Me.lblDay12.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay12.Name = "lblDay12"
        Me.lblDay12.Size = New System.Drawing.Size(45, 30)
        Me.lblDay12.TabIndex = 15
        Me.lblDay12.Text = "0"
        Me.lblDay12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay02
        '
        Me.lblDay02.BackColor = System.Drawing.Color.Transparent
        Me.lblDay02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay02.ForeColor = System.Drawing.Color.Red
        Me.lblDay02.Location = New System.Drawing.Point(0, 90)
        Me.lblDay02.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay02.Name = "lblDay02"
        Me.lblDay02.Size = New System.Drawing.Size(45, 30)
        Me.lblDay02.TabIndex = 14
        Me.lblDay02.Text = "0"
        Me.lblDay02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay61
        '
        Me.lblDay61.BackColor = System.Drawing.Color.Transparent
        Me.lblDay61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay61.ForeColor = System.Drawing.Color.Blue
        Me.lblDay61.Location = New System.Drawing.Point(270, 60)
        Me.lblDay61.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay61.Name = "lblDay61"
        Me.lblDay61.Size = New System.Drawing.Size(45, 30)
        Me.lblDay61.TabIndex = 20
        Me.lblDay61.Text = "0"
        Me.lblDay61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay51
        '
        Me.lblDay51.BackColor = System.Drawing.Color.Transparent
        Me.lblDay51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay51.ForeColor = System.Drawing.Color.Black
        Me.lblDay51.Location = New System.Drawing.Point(225, 60)
        Me.lblDay51.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay51.Name = "lblDay51"
        Me.lblDay51.Size = New System.Drawing.Size(45, 30)
        Me.lblDay51.TabIndex = 19
        Me.lblDay51.Text = "0"
        Me.lblDay51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay41
        '
        Me.lblDay41.BackColor = System.Drawing.Color.Transparent
        Me.lblDay41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay41.ForeColor = System.Drawing.Color.Black
        Me.lblDay41.Location = New System.Drawing.Point(180, 60)
        Me.lblDay41.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay41.Name = "lblDay41"
        Me.lblDay41.Size = New System.Drawing.Size(45, 30)
        Me.lblDay41.TabIndex = 18
        Me.lblDay41.Text = "0"
        Me.lblDay41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay31
        '
        Me.lblDay31.BackColor = System.Drawing.Color.Transparent
        Me.lblDay31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay31.ForeColor = System.Drawing.Color.Black
        Me.lblDay31.Location = New System.Drawing.Point(135, 60)
        Me.lblDay31.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay31.Name = "lblDay31"
        Me.lblDay31.Size = New System.Drawing.Size(45, 30)
        Me.lblDay31.TabIndex = 17
        Me.lblDay31.Text = "0"
        Me.lblDay31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay21
        '
        Me.lblDay21.BackColor = System.Drawing.Color.Transparent
        Me.lblDay21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay21.ForeColor = System.Drawing.Color.Black
        Me.lblDay21.Location = New System.Drawing.Point(90, 60)
        Me.lblDay21.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay21.Name = "lblDay21"
        Me.lblDay21.Size = New System.Drawing.Size(45, 30)
        Me.lblDay21.TabIndex = 16
        Me.lblDay21.Text = "0"
        Me.lblDay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay11
        '
        Me.lblDay11.BackColor = System.Drawing.Color.Transparent
        Me.lblDay11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay11.ForeColor = System.Drawing.Color.Black
        Me.lblDay11.Location = New System.Drawing.Point(45, 60)
        Me.lblDay11.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay11.Name = "lblDay11"
        Me.lblDay11.Size = New System.Drawing.Size(45, 30)
        Me.lblDay11.TabIndex = 15
        Me.lblDay11.Text = "0"
        Me.lblDay11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay01
        '
        Me.lblDay01.BackColor = System.Drawing.Color.Transparent
        Me.lblDay01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay01.ForeColor = System.Drawing.Color.Red
        Me.lblDay01.Location = New System.Drawing.Point(0, 60)
        Me.lblDay01.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay01.Name = "lblDay01"
        Me.lblDay01.Size = New System.Drawing.Size(45, 30)
        Me.lblDay01.TabIndex = 14
        Me.lblDay01.Text = "0"
        Me.lblDay01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay60
        '
        Me.lblDay60.BackColor = System.Drawing.Color.Transparent
        Me.lblDay60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay60.ForeColor = System.Drawing.Color.Blue
        Me.lblDay60.Location = New System.Drawing.Point(270, 30)
        Me.lblDay60.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay60.Name = "lblDay60"
        Me.lblDay60.Size = New System.Drawing.Size(45, 30)
        Me.lblDay60.TabIndex = 13
        Me.lblDay60.Text = "0"
        Me.lblDay60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay50
        '
        Me.lblDay50.BackColor = System.Drawing.Color.Transparent
        Me.lblDay50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay50.ForeColor = System.Drawing.Color.Black
        Me.lblDay50.Location = New System.Drawing.Point(225, 30)
        Me.lblDay50.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay50.Name = "lblDay50"
        Me.lblDay50.Size = New System.Drawing.Size(45, 30)
        Me.lblDay50.TabIndex = 12
        Me.lblDay50.Text = "0"
        Me.lblDay50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay40
        '
        Me.lblDay40.BackColor = System.Drawing.Color.Transparent
        Me.lblDay40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay40.ForeColor = System.Drawing.Color.Black
        Me.lblDay40.Location = New System.Drawing.Point(180, 30)
        Me.lblDay40.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay40.Name = "lblDay40"
        Me.lblDay40.Size = New System.Drawing.Size(45, 30)
        Me.lblDay40.TabIndex = 11
        Me.lblDay40.Text = "0"
        Me.lblDay40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay30
        '
        Me.lblDay30.BackColor = System.Drawing.Color.Transparent
        Me.lblDay30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay30.ForeColor = System.Drawing.Color.Black
        Me.lblDay30.Location = New System.Drawing.Point(135, 30)
        Me.lblDay30.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay30.Name = "lblDay30"
        Me.lblDay30.Size = New System.Drawing.Size(45, 30)
        Me.lblDay30.TabIndex = 10
        Me.lblDay30.Text = "0"
        Me.lblDay30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay20
        '
        Me.lblDay20.BackColor = System.Drawing.Color.Transparent
        Me.lblDay20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay20.ForeColor = System.Drawing.Color.Black
        Me.lblDay20.Location = New System.Drawing.Point(90, 30)
        Me.lblDay20.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay20.Name = "lblDay20"
        Me.lblDay20.Size = New System.Drawing.Size(45, 30)
        Me.lblDay20.TabIndex = 9
        Me.lblDay20.Text = "0"
        Me.lblDay20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay10
        '
        Me.lblDay10.BackColor = System.Drawing.Color.Transparent
        Me.lblDay10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay10.ForeColor = System.Drawing.Color.Black
        Me.lblDay10.Location = New System.Drawing.Point(45, 30)
        Me.lblDay10.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay10.Name = "lblDay10"
        Me.lblDay10.Size = New System.Drawing.Size(45, 30)
        Me.lblDay10.TabIndex = 8
        Me.lblDay10.Text = "0"
        Me.lblDay10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay00
        '
        Me.lblDay00.BackColor = System.Drawing.Color.Transparent
        Me.lblDay00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDay00.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay00.ForeColor = System.Drawing.Color.Red
        Me.lblDay00.Location = New System.Drawing.Point(0, 30)
        Me.lblDay00.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDay00.Name = "lblDay00"
        Me.lblDay00.Size = New System.Drawing.Size(45, 30)
        Me.lblDay00.TabIndex = 7
        Me.lblDay00.Text = "0"
        Me.lblDay00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSat
        '
        Me.lblSat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSat.ForeColor = System.Drawing.Color.Blue
        Me.lblSat.Location = New System.Drawing.Point(270, 0)
        Me.lblSat.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSat.Name = "lblSat"
        Me.lblSat.Size = New System.Drawing.Size(45, 30)
        Me.lblSat.TabIndex = 6
        Me.lblSat.Text = "Sat"
        Me.lblSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFri
        '
        Me.lblFri.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFri.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFri.ForeColor = System.Drawing.Color.Black
        Me.lblFri.Location = New System.Drawing.Point(225, 0)
        Me.lblFri.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFri.Name = "lblFri"
        Me.lblFri.Size = New System.Drawing.Size(45, 30)
        Me.lblFri.TabIndex = 5
        Me.lblFri.Text = "Fri"
        Me.lblFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThu
        '
        Me.lblThu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblThu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblThu.ForeColor = System.Drawing.Color.Black
        Me.lblThu.Location = New System.Drawing.Point(180, 0)
        Me.lblThu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblThu.Name = "lblThu"
        Me.lblThu.Size = New System.Drawing.Size(45, 30)
        Me.lblThu.TabIndex = 4
        Me.lblThu.Text = "Thu"
        Me.lblThu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWed
        '
        Me.lblWed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblWed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWed.ForeColor = System.Drawing.Color.Black
        Me.lblWed.Location = New System.Drawing.Point(135, 0)
        Me.lblWed.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWed.Name = "lblWed"
        Me.lblWed.Size = New System.Drawing.Size(45, 30)
        Me.lblWed.TabIndex = 3
        Me.lblWed.Text = "Wed"
        Me.lblWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTue
        '
        Me.lblTue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTue.ForeColor = System.Drawing.Color.Black
        Me.lblTue.Location = New System.Drawing.Point(90, 0)
        Me.lblTue.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTue.Name = "lblTue"
        Me.lblTue.Size = New System.Drawing.Size(45, 30)
        Me.lblTue.TabIndex = 2
        Me.lblTue.Text = "Tue"
        Me.lblTue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMon
        '
        Me.lblMon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMon.ForeColor = System.Drawing.Color.Black
        Me.lblMon.Location = New System.Drawing.Point(45, 0)
        Me.lblMon.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(45, 30)
        Me.lblMon.TabIndex = 1
        Me.lblMon.Text = "Mon"
        Me.lblMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSun
        '
        Me.lblSun.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSun.ForeColor = System.Drawing.Color.Red
        Me.lblSun.Location = New System.Drawing.Point(0, 0)
        Me.lblSun.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSun.Name = "lblSun"
        Me.lblSun.Size = New System.Drawing.Size(45, 30)
        Me.lblSun.TabIndex = 0
        Me.lblSun.Text = "Sun"
        Me.lblSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrMain
        '
        Me.tmrMain.Enabled = True
        Me.tmrMain.Interval = 30000
        '
        'lblDragHandle
        '
        Me.lblDragHandle.BackColor = System.Drawing.Color.White
        Me.lblDragHandle.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDragHandle.Location = New System.Drawing.Point(13, 8)
        Me.lblDragHandle.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDragHandle.Name = "lblDragHandle"
        Me.lblDragHandle.Size = New System.Drawing.Size(24, 24)
        Me.lblDragHandle.TabIndex = 3
        Me.lblDragHandle.Text = "≡"
        Me.lblDragHandle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tipMain.SetToolTip(Me.lblDragHandle, "ドラッグで移動")
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(339, 256)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblDragHandle)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.lblMonth)
        Me.Controls.Add(Me.lblYear)
        Me.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Opacity = 0.7R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblYear As Label
    Friend WithEvents lblMonth As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblSun As Label
    Friend WithEvents lblMon As Label
    Friend WithEvents lblSat As Label
    Friend WithEvents lblFri As Label
    Friend WithEvents lblThu As Label
    Friend WithEvents lblWed As Label
    Friend WithEvents lblTue As Label
    Friend WithEvents lblDay60 As Label
    Friend WithEvents lblDay50 As Label
    Friend WithEvents lblDay40 As Label
    Friend WithEvents lblDay30 As Label
    Friend WithEvents lblDay20 As Label
    Friend WithEvents lblDay10 As Label
    Friend WithEvents lblDay00 As Label
    Friend WithEvents lblDay61 As Label
    Friend WithEvents lblDay51 As Label
    Friend WithEvents lblDay41 As Label
    Friend WithEvents lblDay31 As Label
    Friend WithEvents lblDay21 As Label
    Friend WithEvents lblDay11 As Label
    Friend WithEvents lblDay01 As Label
    Friend WithEvents lblDay62 As Label
    Friend WithEvents lblDay52 As Label
    Friend WithEvents lblDay42 As Label
    Friend WithEvents lblDay32 As Label
    Friend WithEvents lblDay22 As Label
    Friend WithEvents lblDay12 As Label
    Friend WithEvents lblDay02 As Label
    Friend WithEvents lblDay63 As Label
    Friend WithEvents lblDay53 As Label
    Friend WithEvents lblDay43 As Label
    Friend WithEvents lblDay33 As Label
    Friend WithEvents lblDay23 As Label
    Friend WithEvents lblDay13 As Label
    Friend WithEvents lblDay03 As Label
    Friend WithEvents lblDay64 As Label
    Friend WithEvents lblDay54 As Label
    Friend WithEvents lblDay44 As Label
    Friend WithEvents lblDay34 As Label
    Friend WithEvents lblDay24 As Label
    Friend WithEvents lblDay14 As Label
    Friend WithEvents lblDay04 As Label
    Friend WithEvents lblDay65 As Label
    Friend WithEvents lblDay55 As Label
    Friend WithEvents lblDay45 As Label
    Friend WithEvents lblDay35 As Label
    Friend WithEvents lblDay25 As Label
    Friend WithEvents lblDay15 As Label
    Friend WithEvents lblDay05 As Label
    Friend WithEvents tmrMain As Timer
    Friend WithEvents tipMain As System.Windows.Forms.ToolTip
    Friend WithEvents lblDragHandle As Label
End Class
