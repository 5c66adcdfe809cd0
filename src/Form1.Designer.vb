<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dgbPCData = New System.Windows.Forms.DataGridView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.dgvSkill = New System.Windows.Forms.DataGridView()
        Me.dgvItem = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.cbURL = New System.Windows.Forms.ComboBox()
        Me.btnBookMark = New System.Windows.Forms.Button()
        Me.cbEno = New System.Windows.Forms.ComboBox()
        Me.btnEno = New System.Windows.Forms.Button()
        Me.btnHome = New System.Windows.Forms.Button()
        Me.btnCom = New System.Windows.Forms.Button()
        Me.cbCategoly = New System.Windows.Forms.ComboBox()
        Me.btnIcon = New System.Windows.Forms.Button()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.btnItem = New System.Windows.Forms.Button()
        Me.btnSkill = New System.Windows.Forms.Button()
        Me.btnCol = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbKako = New System.Windows.Forms.ComboBox()
        Me.btnKako = New System.Windows.Forms.Button()
        Me.btnComp = New System.Windows.Forms.Button()
        Me.btnBefore = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.BtnEmb = New System.Windows.Forms.Button()
        Me.chkEmb = New System.Windows.Forms.CheckBox()
        Me.btnExp = New System.Windows.Forms.Button()
        Me.btnEnemy = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnMes = New System.Windows.Forms.Button()
        Me.TabControl1 = New draviTix.WebTabControl()
        Me.wbIcon = New System.Windows.Forms.WebBrowser()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgbPCData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.dgvSkill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgbPCData)
        Me.SplitContainer1.Panel2MinSize = 10
        Me.SplitContainer1.Size = New System.Drawing.Size(922, 679)
        Me.SplitContainer1.SplitterDistance = 631
        Me.SplitContainer1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(918, 627)
        Me.Panel1.TabIndex = 0
        '
        'dgbPCData
        '
        Me.dgbPCData.AllowUserToAddRows = False
        Me.dgbPCData.AllowUserToDeleteRows = False
        Me.dgbPCData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgbPCData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgbPCData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgbPCData.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgbPCData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgbPCData.Location = New System.Drawing.Point(0, 0)
        Me.dgbPCData.Name = "dgbPCData"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgbPCData.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgbPCData.RowHeadersVisible = False
        Me.dgbPCData.RowTemplate.Height = 21
        Me.dgbPCData.Size = New System.Drawing.Size(918, 40)
        Me.dgbPCData.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Location = New System.Drawing.Point(12, 90)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(1168, 679)
        Me.SplitContainer2.SplitterDistance = 922
        Me.SplitContainer2.TabIndex = 7
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.wbIcon)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(242, 679)
        Me.SplitContainer3.SplitterDistance = 83
        Me.SplitContainer3.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.dgvSkill)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.dgvItem)
        Me.SplitContainer4.Size = New System.Drawing.Size(242, 592)
        Me.SplitContainer4.SplitterDistance = 88
        Me.SplitContainer4.TabIndex = 0
        '
        'dgvSkill
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvSkill.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSkill.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSkill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSkill.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvSkill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSkill.Location = New System.Drawing.Point(0, 0)
        Me.dgvSkill.Name = "dgvSkill"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSkill.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvSkill.RowHeadersVisible = False
        Me.dgvSkill.RowTemplate.Height = 21
        Me.dgvSkill.Size = New System.Drawing.Size(238, 84)
        Me.dgvSkill.TabIndex = 0
        '
        'dgvItem
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvItem.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvItem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvItem.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvItem.Location = New System.Drawing.Point(0, 0)
        Me.dgvItem.Name = "dgvItem"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvItem.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvItem.RowHeadersVisible = False
        Me.dgvItem.RowTemplate.Height = 21
        Me.dgvItem.Size = New System.Drawing.Size(238, 496)
        Me.dgvItem.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Location = New System.Drawing.Point(94, 1)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(202, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'cbURL
        '
        Me.cbURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbURL.FormattingEnabled = True
        Me.cbURL.Location = New System.Drawing.Point(14, 35)
        Me.cbURL.Name = "cbURL"
        Me.cbURL.Size = New System.Drawing.Size(843, 20)
        Me.cbURL.TabIndex = 4
        '
        'btnBookMark
        '
        Me.btnBookMark.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBookMark.Location = New System.Drawing.Point(865, 32)
        Me.btnBookMark.Name = "btnBookMark"
        Me.btnBookMark.Size = New System.Drawing.Size(69, 23)
        Me.btnBookMark.TabIndex = 5
        Me.btnBookMark.Text = "お気に入り"
        Me.ToolTip1.SetToolTip(Me.btnBookMark, "ブックマークできるよ")
        Me.btnBookMark.UseVisualStyleBackColor = True
        '
        'cbEno
        '
        Me.cbEno.FormattingEnabled = True
        Me.cbEno.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cbEno.Location = New System.Drawing.Point(14, 7)
        Me.cbEno.Name = "cbEno"
        Me.cbEno.Size = New System.Drawing.Size(78, 20)
        Me.cbEno.TabIndex = 0
        '
        'btnEno
        '
        Me.btnEno.Location = New System.Drawing.Point(99, 7)
        Me.btnEno.Name = "btnEno"
        Me.btnEno.Size = New System.Drawing.Size(36, 19)
        Me.btnEno.TabIndex = 1
        Me.btnEno.Text = "Eno"
        Me.ToolTip1.SetToolTip(Me.btnEno, "左側のコンボにEnoを入れた後押すとキャラページに飛ぶよ")
        Me.btnEno.UseVisualStyleBackColor = True
        '
        'btnHome
        '
        Me.btnHome.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHome.Location = New System.Drawing.Point(143, 7)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(36, 19)
        Me.btnHome.TabIndex = 2
        Me.btnHome.Text = "ホーム"
        Me.ToolTip1.SetToolTip(Me.btnHome, "左側のコンボにEnoを入れた後押すとホームに飛ぶよ")
        Me.btnHome.UseVisualStyleBackColor = True
        '
        'btnCom
        '
        Me.btnCom.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCom.Location = New System.Drawing.Point(187, 7)
        Me.btnCom.Name = "btnCom"
        Me.btnCom.Size = New System.Drawing.Size(36, 19)
        Me.btnCom.TabIndex = 3
        Me.btnCom.Text = "コミュ"
        Me.ToolTip1.SetToolTip(Me.btnCom, "左側のコンボにEnoを入れた後押すとコミュに飛ぶよ")
        Me.btnCom.UseVisualStyleBackColor = True
        '
        'cbCategoly
        '
        Me.cbCategoly.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SelectText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbCategoly.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoly.FormattingEnabled = True
        Me.cbCategoly.Items.AddRange(New Object() {"すべて", "キャラ", "ホーム", "コミュ", "一揆", "その他"})
        Me.cbCategoly.Location = New System.Drawing.Point(11, 3)
        Me.cbCategoly.Name = "cbCategoly"
        Me.cbCategoly.Size = New System.Drawing.Size(78, 20)
        Me.cbCategoly.TabIndex = 0
        Me.cbCategoly.Text = My.MySettings.Default.SelectText
        '
        'btnIcon
        '
        Me.btnIcon.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIcon.Location = New System.Drawing.Point(52, 2)
        Me.btnIcon.Name = "btnIcon"
        Me.btnIcon.Size = New System.Drawing.Size(43, 20)
        Me.btnIcon.TabIndex = 1
        Me.btnIcon.Text = "アイコン"
        Me.ToolTip1.SetToolTip(Me.btnIcon, "アイコン画面を開閉するよ")
        Me.btnIcon.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer5.Location = New System.Drawing.Point(3, 60)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.MenuStrip1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.cbCategoly)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnItem)
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnSkill)
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnCol)
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnIcon)
        Me.SplitContainer5.Size = New System.Drawing.Size(1177, 26)
        Me.SplitContainer5.SplitterDistance = 934
        Me.SplitContainer5.TabIndex = 6
        '
        'btnItem
        '
        Me.btnItem.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnItem.Location = New System.Drawing.Point(149, 2)
        Me.btnItem.Name = "btnItem"
        Me.btnItem.Size = New System.Drawing.Size(43, 20)
        Me.btnItem.TabIndex = 3
        Me.btnItem.Text = "アイテム"
        Me.ToolTip1.SetToolTip(Me.btnItem, "アイテム画面を開閉するよ")
        Me.btnItem.UseVisualStyleBackColor = True
        '
        'btnSkill
        '
        Me.btnSkill.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSkill.Location = New System.Drawing.Point(100, 2)
        Me.btnSkill.Name = "btnSkill"
        Me.btnSkill.Size = New System.Drawing.Size(43, 20)
        Me.btnSkill.TabIndex = 2
        Me.btnSkill.Text = "スキル"
        Me.ToolTip1.SetToolTip(Me.btnSkill, "スキル画面を開閉するよ")
        Me.btnSkill.UseVisualStyleBackColor = True
        '
        'btnCol
        '
        Me.btnCol.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCol.Location = New System.Drawing.Point(3, 3)
        Me.btnCol.Name = "btnCol"
        Me.btnCol.Size = New System.Drawing.Size(43, 20)
        Me.btnCol.TabIndex = 0
        Me.btnCol.Text = "右側"
        Me.ToolTip1.SetToolTip(Me.btnCol, "右側のタブを開閉するよ")
        Me.btnCol.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1147, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'cbKako
        '
        Me.cbKako.FormattingEnabled = True
        Me.cbKako.Items.AddRange(New Object() {"39", "38", "37", "36", "35", "34", "33", "32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.cbKako.Location = New System.Drawing.Point(277, 6)
        Me.cbKako.Name = "cbKako"
        Me.cbKako.Size = New System.Drawing.Size(60, 20)
        Me.cbKako.TabIndex = 9
        '
        'btnKako
        '
        Me.btnKako.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKako.Location = New System.Drawing.Point(343, 7)
        Me.btnKako.Name = "btnKako"
        Me.btnKako.Size = New System.Drawing.Size(58, 19)
        Me.btnKako.TabIndex = 10
        Me.btnKako.Text = "過去結果"
        Me.ToolTip1.SetToolTip(Me.btnKako, "ResultArchiveへのリンク" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enoと更新回を選択してね。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キャラページを表示してるとEnoは入れる必要がありません。")
        Me.btnKako.UseVisualStyleBackColor = True
        '
        'btnComp
        '
        Me.btnComp.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnComp.Location = New System.Drawing.Point(489, 7)
        Me.btnComp.Name = "btnComp"
        Me.btnComp.Size = New System.Drawing.Size(58, 19)
        Me.btnComp.TabIndex = 11
        Me.btnComp.Text = "闘技確認"
        Me.ToolTip1.SetToolTip(Me.btnComp, "キャラページで使用するとそのキャラの次闘技情報へ移動するよ")
        Me.btnComp.UseVisualStyleBackColor = True
        '
        'btnBefore
        '
        Me.btnBefore.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBefore.Location = New System.Drawing.Point(421, 7)
        Me.btnBefore.Name = "btnBefore"
        Me.btnBefore.Size = New System.Drawing.Size(58, 19)
        Me.btnBefore.TabIndex = 12
        Me.btnBefore.Text = "闘技結果"
        Me.ToolTip1.SetToolTip(Me.btnBefore, "キャラページで使用するとそのキャラの闘技結果へ移動するよ")
        Me.btnBefore.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn1.Image = CType(resources.GetObject("btn1.Image"), System.Drawing.Image)
        Me.btn1.Location = New System.Drawing.Point(561, 4)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(24, 24)
        Me.btn1.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.btn1, "Diaryへショートカット")
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn2.Image = CType(resources.GetObject("btn2.Image"), System.Drawing.Image)
        Me.btn2.Location = New System.Drawing.Point(590, 4)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(24, 24)
        Me.btn2.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btn2, "Messageへショートカット")
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn3.Image = CType(resources.GetObject("btn3.Image"), System.Drawing.Image)
        Me.btn3.Location = New System.Drawing.Point(619, 4)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(24, 24)
        Me.btn3.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.btn3, "Main Action1へショートカット")
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn4.Image = CType(resources.GetObject("btn4.Image"), System.Drawing.Image)
        Me.btn4.Location = New System.Drawing.Point(648, 4)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(24, 24)
        Me.btn4.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.btn4, "Battleへショートカット")
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn5.Image = CType(resources.GetObject("btn5.Image"), System.Drawing.Image)
        Me.btn5.Location = New System.Drawing.Point(677, 4)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(24, 24)
        Me.btn5.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.btn5, "Duelへショートカット")
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn6.Image = CType(resources.GetObject("btn6.Image"), System.Drawing.Image)
        Me.btn6.Location = New System.Drawing.Point(706, 4)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(24, 24)
        Me.btn6.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.btn6, "Main Action 2へショートカット")
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7.Image = CType(resources.GetObject("btn7.Image"), System.Drawing.Image)
        Me.btn7.Location = New System.Drawing.Point(735, 4)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(24, 24)
        Me.btn7.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.btn7, "Character Dataへショートカット")
        Me.btn7.UseVisualStyleBackColor = True
        '
        'BtnEmb
        '
        Me.BtnEmb.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnEmb.Image = CType(resources.GetObject("BtnEmb.Image"), System.Drawing.Image)
        Me.BtnEmb.Location = New System.Drawing.Point(806, 4)
        Me.BtnEmb.Name = "BtnEmb"
        Me.BtnEmb.Size = New System.Drawing.Size(24, 24)
        Me.BtnEmb.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.BtnEmb, "エンブリオ情報ページ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キャラページからだと所持エンブリオのデータ表示")
        Me.BtnEmb.UseVisualStyleBackColor = True
        '
        'chkEmb
        '
        Me.chkEmb.AutoSize = True
        Me.chkEmb.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkEmb.Location = New System.Drawing.Point(836, 13)
        Me.chkEmb.Name = "chkEmb"
        Me.chkEmb.Size = New System.Drawing.Size(65, 15)
        Me.chkEmb.TabIndex = 21
        Me.chkEmb.Text = "所持のみ"
        Me.chkEmb.UseVisualStyleBackColor = True
        '
        'btnExp
        '
        Me.btnExp.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnExp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExp.Location = New System.Drawing.Point(907, 5)
        Me.btnExp.Name = "btnExp"
        Me.btnExp.Size = New System.Drawing.Size(65, 20)
        Me.btnExp.TabIndex = 22
        Me.btnExp.Text = "熟練取得"
        Me.ToolTip1.SetToolTip(Me.btnExp, "下のキャラデータ情報のキャラの熟練を取得")
        Me.btnExp.UseVisualStyleBackColor = False
        '
        'btnEnemy
        '
        Me.btnEnemy.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnemy.Image = CType(resources.GetObject("btnEnemy.Image"), System.Drawing.Image)
        Me.btnEnemy.Location = New System.Drawing.Point(774, 4)
        Me.btnEnemy.Name = "btnEnemy"
        Me.btnEnemy.Size = New System.Drawing.Size(24, 24)
        Me.btnEnemy.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.btnEnemy, "敵情報ブログへ移動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キャラページからだとそのエリアの敵表示")
        Me.btnEnemy.UseVisualStyleBackColor = True
        '
        'btnMes
        '
        Me.btnMes.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMes.Location = New System.Drawing.Point(231, 7)
        Me.btnMes.Name = "btnMes"
        Me.btnMes.Size = New System.Drawing.Size(36, 19)
        Me.btnMes.TabIndex = 4
        Me.btnMes.Text = "メッセ"
        Me.ToolTip1.SetToolTip(Me.btnMes, "左側のコンボにEnoを入れたら、現在のページとEnoの人とのメッセに飛ぶよ")
        Me.btnMes.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.AllowDrop = True
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(918, 627)
        Me.TabControl1.SortTabDragDrop = True
        Me.TabControl1.TabIndex = 0
        '
        'wbIcon
        '
        Me.wbIcon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbIcon.Location = New System.Drawing.Point(0, 0)
        Me.wbIcon.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbIcon.Name = "wbIcon"
        Me.wbIcon.Size = New System.Drawing.Size(238, 79)
        Me.wbIcon.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1192, 773)
        Me.Controls.Add(Me.btnMes)
        Me.Controls.Add(Me.btnEnemy)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btnExp)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.chkEmb)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.BtnEmb)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btnBefore)
        Me.Controls.Add(Me.btnComp)
        Me.Controls.Add(Me.btnKako)
        Me.Controls.Add(Me.cbKako)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SplitContainer5)
        Me.Controls.Add(Me.btnCom)
        Me.Controls.Add(Me.btnHome)
        Me.Controls.Add(Me.btnEno)
        Me.Controls.Add(Me.cbEno)
        Me.Controls.Add(Me.btnBookMark)
        Me.Controls.Add(Me.cbURL)
        Me.Controls.Add(Me.SplitContainer2)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "MyLoc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataBindings.Add(New System.Windows.Forms.Binding("StartPosition", My.MySettings.Default, "MyStart", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.MyLoc
        Me.MinimumSize = New System.Drawing.Size(1100, 200)
        Me.Name = "Form1"
        Me.StartPosition = My.MySettings.Default.MyStart
        Me.Text = "DraviTix"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgbPCData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.dgvSkill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgbPCData As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents cbURL As System.Windows.Forms.ComboBox
    Friend WithEvents btnBookMark As System.Windows.Forms.Button
    Friend WithEvents cbEno As System.Windows.Forms.ComboBox
    Friend WithEvents btnEno As System.Windows.Forms.Button
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents btnCom As System.Windows.Forms.Button
    Friend WithEvents cbCategoly As System.Windows.Forms.ComboBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents wbIcon As System.Windows.Forms.WebBrowser
    Friend WithEvents btnIcon As System.Windows.Forms.Button
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnCol As System.Windows.Forms.Button
    Friend WithEvents btnItem As System.Windows.Forms.Button
    Friend WithEvents btnSkill As System.Windows.Forms.Button
    Friend WithEvents dgvSkill As System.Windows.Forms.DataGridView
    Friend WithEvents dgvItem As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As draviTix.WebTabControl
    Friend WithEvents cbKako As System.Windows.Forms.ComboBox
    Friend WithEvents btnKako As System.Windows.Forms.Button
    Friend WithEvents btnComp As System.Windows.Forms.Button
    Friend WithEvents btnBefore As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents BtnEmb As System.Windows.Forms.Button
    Friend WithEvents chkEmb As System.Windows.Forms.CheckBox
    Friend WithEvents btnExp As System.Windows.Forms.Button
    Friend WithEvents btnEnemy As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnMes As System.Windows.Forms.Button

End Class
